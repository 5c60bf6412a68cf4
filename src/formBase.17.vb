' Declares nested types for formBase rather than behaviour: a private limits structure, a set of
' delegate signatures and a serial-type enum. Most delegates take a control or Object plus a value
' such as text, a flag or a colour, and several return Boolean or String. None of them is bound to
' a method within these declarations.
Partial Class formBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being a Structure, ChkLimit is copied on assignment, so changing a copied min or max leaves
    ''' the source untouched; it is private, so only formBase code can use it.
    ''' </summary>
    Private Structure ChkLimit
        ''' <summary>
        ''' min and max are UInteger, so neither can hold a negative bound.
        ''' </summary>
        Public min As UInteger
        Public max As UInteger
        Public mtab As Integer
    End Structure

    Public Delegate Function CkBool() As Boolean
    Public Delegate Sub EnBtn(ByVal btn As System.Windows.Forms.Button)
    Public Delegate Sub EnDisPnl(ByVal pnl As System.Windows.Forms.Panel, ByVal TrueFalse As Boolean, ByVal mycolor As System.Drawing.Color)
    Public Delegate Sub EnObj(ByVal mobj As System.Windows.Forms.TextBox, ByVal E_D As Boolean)
    Public Delegate Sub EnVis(ByVal mobj As System.Windows.Forms.Label, ByVal E_D As Boolean)
    Public Delegate Sub Enab()
    Public Delegate Sub GoFirstEventHandler()
    Public Delegate Sub GoUpEventHandler()
    Public Delegate Sub InFront(ByVal myobj As Object)
    Public Delegate Function IncrPgb(ByVal myobj As Object, ByVal val As Integer) As Boolean
    Public Delegate Function NotView(ByVal myObj As Object, ByVal YesOrNot As Boolean) As Boolean
    Public Delegate Sub PktNewCircleEventHandler(ByVal radius As Integer, ByVal x As Double, ByVal y As Double)
    Public Delegate Sub PktNewPolyEventHandler(ByVal polAr As clsArray.latlng())
    Public Delegate Sub PktNewRectangleEventHandler(ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
    Public Delegate Function RdLoc() As String
    Public Delegate Sub SndPointEventHandler(ByVal x1 As String, ByVal y1 As String)
    Public Delegate Sub SndTraceEventHandler(ByVal LatLng As clsArray.latlng())
    Public Delegate Sub TbPg(ByVal myObj As Object)
    Public Delegate Function WrDelBkColor(ByVal myObj As Object) As Boolean
    ''' <summary>
    ''' WrEv and WrItem pass the ListViewItem ByRef, so a target method may replace the caller's
    ''' variable with a different item, not only change its properties.
    ''' </summary>
    Public Delegate Sub WrEv(ByRef itm As System.Windows.Forms.ListViewItem)
    Public Delegate Sub WrItem(ByRef itm As System.Windows.Forms.ListViewItem)
    Public Delegate Sub WrLb(ByVal msg As String)
    Public Delegate Sub WrLblAll(ByVal mobj As System.Windows.Forms.Label, ByVal msg As String)
    Public Delegate Sub WrLoc(ByVal msg As String)
    Public Delegate Function WrMyTxt(ByVal myObj As Object, ByVal msg As String) As String
    Public Delegate Sub WrTbAll(ByVal mobj As System.Windows.Forms.TextBox, ByVal msg As String)
    Public Delegate Sub WriteRequestEventHandler(ByVal action As MelteTra.myGlobal.ActionCOM, ByVal buf As Byte(), ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)
    Public Delegate Function dWrTxtBx(ByVal myObj As Object, ByVal msg As String) As String
    Public Delegate Sub evCloseBaseEventHandler()
    Public Delegate Sub evReadEventsEventHandler()
    Public Delegate Sub evReadFlash2EventHandler()
    Public Delegate Sub evWriteFlash2EventHandler()
    Public Delegate Function setMyChk(ByVal myObj As Object, ByVal ck As Boolean) As Boolean

    ''' <summary>
    ''' locale is fixed at 0 and modem at 1, so stored integers convert back predictably, and any
    ''' other integer converts without error but matches neither named member.
    ''' </summary>
    Public Enum typeSerial As Integer
        locale = 0
        modem = 1
    End Enum
End Class
