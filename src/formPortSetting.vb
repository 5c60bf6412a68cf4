' Lets the user choose a serial port, bit rate and handshake, shows the state of the current port,
' and reports each request through the UserInterfacePortSettings event. The owner calls
' DisplayComPorts first: it fills the port list from a clsComPort and records the starting
' selections that ParameterChanged later compares against. OK raises the event with openCom True,
' and Close raises it with openCom False. Whether the port is open decides which of OK and Close
' is enabled and whether the bit rate and startup choices can be edited.
Imports System
Imports system.IO.Ports

Public Class formPortSetting
    ' User Interface specific code for configuring a comm port

    Private bitRates(10) As Integer
    Private myP As clsComPort
    ''' <summary>
    ''' Set only in the closed-port branch of DisplayComPorts and compared by ParameterChanged.
    ''' </summary>
    Private oldBitRateIndex As Integer
    Private oldHandshakeIndex As Integer
    Private oldPortName As String
    Private currentPortOpen As String = ""
    ''' <summary>
    ''' Stored by DisplayComPorts and passed unchanged in every raise of the event.
    ''' </summary>
    Private _typeCom As Integer

    ''' <summary>
    ''' changed carries the ParameterChanged result, and openCom is True for an open request and
    ''' False for a close request.
    ''' </summary>
    Public Event UserInterfacePortSettings(ByVal selectedPort As String, ByVal selectedBitRate As Integer, ByVal selectedHandshake As Handshake, _
                                           ByVal openStartUp As Boolean, ByVal changed As Boolean, _
                                           ByVal openCom As Boolean, ByVal typeCom As Integer)

    ''' <summary>
    ''' Appended to the summary written into lblMyCom by OK.
    ''' </summary>
    Dim selectedPortState As String = "CHIUSA"

    Public Property typeCom() As Integer
        Get
        End Get
        Set(ByVal value As Integer)
        End Set
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        InitializePortSettings()

    End Sub

    ''' <summary>
    ''' DropDownList stops the user from typing a value that is not in a list.
    ''' </summary>
    Private Sub InitializePortSettings()
        bitRates(0) = 300
        bitRates(1) = 600
        bitRates(2) = 1200
        bitRates(3) = 2400
        bitRates(4) = 9600
        bitRates(5) = 14400
        bitRates(6) = 19200
        bitRates(7) = 38400
        bitRates(8) = 57600
        bitRates(9) = 115200
        bitRates(10) = 128000
        cmbBitRate.DataSource = bitRates
        ' Selected by value after binding, so it has to match an element; 115200 matches index 9.
        cmbBitRate.SelectedItem = 115200
        cmbBitRate.DropDownStyle = ComboBoxStyle.DropDownList

        ' The items are Handshake enum values, so SelectedItem can be passed straight into the
        ' event.
        cmbHandshaking.Items.Add(Handshake.None)
        cmbHandshaking.Items.Add(Handshake.XOnXOff)
        cmbHandshaking.Items.Add(Handshake.RequestToSend)
        cmbHandshaking.Items.Add(Handshake.RequestToSendXOnXOff)
        cmbHandshaking.SelectedItem = Handshake.None
        cmbHandshaking.DropDownStyle = ComboBoxStyle.DropDownList

        cmbPort.DropDownStyle = ComboBoxStyle.DropDownList

    End Sub

    ''' <summary>
    ''' A new clsComPort rescans the ports, and clearing DataSource before reassigning it resets the
    ''' binding before the fresh list is attached.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        btnRefresh.Enabled = False
        myP = New clsComPort
        myP.FindComPorts()
        cmbPort.DataSource = Nothing
        cmbPort.DataSource = myP.myComList
        btnRefresh.Enabled = True
    End Sub

    Public Sub DisplayComPorts(ByVal myPort As clsComPort, ByVal sUp As Boolean, ByVal typeCom As Integer)

        myPort.FindComPorts()

        cmbPort.DataSource = Nothing
        cmbPort.DataSource = myPort.myComList
        _typeCom = typeCom


        If myPort.SelectedPort.IsOpen = False Then

            cmbPort.SelectedItem = myPort.SavedPortName
            oldPortName = myPort.SavedPortName

            cmbBitRate.SelectedItem = myPort.SavedBitRate
            ' For example, a saved rate of 9600 stores index 4, which a later ParameterChanged
            ' compares with the current SelectedIndex.
            oldBitRateIndex = cmbBitRate.Items.IndexOf(cmbBitRate.SelectedItem)

            cmbHandshaking.SelectedItem = myPort.SavedHandshake
            oldHandshakeIndex = cmbHandshaking.Items.IndexOf(cmbHandshaking.SelectedItem)
            chkOpenComPortOnStartup.Checked = sUp

            lblPortName.Text = myPort.SavedPortName.ToString
            lblBitRate.Text = myPort.SavedBitRate.ToString
            ' Stays "NON ESISTE" unless the saved port name turns up in the scanned list.
            lblPortStatus.Text = "NON ESISTE"
            For Each p1 As String In myPort.myComList
                If p1 = myPort.SavedPortName.ToString Then
                    lblPortStatus.Text = "CHIUSA"
                End If
            Next
            lblStartUp.Text = "Sì"
            If sUp = False Then lblStartUp.Text = "No"

            btnOK.Enabled = True
            btnOK.FlatAppearance.BorderColor = Color.Brown

            chkOpenComPortOnStartup.Enabled = True
            cmbBitRate.Enabled = True
            btnClose.Enabled = False
            btnClose.FlatAppearance.BorderColor = Color.Gainsboro

        Else

            ' With a live port the combos only get defaults, and the labels show the values the
            ' open port actually uses.
            If cmbPort.SelectedIndex > -1 Then cmbPort.SelectedIndex = 0

            cmbBitRate.SelectedIndex = 0

            cmbBitRate.SelectedItem = 115200

            cmbHandshaking.SelectedIndex = 0
            chkOpenComPortOnStartup.Checked = False
            lblPortName.Text = myPort.SelectedPort.PortName.ToString
            lblBitRate.Text = myPort.SelectedPort.BaudRate.ToString
            lblPortStatus.Text = "APERTA"
            lblStartUp.Text = "Sì"
            If sUp = False Then lblStartUp.Text = "No"

            btnOK.Enabled = False
            btnOK.FlatAppearance.BorderColor = Color.Gainsboro
            chkOpenComPortOnStartup.Enabled = False
            cmbBitRate.Enabled = False
            btnClose.Enabled = True
            btnClose.FlatAppearance.BorderColor = Color.Brown

        End If

        cmbPort.Refresh()
        cmbBitRate.Refresh()
        cmbHandshaking.Refresh()

        btnCancel.Focus()

    End Sub

    Private Function ParameterChanged() As Boolean
        ' The case-insensitive compare means "COM3" against "com3" does not count as a change.
        Return ((oldBitRateIndex <> cmbBitRate.SelectedIndex) Or (oldHandshakeIndex <> cmbHandshaking.SelectedIndex) Or _
               (String.Compare(oldPortName, cmbPort.SelectedItem, True) <> 0))
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim myPosition As Boolean
        myPosition = ParameterChanged()

        Dim myAction As Boolean = False
        ' With an empty port list SelectedIndex is -1 and nothing happens.
        If cmbPort.SelectedIndex > -1 Then
            myAction = True
            If myAction Then selectedPortState = "APERTA"

            ' Builds text such as "COM3   115200   N 8 1   Handshake: None   APERTA"; "N 8 1" is
            ' fixed text, not read from the port.
            lblMyCom.Text = CStr(cmbPort.SelectedItem) & "   " & CStr(cmbBitRate.SelectedItem) & "   N 8 1   Handshake: " & cmbHandshaking.SelectedItem.ToString & "   " & selectedPortState

            RaiseEvent UserInterfacePortSettings(cmbPort.SelectedItem.ToString, cmbBitRate.SelectedItem, cmbHandshaking.SelectedItem, chkOpenComPortOnStartup.Checked, myPosition, myAction, _typeCom)
            Me.btnCancel.Focus()
            ' Clears the connection and read flags on formBase and disables its write button after
            ' an open request.
            formBase.connected = False
            formBase.readDone = False
            formBase.ReadOK = False
            formBase.btnWrite.Enabled = False
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' "Nessuna" in the label means no port is named, so there is nothing to close.
        If Me.lblPortName.Text <> "Nessuna" Then

            btnClose.Enabled = False
            btnClose.FlatAppearance.BorderColor = Color.Gainsboro
            Dim myPosition As Boolean
            myPosition = ParameterChanged()
            Dim myAction As Boolean = False
            lblPortStatus.Text = "CHIUSA"
            lblMyCom.Text = "Nessuna Porta Aperta"


            ' Sends the port name taken from the label, the port shown as open, rather than the
            ' combo selection.
            RaiseEvent UserInterfacePortSettings(Me.lblPortName.Text, cmbBitRate.SelectedItem, cmbHandshaking.SelectedItem, chkOpenComPortOnStartup.Checked, myPosition, myAction, _typeCom)

            btnOK.Enabled = True
            btnOK.FlatAppearance.BorderColor = Color.Brown

            chkOpenComPortOnStartup.Enabled = True
            cmbBitRate.Enabled = True

            ' Reuses the refresh handler to rescan the ports once the close has been requested.
            btnRefresh_Click(sender, e)
            Me.btnCancel.Focus()
        End If
    End Sub

    Private Sub PortSettingsDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Enter presses Cancel, not OK, so it cannot open a port by accident.
        Me.AcceptButton = btnCancel
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

    End Sub
End Class
