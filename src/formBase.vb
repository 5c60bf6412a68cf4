' Declares the state of a Windows Forms form class: designer-managed controls held as WithEvents
' fields, public events that other objects can handle, two groups of serial-port save fields,
' three-way sets of parameter and EEPROM objects, timers, and a mix of flags, counters and byte
' buffers. The class is Partial and marked DesignerGenerated, so at compile time these
' declarations join its other partial declarations into one type. Apart from the constants,
' nothing here is initialised. Until code assigns them, reference fields hold Nothing, Booleans
' hold False and numeric fields hold 0.
Imports System.IO.Directory
Imports System.Data.OleDb
Imports System.Globalization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class formBase
    Inherits System.Windows.Forms.Form
    Public Const Password As String = "admin"
    Public myF As Frequenze
    Dim StopRecursive As Boolean
    Dim ListaToni As String()
    Dim ListaInput As String()
    Dim ListaStati As String()
    Dim WarnVhfUhf As String
    Dim Warn169 As String
    Dim Warn433 As String
    Dim Warn436 As String
    Dim Warn869 As String
    ''' <summary>
    ''' These arrays are public and start as Nothing, so any caller that indexes TxBuf or tmpBuf
    ''' before something assigns or ReDims them gets a NullReferenceException.
    ''' </summary>
    Public TxBuf() As Byte
    Public tmpBuf() As Byte
    Public nDataTx As Integer
    Public myLanguage As String
    Dim culture As CultureInfo
    Dim myArr As clsArray
    ''' <summary>
    ''' Only code inside this class can raise these events, using RaiseEvent. Handlers attach with
    ''' AddHandler, or with a WithEvents field plus Handles. When no handler is attached, RaiseEvent
    ''' does nothing.
    ''' </summary>
    Public Event PktNewPoly As PktNewPolyEventHandler
    Public Event PktNewRectangle As PktNewRectangleEventHandler
    Public Event PktNewCircle As PktNewCircleEventHandler
    Dim rawTrace() As Integer
    Public Event SndPoint As SndPointEventHandler
    Public Event WriteRequest As WriteRequestEventHandler
    Dim nametab As String
    Public Event SndTrace As SndTraceEventHandler
    Public Event evCloseBase As evCloseBaseEventHandler
    Public Event evReadFlash2 As evReadFlash2EventHandler
    Public Event evWriteFlash2 As evWriteFlash2EventHandler
    Public Event evReadEvents As evReadEventsEventHandler
    Public InitialLngMap As String
    Public InitialLatMap As String
    Public InitialZoom As Integer
    ''' <summary>
    ''' The local port and the GSM port each have a matching group of six save fields below: bit
    ''' rate, open state, handshake, port name, previous port name and startup flag. A field added
    ''' or changed in one group has a counterpart to keep in step in the other.
    ''' </summary>
    Dim SerialPortLocal As clsComPort
    Dim SerialPortGsm As clsComPort
    Dim saveLocalBitRate As Integer
    Dim saveLocalPortOpen As Boolean
    Dim saveLocaldHandshake As System.IO.Ports.Handshake
    Dim saveLocalPortName As String
    Dim saveOldLocalPort As String
    Dim savedStartupLocal As Boolean
    Dim saveModemBitRate As Integer
    Dim saveModemPortOpen As Boolean
    Dim saveModemdHandshake As System.IO.Ports.Handshake
    Dim saveModemPortName As String
    Dim saveOldModemPort As String
    Dim savedStartupGsm As Boolean
    ''' <summary>
    ''' Parametri and clsEEPROM each appear three times, under the prefixes default, downloaded and
    ''' changed. These are separate references, so the three slots can point to different objects
    ''' or, after one is assigned from another, to the same object.
    ''' </summary>
    Dim defaultPar As Parametri
    Dim downloadedPar As Parametri
    Dim changedPar As Parametri
    Dim downloadedEEPROM As clsEEPROM
    Dim defaultEEPROM As clsEEPROM
    Dim changedEEPROM As clsEEPROM
    Dim myEVENTS As clsEVENT
    Dim ImageEvents() As Byte
    Dim Mix As clsGeneral
    Dim caseStatusIO As Integer
    ''' <summary>
    ''' Each System.Timers.Timer raises Elapsed on a thread-pool thread unless its
    ''' SynchronizingObject is set. Without that, handlers that touch controls must marshal back
    ''' with Invoke or BeginInvoke.
    ''' </summary>
    Dim TimerTORead As System.Timers.Timer
    Dim TimerWrFlash As System.Timers.Timer
    Dim TimerWrParam As System.Timers.Timer
    Dim TimerTOPanel As System.Timers.Timer
    Dim TimWaitBrowser As System.Timers.Timer
    Dim TimerWaitBoot As System.Timers.Timer
    Public connected As Boolean
    Public readDone As Boolean
    Dim writeDone As Boolean
    Public ReadOK As Boolean
    Public WriteOK As Boolean
    Dim remote As Boolean
    Dim localComOpen As Boolean
    Dim eepromReaded As Boolean
    Dim parFlashReaded As Boolean
    Dim CancelTab As Boolean
    Dim defaultTextColor As Color
    Dim defaultTextErrorColor As Color
    Dim listTextError As List(Of Object)
    Dim ControlLocked As Boolean
    ''' <summary>
    ''' The arrays here are declared without bounds. Each stays Nothing until it is sized, and its
    ''' Length cannot be read before then.
    ''' </summary>
    Dim enabArray() As Boolean
    Dim separator As Integer
    ''' <summary>
    ''' The constants are Private because they have no modifier. Their values are fixed at compile
    ''' time, so changing one means rebuilding.
    ''' </summary>
    Const nMODEL As Integer = 15
    Dim modelArray() As Byte
    Dim ChkObjLimit() As ChkLimit
    Const MAXITEM As Integer = 100000
    Dim myCode As RdLoc
    Dim myId As RdLoc
    Dim myNote As RdLoc
    Dim mySN As RdLoc
    Dim myIMEI As RdLoc
    Dim myEnabButt As EnBtn
    Dim CloseDB As CkBool
    ''' <summary>
    ''' This field is declared without As, so it is typed Object and any member access on it is
    ''' late-bound. That only compiles with Option Strict Off.
    ''' </summary>
    Dim DisplayFromDB
    Dim WrRetry As Integer
    Dim PARIOT As Boolean
    Dim clbChannelsProtect As Boolean
    Dim evidenceColor As Color
    Dim defaultColor As Color
    Dim ixSelect As Integer
    Dim serialNum As Integer
    ''' <summary>
    ''' Like DisplayFromDB, this field has no type, so it is Object. Assigning an Integer to it
    ''' boxes the value.
    ''' </summary>
    Dim BloccoFlash
    Dim BloccoInviato As Integer
    Dim lastBlock As Integer
    Dim bufFirmware() As Byte
    ''' <summary>
    ''' nBFLASH is an Integer constant of 128, available to the code that sizes or walks
    ''' bufFirmware.
    ''' </summary>
    Const nBFLASH As Integer = 128
    Dim myStrFw As String
    Dim FirmwareAvailable As Boolean
    Dim myNewCr As CryptDecrypt
    Dim myKey As String
    Public Event GoUp As GoUpEventHandler
    Public Event GoFirst As GoFirstEventHandler
    Dim RqSendBlk As Boolean
    ''' <summary>
    ''' Unlike the Boolean flags around it, this field is typed Object. A test such as If
    ''' RqSendBootOn Then converts it at run time, and on Nothing that conversion gives False.
    ''' </summary>
    Dim RqSendBootOn As Object
    Dim RxAckBoot As Boolean
    Dim RxNACKBoot As Boolean
    Dim RxBoot As Boolean
    Dim RxNeedBoot As Boolean
    Dim NoHandleUpload As Boolean
    Dim retry As Integer
    Dim increment As Integer
    ''' <summary>
    ''' This is the designer's container for non-control components. The designer pattern disposes
    ''' it along with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' With Friend WithEvents, Handles clauses in this class can bind to these controls. Assigning
    ''' a new control to one of these fields moves those handlers to the new instance automatically.
    ''' </summary>
    Friend WithEvents txtRedOnPreAll As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtGreenONservice As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtRedOffPreAll As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtGreenToggleP1P4 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtSerialProduct As System.Windows.Forms.TextBox
    Friend WithEvents txtDataProduct As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' Param2 is a TabPage, so its child controls are created only when the page is added to a
    ''' TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents Param2 As System.Windows.Forms.TabPage
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents gbInp1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbStOn1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId1 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon1 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cbInp1 As System.Windows.Forms.ComboBox
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents txtInManGround As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtInService As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtRipristino As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents chkToggle23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents chkCond1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents cbInp8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbStOn8 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId8 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff8 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon8 As System.Windows.Forms.TextBox
    Friend WithEvents gbInp7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents cbInp7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbStOn7 As System.Windows.Forms.ComboBox
    Friend WithEvents txtId7 As System.Windows.Forms.TextBox
    Friend WithEvents txtToff7 As System.Windows.Forms.TextBox
    Friend WithEvents txtTon7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents cbInp6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents lblchk4 As System.Windows.Forms.Label
    Friend WithEvents chkCells As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents chkBeepSwitch As System.Windows.Forms.CheckBox
    Friend WithEvents txtConfermaPin As System.Windows.Forms.TextBox
    Friend WithEvents btnConferma As System.Windows.Forms.Button
    Friend WithEvents lblRiscrivi As System.Windows.Forms.Label
    Friend WithEvents btnValidaValore As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents pnlEvents As System.Windows.Forms.Panel
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The drop-down button owns the menu items and the separator declared after it. Clicks arrive
    ''' through each ToolStripMenuItem's own Click event, not through the button.
    ''' </summary>
    Friend WithEvents TlsInfo As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tlsmEventi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlsmAPN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel

End Class
