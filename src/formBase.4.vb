' Prepares the form's two list views and fills its selection combo boxes. InitListView builds a
' four-column log view and a sixteen-column event view, sizing the columns from the widths of
' existing labels. It then gives the event view the log view's size and position. InitComboSparse
' fills the band list, then the model list, whose contents depend on TypeDevice, and records a
' value for each model in modelArray. It then fills the nine input-state and nine on-state combos,
' and the server list, selecting its first entry while StopRecursive is raised.
Partial Public Class formBase
    Inherits System.Windows.Forms.Form

#Region " SUBSIDIARY FUNCTIONS "

    Private Sub DataFromGsm(ByVal action As String, ByVal formText As String, _
                            ByVal textColor As Color)

    End Sub 'DataFromGsm

    Private Sub InitListView()

        With lswLog
            ' Columns appear with headers only in Details view, so the view is set before the
            ' columns are added.
            .View = System.Windows.Forms.View.Details
            .GridLines = True
            .Columns.Add("Code")
            ' Column widths copy the widths of form labels, so resizing those labels in the
            ' designer also changes these columns.
            .Columns(0).Width = lblCode.Width
            .Columns.Add("Ident")
            .Columns(1).Width = lblCode.Width
            .Columns.Add("Data")
            .Columns(2).Width = lblTime.Width
            .Columns.Add("Log")
            ' The Log column takes whatever width is left. For example, with a 600-pixel list,
            ' 60-pixel code columns and a 120-pixel date column, it gets 600-60-60-120 = 360. If
            ' the labels are wider than the list, the result goes negative.
            .Columns(3).Width = lswLog.Width - .Columns(0).Width - .Columns(1).Width - .Columns(2).Width
        End With
        With lswMyEv
            ' n is the index of the column just added, so each width lands on the column created
            ' on the line before. Columns must keep this add-then-increment order.
            Dim n As Integer = 0
            .View = System.Windows.Forms.View.Details
            .GridLines = True
            .Columns.Add("N.")
            .Columns(n).Width = lblNumber.Width
            n += 1
            .Columns.Add("Data")
            .Columns(n).Width = lblTime.Width
            n += 1
            .Columns.Add("Info")
            .Columns(n).Width = lblInfo.Width
            n += 1
            .Columns.Add("Lat")
            .Columns(n).Width = lblLNG.Width
            n += 1
            .Columns.Add("Lng")
            .Columns(n).Width = lblLNG.Width
            n += 1
            .Columns.Add("Acc")
            .Columns(n).Width = lblCode.Width
            n += 1
            .Columns.Add("Gps")
            .Columns(n).Width = lblYesNo.Width
            n += 1
            .Columns.Add("Id")
            .Columns(n).Width = lblCode.Width
            n += 1
            .Columns.Add("Lac")
            .Columns(n).Width = lblCode.Width
            n += 1
            .Columns.Add("mnc")
            .Columns(n).Width = lblNumber.Width
            n += 1
            .Columns.Add("mcc")
            .Columns(n).Width = lblNumber.Width
            n += 1
            .Columns.Add("Reg")
            .Columns(n).Width = lblYesNo.Width
            n += 1
            .Columns.Add("Campo")
            .Columns(n).Width = lblCode.Width
            n += 1
            .Columns.Add("Tx")
            .Columns(n).Width = lblYesNo.Width
            n += 1
            .Columns.Add("Vbat")
            .Columns(n).Width = lblCode.Width
            n += 1
            .Columns.Add("UTC")
            .Columns(n).Width = lblTime.Width
            ' The event view copies the log view's size and location, so the two views occupy the
            ' same area of the form.
            .Size = lswLog.Size
            .Location = lswLog.Location
        End With

    End Sub

    Private Sub InitComboSparse()

        With cbBanda.Items
            .Add("VHF 150 .. 174 MHz")
            .Add("VHF 169,4 .. 169,475 MHz")
            .Add("UHF 430 .. 470 MHz")
            .Add("UHF 433,0625 .. 434,77875 MHz")
            .Add("UHF 436 .. 436,1 MHz")
            .Add("UHF 869,4 .. 869,650 MHz")
        End With

        '
        ' Model list configuration
        '
        With cbModel.Items
            ' Radio devices get twelve models and any other device type gets three. The radio
            ' branch writes modelArray positions 0 to 11, which match each item's combo index. The
            ' other branch writes positions 12 to 14, although those items sit at combo indexes 0
            ' to 2.
            If TypeDevice = myGlobal.TypeDevice.Radio Then
                .Add("PKTAe-MVHF  Pocket Radio Mono VHF")
                ' Each radio model's value is the index of its band in cbBanda: VHF models get 0
                ' (150..174 MHz), UHF models get 2 (430..470 MHz), and 869 models get 5
                ' (869,4..869,650 MHz).
                modelArray(0) = 0
                .Add("PKTAe-MUHF  Pocket Radio Mono UHF")
                modelArray(1) = 2
                .Add("PKTAe-M869  Pocket Radio Mono Free 869 MHz")
                modelArray(2) = 5

                .Add("FIXAe-MVHF  Micro Mono VHF")
                modelArray(3) = 0
                .Add("FIXAe-MUHF  Micro Mono UHF")
                modelArray(4) = 2
                .Add("FIXAe-M869  Micro Mono Free 869 MHz")
                modelArray(5) = 5

                .Add("PKTAe-BVHF  Pocket Radio Bidi VHF")
                modelArray(6) = 0
                .Add("PKTAe-BUHF  Pocket Radio Bidi UHF")
                modelArray(7) = 2
                .Add("PKTAe-B869  Pocket Radio Bidi Free 869 MHz")
                modelArray(8) = 5

                .Add("FIXAe-BVHF  Micro Bidi VHF")
                modelArray(9) = 0
                .Add("FIXAe-BUHF  Micro Bidi UHF")
                modelArray(10) = 2
                .Add("FIXAe-B869  Micro Bidi Free 869 MHz")
                modelArray(11) = 5

            Else
                ' The three non-radio models all get the value 255 rather than a band index.
                .Add("PKTAe-GPRS  Pocket Gprs")
                modelArray(12) = 255

                .Add("PKTAe-GEOT  Pocket Gprs & Gps Track")
                modelArray(13) = 255

                .Add("NFCAe-RFID  RFID Scanner Gprs & Gps Track")
                modelArray(14) = 255
            End If
        End With

        '
        ' State list configuration
        '
        Dim x As Integer
        ' Only the first four entries of ListaStati are used. All nine input combos receive them
        ' in the same order, so a given index means the same state in each combo.
        For x = 0 To 3
            cbInp1.Items.Add(ListaStati(x).ToString)
            cbInp2.Items.Add(ListaStati(x).ToString)
            cbInp3.Items.Add(ListaStati(x).ToString)
            cbInp4.Items.Add(ListaStati(x).ToString)
            cbInp5.Items.Add(ListaStati(x).ToString)
            cbInp6.Items.Add(ListaStati(x).ToString)
            cbInp7.Items.Add(ListaStati(x).ToString)
            cbInp8.Items.Add(ListaStati(x).ToString)
            cbInp9.Items.Add(ListaStati(x).ToString)
        Next
        ' Every on-state combo gets CHIUSO at index 0 and APERTO at index 1.
        cbStOn1.Items.Add("CHIUSO") : cbStOn1.Items.Add("APERTO")
        cbStOn2.Items.Add("CHIUSO") : cbStOn2.Items.Add("APERTO")
        cbStOn3.Items.Add("CHIUSO") : cbStOn3.Items.Add("APERTO")
        cbStOn4.Items.Add("CHIUSO") : cbStOn4.Items.Add("APERTO")
        cbStOn5.Items.Add("CHIUSO") : cbStOn5.Items.Add("APERTO")
        cbStOn6.Items.Add("CHIUSO") : cbStOn6.Items.Add("APERTO")
        cbStOn7.Items.Add("CHIUSO") : cbStOn7.Items.Add("APERTO")
        cbStOn8.Items.Add("CHIUSO") : cbStOn8.Items.Add("APERTO")
        cbStOn9.Items.Add("CHIUSO") : cbStOn9.Items.Add("APERTO")

        '
        ' Server list configuration
        '
        StopRecursive = True
        cmbServer.Items.Add("DUNIASAFE")
        cmbServer.Items.Add("PERSEO / ULIXE")
        ' Setting SelectedIndex raises SelectedIndexChanged. StopRecursive stays True until after
        ' this assignment, so any handler that checks the flag can tell the change came from
        ' initialisation.
        cmbServer.SelectedIndex = 0
        StopRecursive = False
    End Sub

#End Region

End Class
