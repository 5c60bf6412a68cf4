' Runs the parameter-editing side of the main form: keystroke filters and Validating handlers
' check each text box against the limits in ChkObjLimit, and a failed check sets CancelTab so
' TabControl1_Selecting blocks tab changes until a later check passes or Cancel rebuilds the
' pages. A database window (evDB) is opened on demand and sends back parameter records and area
' attributes, which are decoded into changedPar or defaultPar and shown with InitTabPage. The log
' lists are navigated and drive the SndPoint event. Test buttons send short commands on
' SerialPortLocal, copy them to the monitor window through WriteRequest, and lock the test panel
' until TimerTOPanel fires. A firmware file is picked, decrypted with myKey into myStrFw and
' handed to CreaBufFirmware.
Option Strict Off
Option Explicit On
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Data
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Resources
Imports System.Text
Imports System.Math
Imports System.Drawing.Printing
Imports System.Globalization.CultureInfo
Imports Outsourcing
Imports System.Security.Cryptography
Imports System.Windows.Forms

Imports System.Timers

Partial Public Class formBase
	Inherits System.Windows.Forms.Form



#Region "FORM PARAMETERS INSERT VALUES"

	''' <summary>
	''' After a Yes, throws away unsaved edits by rebuilding every page from downloadedPar. The
	''' selected tab index is saved first and restored afterwards, so the user stays on the same tab
	''' once the pages are refilled.
	''' </summary>
	Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click

		Dim ris As Integer = MsgBox("Tutte le nuove impostazioni saranno annullate" & ControlChars.CrLf & ControlChars.CrLf & "Confermi?", MsgBoxStyle.YesNo, "Attenzione")
		If ris = MsgBoxResult.No Then Exit Sub

		' CancelTab must be cleared here; if a failed validation had left it True,
		' TabControl1_Selecting would go on cancelling every tab change.
		CancelTab = False

		Mix.CleanErrorList(listTextError, defaultTextColor)
		Dim ix As Integer
		ix = TabControl1.SelectedIndex

		InitTabPage(downloadedPar)

		TabControl1.SelectedIndex = ix


	End Sub

	''' <summary>
	''' Has no Handles clause in this part. Mix.chkSingle gets the key and the current decimal
	''' separator, and a True result marks the key as handled, so it never reaches the box.
	''' </summary>
	Private Sub txtFTX1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
		e.Handled = Mix.chkSingle(e.KeyChar, separator)
	End Sub

	''' <summary>
	''' Keystroke filter for the numeric parameter boxes. A True result from Mix.chkNumber drops the
	''' key. The same boxes are range-checked on Validating by TxTNumberValidate.
	''' </summary>
	Private Sub txtAngle_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTimeLock.KeyPress, txtTimeInclination.KeyPress, txtPreAlarm.KeyPress, txtAngle.KeyPress, txtTimeVibra.KeyPress, txtGreenOffservice.KeyPress, txtToggleP2P3.KeyPress, txtFilterSmall.KeyPress, txtGreenToggleP2P3.KeyPress, txtTimeReboot.KeyPress, txtDoubleClickTime.KeyPress, txtFliccker.KeyPress, txtGreenOnToggleP2P3.KeyPress, txtGreenOffToggleP2P3.KeyPress, txtRedOnPreAll.KeyPress, txtGreenONservice.KeyPress, txtRedOffPreAll.KeyPress, txtGreenToggleP1P4.KeyPress, txtSerialProduct.KeyPress, txtInManGround.KeyPress, txtInService.KeyPress, txtRipristino.KeyPress, txtVALIDITY.KeyPress, txtCheckCHECK.KeyPress, txtRetryCall.KeyPress, txtRetryCacheVeloce.KeyPress, txtWaitAck.KeyPress, txtWaitConn.KeyPress, txtWaitIP.KeyPress, txtRetryCommand.KeyPress, txtNextCommand.KeyPress, txtFiltraMovimento.KeyPress, txtReset.KeyPress, txtLoopModem.KeyPress, txtSms30g.KeyPress, txtSms24h.KeyPress, txtSms4h.KeyPress, txtKeepAlive.KeyPress, txtVolume.KeyPress, txtAllerta.KeyPress, txtNumberBeep.KeyPress, txtFreqNota.KeyPress, txtTrackPosition.KeyPress, txtMaxTrackTime.KeyPress, txtReactMove.KeyPress, txtRetryAlarm.KeyPress, txtUscita.KeyPress, txtIngresso.KeyPress

		e.Handled = Mix.chkNumber(e.KeyChar)
	End Sub



	''' <summary>
	''' Same numeric keystroke filter for the eight Id/Ton/Toff triplets, which TxTNumberValidate
	''' also range-checks.
	''' </summary>
	Private Sub txtToff1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtId1.KeyPress, txtToff1.KeyPress, txtTon1.KeyPress, txtId8.KeyPress, txtToff8.KeyPress, txtTon8.KeyPress, txtId7.KeyPress, txtToff7.KeyPress, txtTon7.KeyPress, txtId6.KeyPress, txtToff6.KeyPress, txtTon6.KeyPress, txtId5.KeyPress, txtToff5.KeyPress, txtTon5.KeyPress, txtId4.KeyPress, txtToff4.KeyPress, txtTon4.KeyPress, txtId3.KeyPress, txtToff3.KeyPress, txtTon3.KeyPress, txtId2.KeyPress, txtToff2.KeyPress, txtTon2.KeyPress
		e.Handled = Mix.chkNumber(e.KeyChar)

	End Sub

#End Region
#Region "FUNZIONI DI CONTROLLO CONGRUENZA VALORI PARAMETRI"

	''' <summary>
	''' Turns the mtab index stored in a ChkObjLimit entry into a hint that names the tab holding
	''' the bad value. Any index outside 0..4 gives an empty string, so the error box shows no hint.
	''' </summary>
	Private Function SetTabName(ByVal ix As Integer) As String
		Dim ris As String = ""
		Dim namebody As String = ""
		Select Case ix
			Case 0
				namebody = "Vedi in TAB <Controlli e Operatività>"
			Case 1
				namebody = "Vedi in TAB <Log & Service>"
			Case 2
				namebody = "Vedi in TAB <PRODUZIONE>"
			Case 3
				namebody = "Vedi in TAB <Connessione GPRS e modalità GPS>"
			Case 4
				namebody = "Vedi in TAB <Trasmissione Eventi GPRS ed SMS>"
		End Select
		ris = namebody
		Return ris
	End Function

	''' <summary>
	''' Length check for the phone-number and server boxes. The box's Tag indexes ChkObjLimit, and
	''' the text passes when its length lies between min and max inclusive: with min 5 and max 15,
	''' "12345" passes and "1234" is rejected. Empty text is accepted without touching the colour or
	''' CancelTab. A rejection sets e.Cancel, which keeps focus in the box, and sets CancelTab,
	''' which blocks tab switching. It also colours the text with the error colour and shows
	''' btnValidaValore.
	''' </summary>
	Private Sub RangeZeroOrRangeStringValidate(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTelef3.Validating, txtTelef2.Validating, txtTelef1.Validating, txtServer2.Validating, txtServer1.Validating, txtTelef4.Validating, txtTelSms1.Validating, txtTelSms4.Validating, txtTelSms3.Validating, txtTelSms2.Validating
		Try
			Dim txt As TextBox
			txt = CType(sender, TextBox)
			' An unset Tag converts to 0, which sends the box out before any limit lookup.
			Dim varTag As Integer = CType(txt.Tag, Integer)
			If varTag = 0 Or varTag = 0 Then Exit Sub
			Dim namebody As String = SetTabName(ChkObjLimit(varTag).mtab)
			Dim min As Integer = CType(ChkObjLimit(varTag).min, Integer)
			Dim max As Integer = CType(ChkObjLimit(varTag).max, Integer)
			If Not txt.Text = "" Then
				If Len(txt.Text) = 0 Or (Len(txt.Text) >= min And Len(txt.Text) <= max) Then
					txt.ForeColor = defaultTextColor
					WrText(lbl_Warning, "")
					CancelTab = False

				Else
					MsgBox("Valore fuori limite" & ControlChars.CrLf & namebody, MsgBoxStyle.Exclamation, "Attenzione")
					CancelTab = True
					e.Cancel = True
					WrText(lbl_Warning, "Correggere i valori errati!")
					txt.ForeColor = defaultTextErrorColor
					btnValidaValore.Visible = True
				End If
			End If
		Catch ex As Exception
			MsgBox("Controllare i valori impostati." & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "Attenzione")
		End Try
	End Sub

	''' <summary>
	''' Fixed-length check for the PIN and SMS password. Only a length exactly equal to max passes,
	''' and min is read but plays no part in the test: with max 4, "1234" passes and "123" or
	''' "12345" is rejected. Empty text is left alone.
	''' </summary>
	Private Sub RangeZeroOrFixStringValidate(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPIN.Validating, txtPswSMS.Validating
		Try
			Dim txt As TextBox
			txt = CType(sender, TextBox)
			Dim varTag As Integer = CType(txt.Tag, Integer)
			If varTag = 0 Or varTag = 0 Then Exit Sub
			Dim namebody As String = SetTabName(ChkObjLimit(varTag).mtab)
			Dim min As Integer = CType(ChkObjLimit(varTag).min, Integer)
			Dim max As Integer = CType(ChkObjLimit(varTag).max, Integer)
			If Not txt.Text = "" Then
				If Len(txt.Text) = 0 Or Len(txt.Text) = max Then
					txt.ForeColor = defaultTextColor
					WrText(lbl_Warning, "")
					CancelTab = False

				Else
					MsgBox("Valore fuori limite" & ControlChars.CrLf & namebody, MsgBoxStyle.Exclamation, "Attenzione")
					CancelTab = True
					e.Cancel = True
					WrText(lbl_Warning, "Correggere i valori errati!")
					txt.ForeColor = defaultTextErrorColor
					btnValidaValore.Visible = True
				End If
			End If
		Catch ex As Exception
			MsgBox("Controllare i valori impostati." & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "Attenzione")
		End Try
	End Sub

	''' <summary>
	''' Upper-bound-only length check for APN, user, HTTP password and device name. Any non-empty
	''' text of max characters or fewer passes: with max 30, a 31-character entry is rejected.
	''' </summary>
	Private Sub RangeFreeStringValidate(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtAPN.Validating, txtUser.Validating, txtPswHttp.Validating, txtNameDevice.Validating
		Try
			Dim txt As TextBox
			txt = CType(sender, TextBox)
			Dim varTag As Integer = CType(txt.Tag, Integer)
			If varTag = 0 Or varTag = 0 Then Exit Sub
			Dim namebody As String = SetTabName(ChkObjLimit(varTag).mtab)
			Dim min As Integer = CType(ChkObjLimit(varTag).min, Integer)
			Dim max As Integer = CType(ChkObjLimit(varTag).max, Integer)
			If Not txt.Text = "" Then
				If Len(txt.Text) = 0 Or Len(txt.Text) <= max Then
					txt.ForeColor = defaultTextColor
					WrText(lbl_Warning, "")
					CancelTab = False

				Else
					MsgBox("Valore fuori limite" & ControlChars.CrLf & namebody, MsgBoxStyle.Exclamation, "Attenzione")
					CancelTab = True
					e.Cancel = True
					WrText(lbl_Warning, "Correggere i valori errati.")
					txt.ForeColor = defaultTextErrorColor
					btnValidaValore.Visible = True
				End If
			End If
		Catch ex As Exception
			MsgBox("Controllare i valori impostati." & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "Attenzione")
		End Try
	End Sub

	''' <summary>
	''' Numeric range check shared by most parameter boxes. The text is converted to Integer and
	''' must lie within min..max inclusive: with min 0 and max 255, "300" is rejected and "255"
	''' passes. Text that won't convert throws, and the catch only reports it without cancelling
	''' focus or setting CancelTab.
	''' </summary>
	Private Sub TxTNumberValidate(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTimeLock.Validating, txtTimeInclination.Validating, txtPreAlarm.Validating, txtAngle.Validating, txtTimeVibra.Validating, txtGreenOffservice.Validating, txtToggleP2P3.Validating, txtFilterSmall.Validating, txtGreenToggleP2P3.Validating, txtTimeReboot.Validating, txtDoubleClickTime.Validating, txtFliccker.Validating, txtGreenOnToggleP2P3.Validating, txtGreenOffToggleP2P3.Validating, txtRedOnPreAll.Validating, txtGreenONservice.Validating, txtRedOffPreAll.Validating, txtGreenToggleP1P4.Validating, txtSerialProduct.Validating, txtId1.Validating, txtToff1.Validating, txtTon1.Validating, txtInManGround.Validating, txtInService.Validating, txtRipristino.Validating, txtId8.Validating, txtToff8.Validating, txtTon8.Validating, txtId7.Validating, txtToff7.Validating, txtTon7.Validating, txtId6.Validating, txtToff6.Validating, txtTon6.Validating, txtId5.Validating, txtToff5.Validating, txtTon5.Validating, txtId4.Validating, txtToff4.Validating, txtTon4.Validating, txtId3.Validating, txtToff3.Validating, txtTon3.Validating, txtId2.Validating, txtToff2.Validating, txtTon2.Validating, txtVALIDITY.Validating, txtCheckCHECK.Validating, txtRetryCall.Validating, txtRetryCacheVeloce.Validating, txtWaitAck.Validating, txtWaitConn.Validating, txtWaitIP.Validating, txtPort2.Validating, txtPort1.Validating, txtRetryCommand.Validating, txtNextCommand.Validating, txtFiltraMovimento.Validating, txtReset.Validating, txtLoopModem.Validating, txtSms30g.Validating, txtSms24h.Validating, txtSms4h.Validating, txtKeepAlive.Validating, txtVolume.Validating, txtAllerta.Validating, txtNumberBeep.Validating, txtFreqNota.Validating, txtTrackPosition.Validating, txtMaxTrackTime.Validating, txtReactMove.Validating, txtRetryAlarm.Validating, txtUscita.Validating, txtIngresso.Validating
		Try
			Dim txt As TextBox
			txt = CType(sender, TextBox)
			Dim varTag As Integer = CType(txt.Tag, Integer)
			If varTag = 0 Or varTag = 0 Then Exit Sub
			Dim namebody As String = SetTabName(ChkObjLimit(varTag).mtab)
			Dim min As Integer = CType(ChkObjLimit(varTag).min, Integer)
			Dim max As Integer = CType(ChkObjLimit(varTag).max, Integer)
			If Not txt.Text = "" Then
				If CType(txt.Text, Integer) < min Or CType(txt.Text, Integer) > max Then
					MsgBox("Valore fuori limite" & ControlChars.CrLf & namebody, MsgBoxStyle.Exclamation, "Attenzione")
					CancelTab = True
					e.Cancel = True
					WrText(lbl_Warning, "Correggere i valori errati!")
					txt.ForeColor = defaultTextErrorColor
					btnValidaValore.Visible = True
				Else
					txt.ForeColor = defaultTextColor
					WrText(lbl_Warning, "")
					CancelTab = False
				End If
			End If
		Catch ex As Exception
			MsgBox("Ci sono problemi nei valori impostati." & ControlChars.CrLf & ex.Message, MsgBoxStyle.Critical, "Attenzione")
		End Try
	End Sub

	''' <summary>
	''' Product-id keystrokes are filtered with Mix.chkHex, where the other boxes use the decimal
	''' filter.
	''' </summary>
	Private Sub txtIdProduct_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdProduct.KeyPress
		e.Handled = Mix.chkHex(e.KeyChar)
	End Sub

	''' <summary>
	''' Every tab change is refused while CancelTab is True. A passing validation clears it, and so
	''' does btnCancel_Click.
	''' </summary>
	Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting

		e.Cancel = CancelTab

	End Sub
#End Region

	''' <summary>
	''' Builds an unsigned integer from a string by keeping its first three characters, dropping the
	''' fourth, and padding the rest with zeros to six digits. Example: "045.12" gives Substring(4)
	''' = "12", so four zeros are added: "045" &amp; "12" &amp; "0000" = "045120000", which becomes
	''' 45120000. "045." becomes 45000000. A tail longer than six characters gets no padding.
	''' Strings under four characters, non-digits and values too big for UInteger throw and return
	''' False, and val is then left unchanged because it is assigned only after CUInt succeeds.
	''' </summary>
	Private Function CreateInteger(ByVal s As String, ByRef val As UInteger) As Boolean
		Dim mystr As String = ""
		Dim lens As String = ""
		Try
			Select Case s.Substring(4).Length
				Case 0
					lens = "000000"
				Case 1
					lens = "00000"
				Case 2
					lens = "0000"
				Case 3
					lens = "000"
				Case 4
					lens = "00"
				Case 5
					lens = "0"
			End Select
			mystr = s.Substring(0, 3)
			mystr &= s.Substring(4) & lens
			val = CUInt(mystr)
			CreateInteger = True
		Catch ex As Exception
			CreateInteger = False
		End Try

	End Function


	''' <summary>
	''' Lines raised by the monitor window's SendToBase event are passed straight to the serial
	''' port, with no filtering.
	''' </summary>
	Private Sub DataFromMonitor(ByRef msg As String) Handles evMonitor.SendToBase

		SerialPortLocal.WriteLine(msg)

	End Sub
#Region "FORM LOG AND SERVICE ROUTINE"


	''' <summary>
	''' Marks Space as handled whenever the form's KeyDown event fires.
	''' </summary>
	Private Sub me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

		If e.KeyCode = Keys.Space Then
			e.Handled = True
		End If
	End Sub

	''' <summary>
	''' Returns True when there was no open database window or it closed without error, and False
	''' only if Close threw. ProvaWriteDB opens its own connection only after a True result.
	''' </summary>
	Private Function CloseFormDb() As Boolean
		Try

			' A window never opened has nothing to close.
			If Not IsNothing(evDB) AndAlso Not evDB.IsDisposed Then
				evDB.Close()
			End If
			CloseFormDb = True
		Catch ex As Exception
			CloseFormDb = False
		End Try
	End Function

	''' <summary>
	''' Three cases. A live window is shown, restored and brought to the front, but nametab is not
	''' applied to it, so it keeps the table it already had. A disposed window is recreated on
	''' nametab and placed to the right of this form with a 2-pixel gap. A window never created is
	''' made at its default position.
	''' </summary>
	Private Sub FormDBActivate(ByVal nametab As String)
		If Not IsNothing(evDB) Then
			If Not evDB.IsDisposed Then
				evDB.Show()
				evDB.WindowState = FormWindowState.Normal
				evDB.BringToFront()
			Else
				evDB = New formHandleDB("PKTGprs.mdb", nametab)
				evDB.WindowState = FormWindowState.Normal
				evDB.Left = Me.Left + Me.Width + 2
				evDB.Top = Me.Top
				evDB.Show()
			End If
		Else
			evDB = New formHandleDB("PKTGprs.mdb", nametab)
			evDB.Show()
		End If

	End Sub

	''' <summary>
	''' Has no Handles clause in this part; it opens the database window on the area table.
	''' </summary>
	Private Sub btnAree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		FormDBActivate("TabArea")

	End Sub


	''' <summary>
	''' Syncs the navigator with the focused row of whichever list the radio button selects.
	''' ixSelect is 1-based, so ixSelect - 1 points back at the focused row. In log mode the first
	''' column goes to tstTxt. In event mode column 2 is shown, and the row's columns 3 and 4 are
	''' raised as text latitude and longitude through SndPoint.
	''' </summary>
	Private Sub lswLog_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lswLog.SelectedIndexChanged, lswMyEv.SelectedIndexChanged
		Dim lat As String
		Dim lon As String

		If rbLog.Checked Then
			ixSelect = lswLog.FocusedItem.Index + 1
			bnpItem.Text = ixSelect.ToString
			tstTxt.Text = lswLog.FocusedItem.SubItems(0).Text

		Else
			ixSelect = lswMyEv.FocusedItem.Index + 1
			bnpItem.Text = ixSelect.ToString
			tstTxt.Text = lswMyEv.FocusedItem.SubItems(2).Text


			lat = lswMyEv.Items(ixSelect - 1).SubItems(3).Text
			lon = lswMyEv.Items(ixSelect - 1).SubItems(4).Text

			RaiseEvent SndPoint(lat, lon)

		End If

	End Sub


	''' <summary>
	''' Handles Click despite its name. It scrolls the active list to its last row, and an empty
	''' list is skipped.
	''' </summary>
	Private Sub BindingNavigatorMoveLastItem_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
		If rbLog.Checked Then

			If lswLog.Items.Count > 0 Then lswLog.EnsureVisible(lswLog.Items.Count - 1)
		Else
			If lswMyEv.Items.Count > 0 Then lswMyEv.EnsureVisible(lswMyEv.Items.Count - 1)
		End If
	End Sub


	Private Sub BindingNavigatorMoveFirstItem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
		If rbLog.Checked Then

			If lswLog.Items.Count > 0 Then lswLog.EnsureVisible(0)
		Else
			If lswMyEv.Items.Count > 0 Then lswMyEv.EnsureVisible(0)
		End If
	End Sub

	''' <summary>
	''' Scrolls to the 1-based row number typed in bnpItem, clamped to the list size. With 10 rows,
	''' typing "25" gives Min(10, 25) - 1 = index 9. Val reads only the leading digits, so zero,
	''' negative or non-numeric text does nothing.
	''' </summary>
	Private Sub bnpItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnpItem.Click

		If rbLog.Checked Then
			If lswLog.Items.Count > 0 AndAlso Val(bnpItem.Text) > 0 Then lswLog.EnsureVisible(Min(lswLog.Items.Count, CInt(Val(bnpItem.Text))) - 1)
		Else
			If lswMyEv.Items.Count > 0 AndAlso Val(bnpItem.Text) > 0 Then lswMyEv.EnsureVisible(Min(lswMyEv.Items.Count, CInt(Val(bnpItem.Text))) - 1)


		End If
	End Sub

	''' <summary>
	''' The button and the menu item below both open the database window on the parameter table.
	''' </summary>
	Private Sub btnDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDB.Click
		FormDBActivate("TabPar")

	End Sub

	Private Sub tstmcPar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tstmcPar.Click
		FormDBActivate("TabPar")

	End Sub

	Private Sub tstmcAree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tstmcAree.Click

		FormDBActivate("TabArea")

	End Sub

	''' <summary>
	''' Takes a parameter record string from the database window. Records of 1000 characters or
	''' fewer are rejected with a warning. Otherwise the string becomes bytes in TxBuf using the
	''' system default encoding. When a device is connected, the bytes are decoded into changedPar
	''' and the identity and credential fields are then overwritten from downloadedPar, so the
	''' connected unit keeps its own serial, IMEI, PIN and passwords. With no device connected, they
	''' are decoded into defaultPar. The pages are refreshed only if CopyInMyClass reports success.
	''' </summary>
	Public Sub GetPar_Event(ByRef mystr As String) Handles evDB.evParamAvailable

		If Len(mystr) > 1000 Then
			TxBuf = System.Text.Encoding.Default.GetBytes(mystr)

		Else
			WrWarn("IMPORTAZIONE PARAMETRI NON RIUSCITA." & ControlChars.CrLf & "Il formato del record non è valido!")
			Exit Sub
		End If

		If connected Then
			' DisplayFromDB is True only while CopyInMyClass decodes the record.
			DisplayFromDB = True
			Dim ris As Boolean = CopyInMyClass(TxBuf, changedPar, 18)
			DisplayFromDB = False
			changedPar.NUMSERIE = downloadedPar.NUMSERIE
			changedPar.IDENT = downloadedPar.IDENT
			changedPar.MODEL = downloadedPar.MODEL
			changedPar.DATAPROD = downloadedPar.DATAPROD
			changedPar.PIN = downloadedPar.PIN
			changedPar.IMEI = downloadedPar.IMEI
			changedPar.IMEIMD5 = downloadedPar.IMEIMD5
			changedPar.PASSWORD = downloadedPar.PASSWORD
			changedPar.PSWDUNIACHIARO = downloadedPar.PSWDUNIACHIARO
			changedPar.PSWDUNIAMD5 = downloadedPar.PSWDUNIAMD5
			changedPar.USERDUNIA = downloadedPar.USERDUNIA
			changedPar.NICKNAME = downloadedPar.NICKNAME
			changedPar.PSWSMS = downloadedPar.PSWSMS
			If ris Then
				InitTabPage(changedPar)
			End If
		Else
			Dim ris As Boolean = CopyInMyClass(TxBuf, defaultPar, 18)
			If ris Then
				InitTabPage(defaultPar)
			End If
		End If

	End Sub


	''' <summary>
	''' Checks the area chosen in the database window against the radio band in cbBanda. Only v5,
	''' the area's band index, is used. Bands 0-1 and 2-4 each form a family and 5 stands alone. A
	''' different family shows a warning and stops. The same family with a different index, such as
	''' pocket 3 and area 4, shows a partition warning. With no valid selection, the area's band is
	''' adopted.
	''' </summary>
	Public Sub GetPar_Event(ByVal v1 As String, ByVal v2 As UInteger, ByVal v3 As String, ByVal v4 As String, ByVal v5 As Integer, ByVal v6 As String, ByVal v7 As String, ByVal v8 As UInteger, ByVal v9 As Boolean, ByVal v10 As Boolean, ByVal v11 As Boolean, ByVal v12 As String) Handles evDB.evAreaAvailable
		Dim rb As Boolean = True
		Dim error_share_partition As Boolean = False


		' StopRecursive stays True for the whole check and is cleared on both exit paths.
		StopRecursive = True
		Select Case cbBanda.SelectedIndex

			Case 0, 1
				If v5 <> 0 And v5 <> 1 Then rb = False
				If cbBanda.SelectedIndex <> v5 Then error_share_partition = True

			Case 2, 3, 4
				If v5 <> 2 And v5 <> 3 And v5 <> 4 Then rb = False
				If cbBanda.SelectedIndex <> v5 Then error_share_partition = True
			Case 5
				If v5 <> 5 Then rb = False
			Case Else
				cbBanda.SelectedIndex = v5
		End Select

		If rb = False Then
			MsgBox("La banda radio del pocket è diversa dalla banda" & ControlChars.CrLf & _
					 "memorizzata negli attributi dell'area appena selezionata." & ControlChars.CrLf & _
					 "Per proseguire occorre cambiare le impostazioni!", MsgBoxStyle.OkOnly, "Attenzione")
			StopRecursive = False
			Exit Sub
		End If
		If error_share_partition = True Then
			MsgBox("Pocket ed area selezionata hanno la stessa banda" & ControlChars.CrLf & _
					 "radio ma utilizzano partizioni diverse." & ControlChars.CrLf & _
					 "Controllare che le impostazioni corrispondano" & ControlChars.CrLf & _
					 "alle esigenze di programmazione!", MsgBoxStyle.OkOnly, "Attenzione")
		End If
		StopRecursive = False
	End Sub
#End Region
#Region "Routine di TEST interno"

	''' <summary>
	''' On each tick, adds a list item labelled with the running serialNum through WriteItem, then
	''' increments the counter.
	''' </summary>
	Private Sub TimerTest_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTest.Tick
		Dim lvi As ListViewItem
		lvi = New ListViewItem(serialNum.ToString)

		WriteItem(lvi)
		serialNum += 1
	End Sub

	''' <summary>
	''' Start and stop are chosen from the button caption. The interval comes from txtInterval
	''' through an implicit conversion, so non-numeric text throws before the timer is enabled.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		If Button1.Text = "Start Test" Then
			Button1.Text = "Stop Test"
			TimerTest.Interval = txtInterval.Text
			TimerTest.Enabled = True
		Else
			Button1.Text = "Start Test"
			TimerTest.Enabled = False
		End If
	End Sub
	''' <summary>
	''' Serializes changedPar into TxBuf with WriteParameters and turns it into a string. Then it
	''' closes the database window and, only if that worked, opens an OLE DB connection to
	''' PKTGprs.mdb and looks up the TabPar record whose Ident equals txtIdProduct. The table name
	''' goes into the form-level nametab.
	''' </summary>
	Private Sub ProvaWriteDB()
		Dim myParDB As ReadWriteData
		Dim ris As Boolean

		myParDB = New ReadWriteData
		myParDB.WriteParameters(changedPar, TxBuf, nDataTx, 1)

		Dim namebase As String
		Dim strPar As String
		Dim nreg As UInteger
		strPar = Mix.DefaultBytesToString(TxBuf)
		If CloseFormDb() Then
			If strPar Is Nothing Then
				Exit Sub
			End If
			Dim myOLEDB As clsOleDB
			myOLEDB = New clsOleDB
			namebase = myOLEDB.CreateConnOledb("PKTGprs.mdb")
			nametab = "TabPar"

			ris = myOLEDB.CheckReadRecord(namebase, CUInt(txtIdProduct.Text), nametab, nreg, "Ident")
			Dim s As String
			s = txtNote.Text
		End If

	End Sub


	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

		ProvaWriteDB()

	End Sub

	''' <summary>
	''' Works only while connected. Each button picks a short command ended by CR LF and sets how
	''' long TimerTOPanel keeps pnlTEST disabled, 1000 ms unless the command changes it. The command
	''' bytes are copied to the monitor window through WriteRequest when that window isn't disposed,
	''' and then written to the serial port. Transparent mode asks for confirmation first, because
	''' reading or programming parameters must not happen while it is on.
	''' </summary>
	Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTranspON.Click, btnCloseServer.Click, btnCallServer.Click, btnSleepOFF.Click, btnSleepON.Click, btnLoopOFF.Click, btnLoopON.Click, btnTranspOFF.Click, btnResetModem.Click, btnChkLed.Click, btnChkBuzzDown.Click, btnChkBuzzUp.Click, btnBuzzer.Click, btnVibra.Click, btnVibraTest.Click, btnTxTest.Click, btnFeedbON.Click, btnFeedbOFF.Click
		If connected = False Then Exit Sub

		Dim valBytes(10) As Byte
		Dim strcmd As String = ""
		Dim strVolume As String = ""
		Dim buf() As Byte
		Dim sendVolume As Boolean = False

		If sender Is btnTranspON Then
			If MsgBox("La modalità TRASPARENTE serve per" & ControlChars.CrLf & _
					  "Test e Debug del modem GPRS." & ControlChars.CrLf & _
					  "Con il Pocket in questa modalità" & ControlChars.CrLf & _
					  "NON VANNO EFFETTUATE OPERAZIONI DI" & ControlChars.CrLf & _
					  "LETTURA O PROGRAMMAZIONE PARAMETRI!" & ControlChars.CrLf & ControlChars.CrLf & _
					  "Confermi la richiesta?", MsgBoxStyle.YesNo, "ATTENZIONE") <> MsgBoxResult.Yes Then Exit Sub
			strcmd = "XT" & vbCrLf
		End If

		TimerTOPanel.Interval = 1000
		pnlTEST.Enabled = False
		Try
			If sender Is btnTranspOFF Then strcmd = "ST" & vbCrLf
			If sender Is btnLoopON Then strcmd = "XL" & vbCrLf
			If sender Is btnLoopOFF Then strcmd = "SL" & vbCrLf
			If sender Is btnSleepON Then strcmd = "XM" & vbCrLf
			If sender Is btnSleepOFF Then strcmd = "SM" & vbCrLf
			If sender Is btnCallServer Then strcmd = "XS" & vbCrLf
			If sender Is btnCloseServer Then strcmd = "XC" & vbCrLf
			If sender Is btnResetModem Then strcmd = "XB" & vbCrLf

			If sender Is btnBuzzer Then
				Dim nota As Integer
				Try
					' The note frequency is rounded down to a multiple of 400 and capped at 4000,
					' and the box is rewritten with the result. Example: "1700" gives 4, the box
					' shows "1600", and the command becomes "N3" after the decrement. Unreadable
					' text falls back to 1, which shows "400" and sends "N0". The volume command
					' from txtVolume is sent after the note.
					nota = CInt(txtFreqNota.Text) \ 400
				Catch ex As Exception
					nota = 1
				End Try
				If nota > 10 Then nota = 10
				txtFreqNota.Text = (nota * 400).ToString
				nota -= 1
				sendVolume = True
				strcmd = "N" & nota.ToString & vbCrLf
				strVolume = "C" & txtVolume.Text & vbCrLf
				TimerTOPanel.Interval = 4000
			End If

			' A preset under 10 is sent exactly as typed and sets the panel timeout: "5" sends
			' "t5" and waits 5000 ms. Anything from 10 up is sent as "t9" and keeps the 9-second
			' timeout.
			If sender Is btnTxTest Then
				Dim seconds As Integer = 9
				If Val(txtPreTimeTest.Text) < 10 Then
					seconds = CInt(Val(txtPreTimeTest.Text))
					strcmd = "t" & txtPreTimeTest.Text & vbCrLf
				Else
					strcmd = "t9" & vbCrLf
				End If
				TimerTOPanel.Interval = 1000 * seconds
			End If

			If sender Is btnFeedbON Then strcmd = "XD" & vbCrLf
			If sender Is btnFeedbOFF Then strcmd = "SD" & vbCrLf

			' Both vibration buttons first send a raw 4-byte frame straight to the port: 118, a
			' duration byte, CR and LF. After that comes a text command. For btnVibra the duration
			' byte is the low byte of txtTimeVibra/100, so 1500 gives 15, and the timeout is
			' 1500*2 + 2000 = 5000 ms. The test button uses a fixed 30, 8000 ms and "V4".
			If sender Is btnVibra Or sender Is btnVibraTest Then
				ReDim buf(3)
				buf(0) = 118
				If sender Is btnVibra Then
					valBytes = BitConverter.GetBytes(CInt(txtTimeVibra.Text) \ 100)
					TimerTOPanel.Interval = Val(txtTimeVibra.Text) * 2 + 2000
				Else
					valBytes(0) = 30
					TimerTOPanel.Interval = 8000
				End If
				buf(1) = valBytes(0)
				buf(2) = 13
				buf(3) = 10
				If Not evMonitor.IsDisposed Then
					RaiseEvent WriteRequest(myGlobal.ActionCOM.Append, buf, False, True, False)
				End If
				SerialPortLocal.WriteToComPort(buf, 4)
				If sender Is btnVibra Then
					strcmd = "V" & txtIntensita.Text & vbCrLf
				Else
					strcmd = "V4" & vbCrLf
				End If
			End If

			If sender Is btnChkLed Then
				strcmd = "L1" & vbCrLf
				TimerTOPanel.Interval = 10000
			End If
			If sender Is btnChkBuzzUp Then
				strcmd = "Xu" & vbCrLf
				TimerTOPanel.Interval = 7000
			End If
			If sender Is btnChkBuzzDown Then
				strcmd = "Xd" & vbCrLf
				TimerTOPanel.Interval = 7000
			End If

			' The buffer is sized to the command text so that the monitor copy matches the bytes
			' written.
			ReDim buf(0 To strcmd.Length - 1)
			Mix.DefaultStringToByte(strcmd, buf)
			If Not evMonitor.IsDisposed Then
				RaiseEvent WriteRequest(myGlobal.ActionCOM.Append, buf, False, True, False)
			End If
			SerialPortLocal.WriteLine(strcmd)
			If sendVolume Then
				SerialPortLocal.WriteLine(strVolume)
			End If
			' The Elapsed handler is attached on every run and removes itself when it fires, so
			' one run keeps only one handler attached.
			TimerTOPanel.Enabled = True
			AddHandler TimerTOPanel.Elapsed, AddressOf TimerTOPanel_Elapsed
			WrText(lblFeedback, "...WAIT...")
		Catch ex As Exception
			pnlTEST.Enabled = True
		End Try

	End Sub

	''' <summary>
	''' Detaches itself first, then re-enables the test panel through setTest and clears the wait
	''' message.
	''' </summary>
	Private Sub TimerTOPanel_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)

		RemoveHandler TimerTOPanel.Elapsed, AddressOf TimerTOPanel_Elapsed

		setTest(pnlTEST, True)
		WrText(lblFeedback, "")

	End Sub

	''' <summary>
	''' Sends the free text typed for the modem, with CR LF added when chkCrLf is checked. Like the
	''' test commands, it is copied to the monitor window before it is written to the port.
	''' </summary>
	Private Sub btnSndToModem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSndToModem.Click
		Dim strcmd As String
		Dim buf() As Byte
		If connected = False Then Exit Sub

		strcmd = txtToModem.Text
		If chkCrLf.Checked Then strcmd &= vbCrLf

		ReDim buf(0 To strcmd.Length - 1)
		Mix.DefaultStringToByte(strcmd, buf)
		If Not evMonitor.IsDisposed Then
			RaiseEvent WriteRequest(myGlobal.ActionCOM.Append, buf, False, True, False)
		End If

		SerialPortLocal.WriteLine(strcmd)

	End Sub

#End Region


	''' <summary>
	''' Shows a file picker for .HEX files that starts in the application folder. An empty string
	''' means the dialog was cancelled.
	''' </summary>
	Public Function OpenFile() As String  'new firmware

		Dim strOp As String = ""
		Dim openFileDlg As New OpenFileDialog
		openFileDlg.Filter = "File Base Applicativo (*.HEX)|*.HEX"

		openFileDlg.FilterIndex = 1

		Dim pathname As String

		pathname = System.AppDomain.CurrentDomain.BaseDirectory
		openFileDlg.InitialDirectory = pathname

		If openFileDlg.ShowDialog() = DialogResult.OK Then
			strOp = openFileDlg.FileName
		End If
		OpenFile = strOp

	End Function

	''' <summary>
	''' Needs CommCheck to pass and a file to be chosen. The get and upload buttons are disabled
	''' while the file loads. The whole file is read as text and decrypted with myKey into myStrFw.
	''' An unreadable or empty result shows a warning and re-enables only the get button. Success
	''' passes myStrFw on to CreaBufFirmware.
	''' </summary>
	Private Sub btnGetApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetApp.Click
		Dim ris As String
		Dim ris2 As String
		Dim position As Integer
		Dim myReader As TextReader
		Dim cryptStr As String
		Dim Ok As Boolean
		If CommCheck() = False Then Exit Sub

		ris2 = OpenFile()
		Ok = False
		If ris2 = "" Then
			MsgBox("Non è stato selezionato nessun file!")
			Exit Sub
		End If
		btnGetApp.Enabled = False
		btnStartUpLoad.Enabled = False
		txtApp.Text = ris2

		ris = txtApp.Text
		' Keeps only the file name. InStr is 1-based, so Substring(position) also drops the
		' backslash: "C:\fw\app.HEX" becomes "fw\app.HEX" and then "app.HEX". The loop stops when
		' InStr returns 0.
		position = InStr(ris, "\")
		If position > 0 Then
			ris = ris.Substring(position)
			Do
				position = InStr(ris, "\")
				If position > 0 Then ris = ris.Substring(position)
			Loop While Not position = vbFalse
		End If
		txtApp.Text = ris

		Ok = False
		cryptStr = ""
		If File.Exists(ris2) Then
			myReader = New StreamReader(ris2)
			myStrFw = ""
			cryptStr = myReader.ReadToEnd
			myReader.Close()
			Ok = True
		End If
		' Ok stays True only if the file was read and decryption gave a non-empty string. A
		' missing file leaves cryptStr empty, and Ok is already False.
		myStrFw = myNewCr.Decrypt(cryptStr, myKey)
		If myStrFw = "" Then Ok = False


		If Ok Then
			lbl_Warning.Text = "FILE APPLICATIVO CARICATO."
		Else
			lbl_Warning.Text = "FILE APPLICATIVO NON VALIDO."
			txtApp.Text = ""
			btnGetApp.Enabled = True
			Exit Sub
		End If
		CreaBufFirmware()
	End Sub


End Class
