Imports System.Text

Public Class formSerialMonitor
    Private en As Encoding

    Private WriteOnrtbMonitor_1 As WriteOnrtbMonitor

    Private Sub WrMonitor(ByVal action As Integer, ByVal msg As String, ByVal typeObj As Integer)

    End Sub
    Private Sub WriteData(ByVal action As Integer, ByVal msg As String, ByVal typeObj As Integer)

        WriteOnrtbMonitor_1 = New WriteOnrtbMonitor(AddressOf WrMonitor)

        Me.Invoke(WriteOnrtbMonitor_1, action, msg, typeObj)

    End Sub
    Private Delegate Sub WriteOnrtbMonitor(ByVal action As Integer, ByVal msg As String, ByVal typeObj As Integer)
    '****************************************************************************************************
    Public Delegate Sub rtbDelegate(ByVal action As myGlobal.ActionCOM, ByVal msgToDisplay As Byte(), ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)
    Private Sub rtbWrite(ByVal action As myGlobal.ActionCOM, ByVal msgToDisplay() As Byte, ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)
        ' Write a string to the richtextbox
        ' Scroll to the bottom automatically unless the user has locked the receiving text box for scrolling
        Dim displayCharBuffer() As Char 'Convert to a char array for use with RichTextBox.
        Dim cnt As Integer 'counter variable.
        Dim tstring As String

        ' Data arrives from other threads, so the call is re-posted to the UI thread. Invoke
        ' blocks the caller until the text has been written.
        If rtbMonitor.InvokeRequired Then
            Dim write As New rtbDelegate(AddressOf Me.rtbWrite)
            rtbMonitor.Invoke(write, action, msgToDisplay, FirstChar, Addtime, mRecv)
            Exit Sub
        End If
        Dim mPrintHex As Boolean = False

        Select Case action
            Case myGlobal.ActionCOM.Append

                ' mPrintHex is always False here. A header is written for every transmit, and for
                ' a receive only when Addtime is set. It is written even while Lock is checked.
                If Addtime Or Not mRecv Or mPrintHex Then   'Evito il timer
                    Dim dt As DateTime = DateTime.Now()
                    ' Fields are not zero-padded, so 5 March 09:07:02.045 shows as "5/3 9:7:2.45".
                    Dim ora As String = dt.Day.ToString & "/" & dt.Month.ToString & " " & dt.Hour.ToString & ":" & dt.Minute.ToString & ":" & dt.Second.ToString & "." & dt.Millisecond.ToString

                    Dim IncDec As String = "Tx: "
                    If mRecv Then
                        IncDec = "Rx: "
                        rtbMonitor.SelectionColor = colorTimeReceive
                    End If
                    rtbMonitor.AppendText(vbCrLf & IncDec & ora & " ")
                End If
                If mRecv Then rtbMonitor.SelectionColor = colorReceive

                If Not chkLock.Checked Then

                    ' Display the hexadecimal version in the richtextbox.
                    If chkHex.Checked Then
                        ' Received hex keeps the dashes, for example "41-42", unlike the send
                        ' path.
                        tstring = BitConverter.ToString(msgToDisplay)
                        rtbMonitor.AppendText(tstring)
                    Else    'PORTATO DA VB 2008

                        '**************************************
                        cnt = msgToDisplay.Length
                        ReDim displayCharBuffer(cnt)
                        en.GetChars(msgToDisplay, 0, cnt, displayCharBuffer, 0)

                        ' Zero bytes are replaced before decoding so no NUL characters reach the
                        ' text box. Arrays are passed by reference, so the caller's buffer is
                        ' changed too.
                        For cnt = 0 To msgToDisplay.Length - 1
                            If msgToDisplay(cnt) = &H0 Then
                                msgToDisplay(cnt) = 46
                            End If
                        Next

                        tstring = en.GetChars(msgToDisplay)
                        rtbMonitor.AppendText(tstring)
                        '*****************************************************
                    End If

                End If

                ' Scroll to the bottom.
                If Not chkLock.Checked Then

                    rtbMonitor.ScrollToCaret()
                End If

                ' Check if the amount of text in the textbox is getting close to the
                ' maximum capacity.  If so, remove the first half of the text.
                If rtbMonitor.TextLength > maximumTextBoxLength Then
                    TrimTextBoxContents()
                End If

            Case myGlobal.ActionCOM.Setting

                StatusStrip1.Update()

                Exit Sub ' A setting action has been requested, so no text needs to be displayed.

            Case myGlobal.ActionCOM.Status
                Exit Sub ' A setting action has been requested, so no text needs to be displayed.
        End Select
    End Sub
    Private Sub DataFromFormBase(ByVal action As myGlobal.ActionCOM, ByVal msgToDisplay As Byte(), ByVal FirstChar As Boolean, ByVal Addtime As Boolean, ByVal mRecv As Boolean)
        ' Write a string to the richtextbox
        ' Scroll to the bottom automatically unless the user has locked the receiving text box for scrolling

        rtbWrite(action, msgToDisplay, FirstChar, Addtime, mRecv)


    End Sub
    Public Event SendToBase(ByRef msg As String)

    Private Const MaxCharRichTextBox As Integer = 2000000
    Private maximumTextBoxLength As Integer
    Public Shared PortExist As Boolean
    Private Sub TrimTextBoxContents()
        ' Find the midpoint of the text in the textbox
        Dim temp As New RichTextBox
        Dim halfLen As Integer = maximumTextBoxLength \ 2
        ' With halfLen 1,000,000 and TextLength 2,000,010, the selection starts at 1,000,011 and
        ' is clamped at the end, keeping the last 999,999 characters. Copying through Rtf keeps
        ' the colours.
        rtbMonitor.Select(rtbMonitor.TextLength - halfLen + 1, halfLen)
        temp.Rtf = rtbMonitor.SelectedRtf
        rtbMonitor.Clear()
        rtbMonitor.Rtf = temp.Rtf
        temp.Dispose()
        temp = Nothing
        ' The caret goes back to the end so that later appends and ScrollToCaret land at the
        ' bottom.
        rtbMonitor.SelectionStart = rtbMonitor.TextLength
    End Sub

    ' The extra variables needed in the class.
    Dim colorReceive As Color = Color.Green ' The default received text color
    Dim colorTimeReceive As Color = Color.Blue 'The default received text time color
    Dim colorTransmit As Color = Color.Red ' The default transmitted text color
    Dim colorTimeTransmit As Color = Color.Black ' The default transmitted text time color

    Dim receiveBuffer As String 'A string buffer to store incoming text

    Dim savedStartupLocal As Boolean
    Dim userInputIndex As Integer ' The position in the richtextbox where the last user input ended


    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        rtbMonitor.Clear()
    End Sub

    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click

        ' RichTextBox accepts zoom only between 1/64 and 64, and larger values are not applied.
        If rtbMonitor.ZoomFactor < 64.0 Then
            rtbMonitor.ZoomFactor += 0.2F
        End If
    End Sub

    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinus.Click

        ' Above 1 the step is 0.2. Below that it is 0.0625, stopping once 0.125 is reached, for
        ' example 1.0, 0.9375 and so on down to 0.125.
        If rtbMonitor.ZoomFactor > 1 Then
            rtbMonitor.ZoomFactor -= 0.2F
        ElseIf rtbMonitor.ZoomFactor > 0.125F Then
            rtbMonitor.ZoomFactor -= 0.0625F
        End If
    End Sub

    Private Sub btnRestoreFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreFont.Click
        rtbMonitor.ZoomFactor = 1

    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        ' Process the textbox input an transmits the data to FormBase

        If chkCrLf.Checked Then
            ProcessTextboxInput(txtMsgSnd.Text & vbCrLf)
        Else
            ProcessTextboxInput(txtMsgSnd.Text)
        End If

    End Sub

    Private Sub ProcessTextboxInput(ByVal userinput As String)


        PortExist = True

        If PortExist Then

            ' TimeSpan.ToString gives "09:07:02.0450000", a different format from the receive
            ' header.
            Dim mTime As String = New TimeSpan(0, Now().Hour, Now().Minute, Now().Second, Now().Millisecond).ToString

            If Not chkLock.Checked Then
                ' SelectionColor set with the caret at the end colours the next appended text.
                rtbMonitor.SelectionColor = colorTimeTransmit

                If chkBold.Checked Then
                    ' The font of the whole control is replaced. CInt rounds the size, so the
                    ' designer's 10.2 becomes 10.
                    rtbMonitor.Font = New System.Drawing.Font(rtbMonitor.Font.FontFamily, CInt(rtbMonitor.Font.Size), FontStyle.Bold, rtbMonitor.Font.Unit)
                Else
                    rtbMonitor.Font = New System.Drawing.Font(rtbMonitor.Font.FontFamily, CInt(rtbMonitor.Font.Size), FontStyle.Regular, rtbMonitor.Font.Unit)
                End If

                rtbMonitor.AppendText(vbCrLf & "Tx: " & mTime & " ")

                rtbMonitor.SelectionColor = colorTransmit


                ' Hex display always uses UTF-8 bytes, whatever encoding is selected, so "é" shows
                ' as "C3A9".
                Dim udata As Byte() = Encoding.UTF8.GetBytes(userinput)

                ' Display the hexadecimal version in the richtextbox.
                If chkHex.Checked Then
                    Dim mdisplay As String = userinput
                    ' {0x41,0x42} gives "41-42", which is shown as "4142".
                    mdisplay = BitConverter.ToString(udata)
                    mdisplay = Replace(mdisplay, "-", "")

                    rtbMonitor.AppendText(mdisplay)
                Else

                    rtbMonitor.AppendText(userinput)

                End If
            End If
            ' The event is raised even while Lock is checked. Lock only suppresses the display.
            RaiseEvent SendToBase(userinput)
        End If


        If Not chkLock.Checked Then
            rtbMonitor.ScrollToCaret()
        End If


        If rtbMonitor.TextLength > maximumTextBoxLength Then
            TrimTextBoxContents()
        End If

        userInputIndex = rtbMonitor.Text.Length
    End Sub


    Private Sub mnuCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCut.Click
        ' Cuts the highlighted text
        rtbMonitor.Cut()
    End Sub

    Private Sub mnuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopy.Click
        ' Copies the highlighted text
        rtbMonitor.Copy()
    End Sub

    Private Sub mnuPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPaste.Click
        ' Pastes the text on the clipboard at the cursor location
        rtbMonitor.Paste()
    End Sub

    Private Sub formSerialMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        maximumTextBoxLength = MaxCharRichTextBox
        ' This matches the designer's default text "437" in the encoding box.
        en = Encoding.GetEncoding(437)
        AddHandler formBase.WriteRequest, AddressOf DataFromFormBase

    End Sub

    Private Sub formSerialMonitor_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' A closed monitor takes no more traffic; formBase hands it to the next one it opens.
        RemoveHandler formBase.WriteRequest, AddressOf DataFromFormBase
    End Sub

    Private Sub btnSetEncode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetEncode.Click

        If txtValEncoding.Text <> "" Then
            ' Val reads only the leading number, so "850abc" gives 850 and non-numeric text gives
            ' 0. GetEncoding(0) returns the system default encoding.
            ' If the code page is unavailable, en keeps its previous encoding.
            Try
                Dim mValEncoding As Integer = CInt(Val(txtValEncoding.Text))
                en = Encoding.GetEncoding(mValEncoding)
            Catch
                MsgBox("CODIFICA NON DISPONIBILE!", MsgBoxStyle.Exclamation, "Attenzione")
            End Try
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            ' ReadOnly blocks only user editing. AppendText still adds incoming data.
            rtbMonitor.ReadOnly = True
        Else
            rtbMonitor.ReadOnly = False

        End If
    End Sub

End Class
