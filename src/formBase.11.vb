' Code-behind for the main form, which drives the device link and map display. ReadEvents sends
' one block-read request for the event memory and arms a timeout timer. The map buttons work out a
' start centre and zoom from the event list or the shape fields, open the map window through
' ActiveMap, and push the selected trace via SendTraceToGoogle. They then raise events carrying
' the polygon, circle or rectangle. Several handlers share the StopRecursive flag so that changing
' one control from code does not start another handler's cascade.
Option Strict Off

Imports System.io
Imports System.IO.Ports
Imports System.Threading.Timer

Partial Public Class formBase
    Inherits Form

    Dim myDEBUG As Boolean = False
    Dim Product As Boolean = False
    ''' <summary>
    ''' Takes its value from Password when the form is built, so later changes to Password are not
    ''' seen here.
    ''' </summary>
    Dim UserName As String = Password
    Dim PocketNew As Boolean = False

    Public Sub New()
        InitializeComponent()
        CreaOggetti()
    End Sub

    ''' <summary>
    ''' Starts the read of one block of event memory. myEVENTS.StartIndx selects the block and
    ''' NumBlock the count. The first block (StartIndx = 0) also shows the wait message and attaches
    ''' the timeout handler.
    ''' </summary>
    Private Sub ReadEvents()
        ReadOK = False
        readDone = False
        Dim q As New ReadWriteData


        nDataTx = 0
        ' ReadParameters fills TxBuf and reports the byte count through nDataTx, which is reset
        ' first. A result of zero means nothing is sent.
        q.ReadParameters(downloadedPar, TxBuf, nDataTx, "eBUF", myEVENTS.StartIndx, myEVENTS.NumBlock)

        If nDataTx > 0 Then
            If myEVENTS.StartIndx = 0 Then
                WrWarn("Lettura memoria eventi in corso ...attendere")
            End If
            ' Sets the I/O state before the write, so the reply handler sees the state that
            ' matches this request.
            caseStatusIO = 13
            Me.SerialPortLocal.WriteToComPort(TxBuf, nDataTx)
        End If

        Me.RefrProgBar(Me.ProgressBar2, increment)
        ' AddHandler adds one more subscription on every call. Attaching only for the first block
        ' keeps TimerTORead_Elapsed from firing several times per timeout. Later blocks just
        ' restart the 10-second timer.
        If myEVENTS.StartIndx = 0 Then
            TimerTORead.Interval = 10000
            TimerTORead.Enabled = True
            AddHandler TimerTORead.Elapsed, AddressOf Me.TimerTORead_Elapsed
        Else
            TimerTORead.Interval = 10000
            TimerTORead.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' The two radio buttons switch between the log list and the events list, so only one is shown
    ''' at a time.
    ''' </summary>
    Private Sub rbLog_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbLog.CheckedChanged
        If Me.rbLog.Checked Then
            Me.lswLog.Visible = True
            Me.lswMyEv.Visible = False

        End If
    End Sub

    Private Sub rbEv_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbEv.CheckedChanged
        If Me.rbEv.Checked Then
            Me.lswLog.Visible = False
            Me.lswMyEv.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Reuses the map window when it exists and is not disposed, and only shows it and brings it
    ''' forward. A disposed window is rebuilt and placed 2 pixels to the right of this form, level
    ''' with its top edge. A window never created is built at its default position.
    ''' </summary>
    Private Sub ActiveMap()

        If Not (IsNothing(evMap)) Then
            If Not (evMap.IsDisposed) Then
                evMap.Show()
                evMap.WindowState = FormWindowState.Normal

                evMap.BringToFront()

            Else
                evMap = New formMap()

                evMap.WindowState = FormWindowState.Normal
                evMap.Left = Me.Left + Me.Width + 2
                evMap.Top = Me.Top
                evMap.Show()

            End If
        Else

            evMap = New formMap()
            evMap.Show()
        End If

    End Sub

    Private Sub btnGetTrace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTrace.Click
        SendTraceToGoogle()
    End Sub

    ''' <summary>
    ''' Builds the path from rows txtFirst..txtLast of the events list (1-based, inclusive) and
    ''' sends it both as the SndTrace event and straight to evMap. evMap must already exist, which
    ''' callers ensure by running ActiveMap first.
    ''' </summary>
    Private Sub SendTraceToGoogle()
        Dim myPath As New clsArray
        Dim ix As Integer = 0
        Dim iy As Integer = 0

        Try

            Dim nrec As Integer = lswMyEv.Items.Count
            ' CUInt throws on non-numeric or negative text, and the Catch then warns and returns
            ' without sending a trace.
            Dim last As Integer = CUInt(txtLast.Text)
            ' Clamps the last row to the rows present. A start row after the end row resets the
            ' range to begin at row 1.
            If last > nrec Then
                txtLast.Text = nrec.ToString
                last = nrec
            End If
            Dim first As Integer = CUInt(txtFirst.Text)

            If first > last Then
                txtFirst.Text = "1"
                first = 1
            End If
            ' Sizes the array for every row in the range, since ReDim takes an upper bound. For
            ' example, first=3 and last=7 give nrec=4, which is five slots. The loop then visits
            ' list indices 2 to 6.
            nrec = last - first
            ReDim myPath.polyArray(nrec)
            first -= 1
            last -= 1

            ' rawTrace gets one more slot than the path. Each kept point records its list row at
            ' rawTrace(iy) after iy is increased, so point k (0-based) maps to rawTrace(k+1).
            ReDim rawTrace(myPath.polyArray.Length)
            For ix = first To last
                ' With chkCells unchecked, only rows whose column 6 reads "SI" are kept. With
                ' chkCells checked, every row in the range is kept.
                If (lswMyEv.Items(ix).SubItems(6).Text = "SI" And Not (chkCells.Checked)) Or (chkCells.Checked) Then
                    Dim pLat As Decimal = lswMyEv.Items(ix).SubItems(3).Text
                    Dim pLng As Decimal = lswMyEv.Items(ix).SubItems(4).Text
                    myPath.polyArray(iy).mlat = pLat
                    myPath.polyArray(iy).mlng = pLng
                    iy += 1
                    rawTrace(iy) = ix
                End If
            Next

        Catch ex As Exception
            WrWarn("Errore nei dati della traccia: " & ex.Message)
            Return

        End Try

        ' Trims the path to the iy points actually kept, dropping the slots left unused by skipped
        ' rows.
        ReDim Preserve myPath.polyArray(iy - 1)
        RaiseEvent SndTrace(myPath.polyArray)
        evMap.ReceiveArrayFromBase(myPath.polyArray)
    End Sub

    Private Sub btnConfirmIMEI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirmIMEI.Click
        txtImei.Text = txtImeiModem.Text
    End Sub

    Private Sub pictureOff_Local_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureOff_Local.Click, pictureOn_Local.Click, tsMnuSerialeLocale.Click
        SetSerialParam(typeSerial.locale, Me.SerialPortLocal)
    End Sub

    Private Sub chkOption4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOption4.CheckedChanged
        ' StopRecursive stops the radio-button changes below from re-entering other guarded
        ' handlers. Checking option 4 forces the independent mode and clears the other two modes.
        If Not (StopRecursive) Then
            StopRecursive = True

            If chkOption4.Checked Then
                rbPreAll.Checked = False
                rbVivo.Checked = False
                rbIndipendente.Checked = True

            End If

            StopRecursive = False
        End If
    End Sub

    ''' <summary>
    ''' Maps the absolute span between two coordinates to a zoom level, where a larger span gives a
    ''' smaller zoom. For example, 1.5 is above 1 but not above 2, so it gives 3, and 0.3 gives 10.
    ''' A span of 3 or more gives 1, and a span below 0.015 gives 15.
    ''' </summary>
    Private Function CalcZoom(ByVal x1 As Double, ByVal x2 As Double) As Integer
        Dim deltax As Double = 0
        Dim z As Integer = 8

        deltax = x1 - x2

        If deltax < 0 Then
            deltax = x2 - x1
        End If

        With deltax
            If .CompareTo(3) >= 0 Then
                z = 1

            ElseIf .CompareTo(2) > 0 Then
                z = 2

            ElseIf .CompareTo(1) > 0 Then
                z = 3

            ElseIf .CompareTo(0.9) > 0 Then
                z = 4

            ElseIf .CompareTo(0.8) > 0 Then
                z = 5

            ElseIf .CompareTo(0.7) > 0 Then
                z = 6

            ElseIf .CompareTo(0.6) > 0 Then
                z = 7

            ElseIf .CompareTo(0.5) > 0 Then
                z = 8

            ElseIf .CompareTo(0.4) > 0 Then
                z = 9

            ElseIf .CompareTo(0.2) > 0 Then
                z = 10

            ElseIf .CompareTo(0.1) > 0 Then
                z = 12

            ElseIf .CompareTo(0.05) > 0 Then
                z = 13

            ElseIf .CompareTo(0.03) > 0 Then
                z = 14

            ElseIf .CompareTo(0.015) < 0 Then
                z = 15

            End If
        End With


        Return z
    End Function


    ''' <summary>
    ''' Serves both the map button and the shape button. Each of the four probe blocks tries to
    ''' parse one coordinate pair and flags it usable only when both values are positive. Parse
    ''' errors are swallowed, leaving the flag False.
    ''' </summary>
    Private Sub btnViewShape_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewShape.Click, btnMap.Click

        Dim testLMap As Boolean = False
        Dim testAMap As Boolean = False
        Dim testPMap As Boolean = False
        Dim testRMap As Boolean = False
        Dim x As Double = 0
        Dim y As Double = 0

        Try

            ' Each probe writes InitialLatMap/InitialLngMap as a side effect. The selection block
            ' further down sets the values actually used.
            InitialLatMap = lswMyEv.Items(0).SubItems(3).Text
            InitialLngMap = lswMyEv.Items(0).SubItems(4).Text
            x = CDbl(InitialLatMap)
            y = CDbl(InitialLngMap)
            If x > 0D And y > 0D Then
                testLMap = True
            End If

        Catch ex As Exception

        End Try

        Try
            InitialLatMap = txtPolyX1.Text
            InitialLngMap = txtPolyY1.Text
            x = CDbl(InitialLatMap)
            y = CDbl(InitialLngMap)
            If x > 0D And y > 0D Then
                testAMap = True
            End If

        Catch ex As Exception

        End Try

        Try
            InitialLatMap = txtXCircle.Text
            InitialLngMap = txtYCircle.Text
            x = CDbl(InitialLatMap)
            y = CDbl(InitialLngMap)
            If x > 0D And y > 0D Then
                testPMap = True
            End If

        Catch ex As Exception

        End Try


        Try
            InitialLatMap = txtX2Rect.Text
            InitialLngMap = txtY1Rect.Text
            x = CDbl(InitialLatMap)
            y = CDbl(InitialLngMap)
            If x > 0D And y > 0D Then
                testRMap = True
            End If

        Catch ex As Exception

        End Try

        Try

            ' sender.Name is late-bound, which relies on Option Strict Off. The first matching
            ' branch wins: event trace from the map button, then polygon, circle or rectangle from
            ' the shape button, according to the selected option.
            If (testLMap And sender.Name = btnMap.Name) Then
                x = CDbl(lswMyEv.Items(CInt(txtFirst.Text) - 1).SubItems(3).Text)
                ' "a:" counts the records scanned, which can be more than the rows listed.
                InitialZoom = CalcZoom(x, CDbl(lswMyEv.Items(Math.Min(CInt(txtLast.Text), lswMyEv.Items.Count) - 1).SubItems(3).Text))
                InitialLatMap = lswMyEv.Items(0).SubItems(3).Text
                InitialLngMap = lswMyEv.Items(0).SubItems(4).Text
            ElseIf (testAMap And sender.Name = btnViewShape.Name And rbOption4.Checked) Then
                x = CDbl(txtPolyX1.Text)
                InitialZoom = CalcZoom(x, CDbl(txtPolyX2.Text))
                InitialLatMap = txtPolyX1.Text
                InitialLngMap = txtPolyY1.Text

            ElseIf (testPMap And sender.Name = btnViewShape.Name And rbOption3.Checked) Then
                ' The radius picks the zoom directly. For example, r=25000 is above 20000, which
                ' gives 10. Radii of 1000 or less fall to the last branch and give 8, the same as
                ' radii above 50000.
                Dim r As Integer = CInt(txtRadius.Text)
                If r > 50000 Then
                    InitialZoom = 8
                ElseIf r > 30000 Then
                    InitialZoom = 9
                ElseIf r > 20000 Then
                    InitialZoom = 10
                ElseIf r > 10000 Then
                    InitialZoom = 11
                ElseIf r > 5000 Then
                    InitialZoom = 13
                ElseIf r > 1000 Then
                    InitialZoom = 14
                Else
                    InitialZoom = 8
                End If


                InitialLatMap = txtXCircle.Text
                InitialLngMap = txtYCircle.Text

            ElseIf (testRMap And sender.Name = btnViewShape.Name And rbOption2.Checked) Then
                ' The rectangle is centred on its X2/Y1 corner, and zoom comes from the X1–X2
                ' spread.
                x = CDbl(txtX2Rect.Text)
                InitialZoom = CalcZoom(x, CDbl(txtX1Rect.Text))
                InitialLatMap = txtX2Rect.Text
                InitialLngMap = txtY1Rect.Text


            Else
                ' The fallback centre is written as text with a comma decimal separator, in the
                ' same text form that the other branches copy from the input fields.
                InitialLatMap = "45,4642"
                InitialLngMap = "9,1906"
                InitialZoom = 9


            End If


        Catch ex As Exception

        End Try

        ' The map must exist before SendTraceToGoogle runs, because that method calls evMap
        ' directly.
        ActiveMap()
        SendTraceToGoogle()

        Dim nPoint As Integer
        ' Removing before adding leaves exactly one subscription per map event, however many times
        ' the button is clicked. RemoveHandler does nothing when the handler is not attached.
        RemoveHandler evMap.evDataShape, AddressOf Me.WriteGeofence
        RemoveHandler evMap.evPassPoint, AddressOf Me.SelectLswRow
        AddHandler evMap.evDataShape, AddressOf Me.WriteGeofence
        AddHandler evMap.evPassPoint, AddressOf Me.SelectLswRow

        Try
            If rbOption4.Checked Then
                ' txtCorners sets how many corner fields are read (up to 12 in the nesting below).
                ' For example, 3 gives a three-slot array: corners 1 to 3 are filled, nPoint then
                ' reaches 0, and the next test stops.
                nPoint = CInt(txtCorners.Text)
                If nPoint > 0 Then
                    If nPoint > 0 Then
                        ReDim myArr.polyArray(nPoint - 1)
                        myArr.polyArray(0).mlat = CDbl(txtPolyX1.Text)
                        myArr.polyArray(0).mlng = CDbl(txtPolyY1.Text)
                        nPoint -= 1
                        ' Under Option Strict Off a nonzero integer counts as True, so each level
                        ' goes on only while corners remain.
                        If nPoint Then
                            myArr.polyArray(1).mlat = CDbl(txtPolyX2.Text)
                            myArr.polyArray(1).mlng = CDbl(txtPolyY2.Text)
                            nPoint -= 1
                            If nPoint Then
                                myArr.polyArray(2).mlat = CDbl(txtPolyX3.Text)
                                myArr.polyArray(2).mlng = CDbl(txtPolyY3.Text)
                                nPoint -= 1
                                If nPoint Then
                                    myArr.polyArray(3).mlat = CDbl(txtPolyX4.Text)
                                    myArr.polyArray(3).mlng = CDbl(txtPolyY4.Text)
                                    nPoint -= 1
                                    If nPoint Then
                                        myArr.polyArray(4).mlat = CDbl(txtPolyX5.Text)
                                        myArr.polyArray(4).mlng = CDbl(txtPolyY5.Text)
                                        nPoint -= 1
                                        If nPoint Then
                                            myArr.polyArray(5).mlat = CDbl(txtPolyX6.Text)
                                            myArr.polyArray(5).mlng = CDbl(txtPolyY6.Text)
                                            nPoint -= 1
                                            If nPoint Then
                                                myArr.polyArray(6).mlat = CDbl(txtPolyX7.Text)
                                                myArr.polyArray(6).mlng = CDbl(txtPolyY7.Text)
                                                nPoint -= 1
                                                If nPoint Then
                                                    myArr.polyArray(7).mlat = CDbl(txtPolyX8.Text)
                                                    myArr.polyArray(7).mlng = CDbl(txtPolyY8.Text)
                                                    nPoint -= 1
                                                    If nPoint Then
                                                        myArr.polyArray(8).mlat = CDbl(txtPolyX9.Text)
                                                        myArr.polyArray(8).mlng = CDbl(txtPolyY9.Text)
                                                        nPoint -= 1
                                                        If nPoint Then
                                                            myArr.polyArray(9).mlat = CDbl(txtPolyX10.Text)
                                                            myArr.polyArray(9).mlng = CDbl(txtPolyY10.Text)
                                                            nPoint -= 1
                                                            If nPoint Then
                                                                myArr.polyArray(10).mlat = CDbl(txtPolyX11.Text)
                                                                myArr.polyArray(10).mlng = CDbl(txtPolyY11.Text)
                                                                nPoint -= 1
                                                                If nPoint Then
                                                                    myArr.polyArray(11).mlat = CDbl(txtPolyX12.Text)
                                                                    myArr.polyArray(11).mlng = CDbl(txtPolyY12.Text)

                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If


                    End If
                    ActiveMap()
                    RaiseEvent PktNewPoly(myArr.polyArray)

                End If

            ElseIf rbOption3.Checked Then
                ActiveMap()
                ' Circle and rectangle values are parsed while the event is raised. A bad field
                ' jumps to the Catch, and the event is not raised.
                RaiseEvent PktNewCircle(CInt(txtRadius.Text), CDbl(txtXCircle.Text), CDbl(txtYCircle.Text))

            ElseIf rbOption2.Checked Then
                ActiveMap()
                RaiseEvent PktNewRectangle(CDbl(txtX2Rect.Text), CDbl(txtY1Rect.Text), CDbl(txtX1Rect.Text), CDbl(txtY2Rect.Text))

            End If

        Catch ex As Exception
            WrWarn("Errore nei dati della forma: " & ex.Message)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox("La funzione di ascolto ambientale è possibile solo sulla" + vbCrLf + _
            "versione hardware HW-V03.01 dotata di microfono, con" + vbCrLf + _
            "SIM abilitata alle trasmissioni in fonia.", MsgBoxStyle.OkOnly, "Attenzione")

    End Sub

    ''' <summary>
    ''' Each of these helpers can be called from any thread. Off the UI thread it re-calls itself
    ''' through Invoke with its matching delegate type, so the control is only touched on its own
    ''' thread.
    ''' </summary>
    Private Sub EDisab(ByVal mobj As TextBox, ByVal E_D As Boolean)
        If mobj.InvokeRequired Then
            Dim x As New EnObj(AddressOf EDisab)
            mobj.Invoke(x, New Object() {mobj, E_D})
        Else
            mobj.Enabled = E_D
        End If
    End Sub

    Private Sub EnabVis(ByVal mobj As Label, ByVal E_D As Boolean)
        If mobj.InvokeRequired Then
            Dim x As New EnVis(AddressOf EnabVis)
            mobj.Invoke(x, New Object() {mobj, E_D})
        Else
            mobj.Visible = E_D
        End If
    End Sub

    Private Sub WrTextBox(ByVal mobj As TextBox, ByVal msg As String)
        If mobj.InvokeRequired Then
            Dim x As New WrTbAll(AddressOf WrTextBox)
            mobj.Invoke(x, New Object() {mobj, msg})
        Else
            mobj.Text = msg
        End If
    End Sub

    Public Sub WrLabel(ByVal mobj As Label, ByVal msg As String)
        If mobj.InvokeRequired Then
            Dim x As New WrLblAll(AddressOf WrLabel)
            mobj.Invoke(x, New Object() {mobj, msg})
        Else
            mobj.Text = msg
        End If
    End Sub

    ''' <summary>
    ''' Runs on DoubleClick despite its name. When the text matches the fixed string and debug mode
    ''' is not yet on, it turns on myDEBUG and Product, adds TabPage10 and shows the monitor menu.
    ''' The myDEBUG check keeps the tab from being added twice.
    ''' </summary>
    Private Sub txtMyPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMyPassword.DoubleClick
        If txtMyPassword.Text = "YOUR_MASTER_PASSWORD" Then
            If Not myDEBUG Then
                myDEBUG = True
                Product = True
                TabControl1.TabPages.Add(TabPage10)
                tsmnu_openMonitor.Visible = True
                txtPIN.PasswordChar = CChar("")
                txtConfermaPin.PasswordChar = CChar("")
            End If
        End If
        ' The box is cleared on every double-click, whether or not the text matched.
        txtMyPassword.Text = ""

    End Sub

    Private Sub Button4_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("ATTENZIONE:" + vbCrLf + vbCrLf + _
           "LA FUNZIONE DI UPLOAD FIRMWARE E' DISPONIBILE SOLO SUI POCKET CON VERSIONE FIRMWARE DA V05.02 E SUCCESSIVE." + vbCrLf + "L'operazione di Upload, una volta iniziata, deve  svolgersi regolarmente fino alla fine. Durante il trasferimento dati non scollegare il cavetto di programmazione, non interrompere il programma e non staccare la batteria di alimentazione." + vbCrLf + "Se ciò dovesse accadere il Firmware di bordo  potrebbe risultare danneggiato. In questo caso attendere la segnalazione di emergenza del pocket e quindi effettuare una nuova sessione di Upload Firmware." + vbCrLf + "Se l'inconveniente non è recuperabile, inviare il Pocket in assistenza.")
    End Sub

    Private Sub cmbServer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbServer.SelectedIndexChanged
        If Not (StopRecursive) Then
            StopRecursive = True

            ' The guard keeps changes made by maskPswHttp from re-entering other guarded handlers.
            Call maskPswHttp(Me.cmbServer.SelectedIndex)

            StopRecursive = False
        End If
    End Sub

    ''' <summary>
    ''' Only server index 0 uses the HTTP user and password, so any other index greys out those
    ''' fields and their labels.
    ''' </summary>
    Private Sub maskPswHttp(ByVal inx As Integer)
        If (inx = 0) Then
            Me.txtUser.Enabled = True
            Me.txtPswHttp.Enabled = True
            Me.Label178.Enabled = True
            Me.Label168.Enabled = True

        Else
            Me.txtUser.Enabled = False
            Me.txtPswHttp.Enabled = False
            Me.Label178.Enabled = False
            Me.Label168.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Every edit of the PIN, unless StopRecursive is set, shows the confirmation box, button and
    ''' label. It also empties the confirmation box, so the PIN must be typed again before it is
    ''' accepted.
    ''' </summary>
    Private Sub txtPIN_TextValidated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPIN.TextChanged
        If Not (StopRecursive) Then
            Me.txtConfermaPin.Visible = True
            Me.btnConferma.Visible = True
            Me.txtConfermaPin.Text = ""
            Me.lblRiscrivi.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Four outcomes. If the two entries match and are not empty, confirmation closes. If they
    ''' differ, both are cleared and focus returns to the PIN. If the PIN is empty but confirmation
    ''' text is present, both are cleared as well. If both are empty, the PIN is treated as
    ''' cancelled.
    ''' </summary>
    Private Sub btnConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConferma.Click
        If Me.txtPIN.Text <> "" Then
            If Me.txtPIN.Text = Me.txtConfermaPin.Text Then
                Me.txtConfermaPin.Visible = False
                Me.btnConferma.Visible = False
                Me.lblRiscrivi.Visible = False
                Me.WrWarn("PIN OK!")
            Else
                ' Clearing txtPIN raises its TextChanged handler again, which keeps the
                ' confirmation controls visible for the retry.
                Me.txtPIN.Text = ""
                Me.txtConfermaPin.Text = ""
                Me.txtPIN.Focus()
                Me.WrWarn("PIN ERRATO! Riscrivere!")
            End If
        Else
            If Me.txtConfermaPin.Text <> "" Then
                Me.txtPIN.Text = ""
                Me.txtConfermaPin.Text = ""
                Me.txtPIN.Focus()
                Me.WrWarn("PIN ERRATO! Riscrivere!")
            Else
                Me.txtConfermaPin.Visible = False
                Me.btnConferma.Visible = False
                Me.lblRiscrivi.Visible = False
                Me.WrWarn("PIN ANNULLATO!")
            End If
        End If
    End Sub

    Private Sub btnValidaValore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidaValore.Click
        Me.btnValidaValore.Visible = False
    End Sub


End Class
