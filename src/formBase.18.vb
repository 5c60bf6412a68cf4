Imports System.IO.Ports

Partial Public Class formBase
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the objects, buffers, timers, delegates and companion forms the other parts of the
    ''' form use from the first event on.
    ''' </summary>
    Private Sub CreaOggetti()
        Mix = New clsGeneral
        myEVENTS = New clsEVENT
        myArr = New clsArray
        myF = New Frequenze
        myNewCr = New CryptDecrypt
        myKey = "MelteTra-Firmware"

        defaultPar = New Parametri
        downloadedPar = New Parametri
        changedPar = New Parametri
        defaultEEPROM = New clsEEPROM
        downloadedEEPROM = New clsEEPROM
        changedEEPROM = New clsEEPROM

        TimerTORead = New System.Timers.Timer
        TimerWrFlash = New System.Timers.Timer
        TimerWrParam = New System.Timers.Timer
        TimerTOPanel = New System.Timers.Timer

        listTextError = New List(Of Object)
        ReDim enabArray(3)
        ReDim modelArray(nMODEL - 1)
        ' Index = myGlobal.StatiDelta value of the state.
        ListaStati = New String() {"Solo su richiesta", "Solo stato ON", "Solo stato OFF", "Qualsiasi"}

        ReDim TxBuf(myGlobal.Range.BUFLNG - 1)
        ReDim tmpBuf(1400 - 1)
        ReDim ImageEvents(clsEVENT.lngTot - 1)
        ReDim bufFirmware(nBFLASH * 1536 - 1)

        defaultTextColor = SystemColors.WindowText
        defaultTextErrorColor = Color.Red

        myCode = New RdLoc(AddressOf ReadCode)
        myId = New RdLoc(AddressOf ReadIdent)
        myNote = New RdLoc(AddressOf ReadNote)
        mySN = New RdLoc(AddressOf ReadSN)
        myIMEI = New RdLoc(AddressOf ReadImei)
        myEnabButt = New EnBtn(AddressOf EnableBtn)
        CloseDB = New CkBool(AddressOf CloseFormDb)

        evMonitor = New formSerialMonitor
        evMap = New formMap
    End Sub

    ''' <summary>
    ''' Writes the port choices back to the user settings (called on closing).
    ''' </summary>
    Private Sub SavePreferences()
        My.Settings.LocalComPort = saveLocalPortName
        My.Settings.LocalBitRate = saveLocalBitRate
        My.Settings.LocalHandShake = saveLocaldHandshake
        My.Settings.LocalOpenComOnStartUp = savedStartupLocal
        My.Settings.ModemComPort = saveModemPortName
        My.Settings.ModemBitRate = saveModemBitRate
        My.Settings.ModemHandshake = saveModemdHandshake
        My.Settings.ModemOpenComOnStartup = savedStartupGsm
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Shows the port dialog on one of the two ports.
    ''' </summary>
    Private Sub SetSerialParam(ByVal typeCom As typeSerial, ByVal myPort As clsComPort)
        If IsNothing(evMyComSetting) OrElse evMyComSetting.IsDisposed Then
            evMyComSetting = New formPortSetting
        End If
        If typeCom = typeSerial.locale Then
            evMyComSetting.DisplayComPorts(myPort, savedStartupLocal, typeCom)
        Else
            evMyComSetting.DisplayComPorts(myPort, savedStartupGsm, typeCom)
        End If
        evMyComSetting.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Applies the dialog's choice: "Apri Comm" opens the chosen port on a new SerialPort (the old
    ''' one is closed by OpenComPort as PreviousPort) and keeps the choice; "Chiudi Comm" closes it.
    ''' </summary>
    Private Sub PortSettingsChosen(ByVal selectedPort As String, ByVal selectedBitRate As Integer, ByVal selectedHandshake As Handshake,
                                   ByVal openStartUp As Boolean, ByVal changed As Boolean, ByVal openCom As Boolean, ByVal typeCom As Integer) Handles evMyComSetting.UserInterfacePortSettings
        Dim myPort As clsComPort = SerialPortLocal
        If typeCom = typeSerial.modem Then myPort = SerialPortGsm

        If openCom Then
            myPort.PreviousPort = myPort.SelectedPort
            myPort.SelectedPort = New SerialPort()
            myPort.SelectedPort.PortName = selectedPort
            myPort.SelectedPort.BaudRate = selectedBitRate
            myPort.SelectedPort.Handshake = selectedHandshake
            myPort.SavedPortName = selectedPort
            myPort.SavedBitRate = selectedBitRate
            myPort.SavedHandshake = selectedHandshake
            myPort.ParameterChanged = False
            myPort.OpenComPort()
            If typeCom = typeSerial.modem Then
                saveModemPortName = selectedPort
                saveModemBitRate = selectedBitRate
                saveModemdHandshake = selectedHandshake
                savedStartupGsm = openStartUp
            Else
                saveLocalPortName = selectedPort
                saveLocalBitRate = selectedBitRate
                saveLocaldHandshake = selectedHandshake
                savedStartupLocal = openStartUp
            End If
        Else
            myPort.CloseComPort(myPort.SelectedPort)
        End If

        If typeCom = typeSerial.locale Then
            localComOpen = myPort.SelectedPort.IsOpen
            If localComOpen Then
                ZordImg(pictureOn_Local)
                WrWarn("Porta " & selectedPort & " APERTA")
            Else
                ZordImg(pictureOff_Local)
                WrWarn("Porta " & selectedPort & " CHIUSA")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gives every text box the designer tagged with its tab (0-4, as in SetTabName) an entry of
    ''' its own in ChkObjLimit and puts the entry's index in its Tag, as the Validating handlers
    ''' read it. SERVER1 and APN take 39 characters (40-byte slots ending in a zero; the "1" in
    ''' Server 1's tooltip is its name, not a limit). Any other box takes the first two numbers of
    ''' its tooltip (min and max), or the one number it states (max); where it states none, the
    ''' largest value the check can hold, for the 4-byte counters NUMSERIE and TEMPOFILTRAON/OFF.
    ''' </summary>
    Private Sub MemoLimit()
        Dim caselle As New List(Of TextBox)
        CaselleConTab(Me, caselle)
        ' Load has already taken the PRODUZIONE tab out of the form.
        If TabPage10.Parent Is Nothing Then CaselleConTab(TabPage10, caselle)
        ReDim ChkObjLimit(caselle.Count)
        For i As Integer = 1 To caselle.Count
            Dim box As TextBox = caselle(i - 1)
            Dim numeri As System.Text.RegularExpressions.MatchCollection = System.Text.RegularExpressions.Regex.Matches(ToolTip1.GetToolTip(box), "\d+")
            With ChkObjLimit(i)
                .mtab = CInt(box.Tag)
                If box Is txtServer1 Or box Is txtAPN Then
                    .max = 39
                ElseIf numeri.Count >= 2 Then
                    .min = CUInt(numeri(0).Value)
                    .max = CUInt(numeri(1).Value)
                ElseIf numeri.Count = 1 Then
                    .max = CUInt(numeri(0).Value)
                Else
                    .max = Integer.MaxValue
                End If
            End With
            box.Tag = i
        Next
    End Sub

    Private Sub CaselleConTab(ByVal contenitore As Control, ByVal caselle As List(Of TextBox))
        For Each c As Control In contenitore.Controls
            If TypeOf c Is TextBox AndAlso c.Tag IsNot Nothing Then caselle.Add(CType(c, TextBox))
            CaselleConTab(c, caselle)
        Next
    End Sub

    ''' <summary>
    ''' Mono validates every box of the form before closing it; like Windows, only the box being
    ''' left is checked.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

End Class
