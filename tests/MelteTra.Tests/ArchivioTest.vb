Imports System.IO

Public Class ArchivioTest

    ''' <summary>
    ''' The archive file sits in the test's base directory, under the same name the tests pass to
    ''' clsOleDB and formHandleDB; each test deletes it first, so every test starts with no archive.
    ''' </summary>
    Private Shared ReadOnly Archivio As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PKTGprs.mdb")

    ''' <summary>
    ''' With no menu item this clicks the main form's btnDB, otherwise the given item, and then
    ''' returns the formHandleDB that Programma.Attendi finds open through Programma.Aperta.
    ''' </summary>
    Private Shared Function ApriArchivio(ByVal p As Programma, ByVal voce As ToolStripItem) As MelteTra.formHandleDB
        If voce Is Nothing Then p.Ui(Sub() p.Form.btnDB.PerformClick()) Else p.Ui(Sub() voce.PerformClick())
        Return Programma.Attendi(Function() Programma.Aperta(Of MelteTra.formHandleDB)())
    End Function

    ''' <summary>
    ''' Reads one column as text from every grid row except the placeholder row for new entries, so
    ''' an empty grid gives an empty array.
    ''' </summary>
    Private Shared Function Celle(ByVal p As Programma, ByVal db As MelteTra.formHandleDB, ByVal colonna As Integer) As String()
        Return p.Ui(Function() db.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(colonna).Value.ToString()).ToArray())
    End Function

    ''' <summary>
    ''' Makes column 1 of the given row the current cell; the tests call this before each button
    ''' that works on a chosen record.
    ''' </summary>
    Private Shared Sub Seleziona(ByVal p As Programma, ByVal db As MelteTra.formHandleDB, ByVal riga As Integer)
        p.Ui(Sub() db.DataGridView1.CurrentCell = db.DataGridView1.Rows(riga).Cells(1))
    End Sub

    <Fact>
    Public Sub UnaScritturaSalvataSiVedeNellArchivioESiImportaAllAvvio()
        File.Delete(Archivio)
        ' Uses both a device and a program: the parameters are read before the write, and
        ' FineScrittura is given Yes to finish it.
        Using d As New Dispositivo, p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            p.Ui(Sub()
                     p.Form.txtAngle.Text = "45"
                     p.Form.txtNote.Text = "Cantiere nord"
                     p.Form.txtSerialProduct.Text = "1234"
                     p.Form.txtIdProduct.Text = "1A2B"
                     p.Form.txtRadius.Text = "1500"
                     p.Form.btnWrite.PerformClick()
                 End Sub)
            p.FineScrittura(DialogResult.Yes)
            Dim db As MelteTra.formHandleDB = ApriArchivio(p, Nothing)
            ' The test waits until the grid holds exactly one row, the record of this write,
            ' before it compares that row's cells.
            Programma.Attendi(Function() Celle(p, db, 1).Length = 1)
            Assert.Equal({"1A2B", "1234", "Cantiere nord"}, {Celle(p, db, 1)(0), Celle(p, db, 2)(0), Celle(p, db, 6)(0)})
            Assert.Equal({"IMEI", "Codice", "Note di Installazione"}, p.Ui(Function() {db.DataGridView1.Columns(3).HeaderText, db.DataGridView1.Columns(4).HeaderText, db.DataGridView1.Columns(6).HeaderText}))
        End Using
        ' Uses a second program with no device, so the record written above must come back into
        ' the main form's fields from the archive alone.
        Using p As New Programma
            Dim db As MelteTra.formHandleDB = ApriArchivio(p, Nothing)
            Seleziona(p, db, 0)
            p.Ui(Sub() db.btnRdRecord.PerformClick())
            Assert.Equal("45", p.Ui(Function() p.Form.txtAngle.Text))
            Assert.Equal("Cantiere nord", p.Ui(Function() p.Form.txtNote.Text))
            ' 1500 as a Single holds the byte 80h: the image keeps its bytes above 7Fh.
            Assert.Equal("1500", p.Ui(Function() p.Form.txtRadius.Text))
        End Using
    End Sub

    <Fact>
    Public Sub NoteRecordECancellazioneSiVedonoRiconnettendo()
        File.Delete(Archivio)
        Using p As New Programma
            Dim db As MelteTra.formHandleDB = ApriArchivio(p, p.Form.tstmcPar)
            ' The debug panel: a record added, then saved with other values.
            p.Ui(Sub()
                     db.pnlDebug.Visible = True
                     ' txtV1 and txtV6 end up in grid columns 1 and 6, as the asserts below show;
                     ' btnConnectDB is clicked after each change, before the grid is checked.
                     db.txtV1.Text = "00FF" : db.txtV2.Text = "7" : db.txtV3.Text = "490154203237518"
                     db.txtV4.Text = "9" : db.txtV5.Text = "" : db.txtV6.Text = "prima"
                     db.btnAddRecord.PerformClick()
                     db.btnConnectDB.PerformClick()
                 End Sub)
            Assert.Equal({"00FF"}, Celle(p, db, 1))
            Seleziona(p, db, 0)
            p.Ui(Sub()
                     db.txtV6.Text = "seconda"
                     db.btnSaveDB.PerformClick()
                     db.btnConnectDB.PerformClick()
                 End Sub)
            Assert.Equal({"seconda"}, Celle(p, db, 6))

            Seleziona(p, db, 0)
            p.Ui(Sub()
                     ' btnSaveNote writes txtNote into the selected record's column 6 and replaces
                     ' the value saved just before.
                     db.txtNote.Text = "nota salvata"
                     db.btnSaveNote.PerformClick()
                     db.btnConnectDB.PerformClick()
                 End Sub)
            Assert.Equal({"nota salvata"}, Celle(p, db, 6))

            Seleziona(p, db, 0)
            ' Clicks that show a message box go through UiAsync; Programma.Messaggio then expects
            ' that box by its text and answers it with the given result.
            p.UiAsync(Sub() db.Button1.PerformClick())
            Programma.Messaggio("Ci sono 1 record!", DialogResult.OK)
            p.UiAsync(Sub() db.btnClearRecord.PerformClick())
            ' Confirming with Yes removes the only record, so the grid ends up empty and
            ' btnCheckRecord then reports that the record does not exist.
            Programma.Messaggio("Confermi?", DialogResult.Yes)
            p.Ui(Sub() db.btnConnectDB.PerformClick())
            Assert.Empty(Celle(p, db, 1))

            p.UiAsync(Sub() db.btnCheckRecord.PerformClick())
            Programma.Messaggio("Il record non esiste!", DialogResult.OK)

            ' A window made with no table name opens and asks for the names to be checked.
            p.UiAsync(Sub() Call New MelteTra.formHandleDB("PKTGprs.mdb", "").Show())
            Programma.Messaggio("Controllare il nome del database", DialogResult.OK)
            ' The new window is the one that is not db.
            Assert.NotNull(Programma.Aperta(Of MelteTra.formHandleDB)(Function(f) f IsNot db))
        End Using
    End Sub

    <Fact>
    Public Sub UnAreaImportataPassaAllaFinestraPrincipale()
        File.Delete(Archivio)
        ' The connection string that clsOleDB builds for the archive is used with
        ' Mono.Data.Sqlite, so the test writes the area row straight into the same file.
        Dim conn As String = New MelteTra.clsOleDB().CreateConnOledb("PKTGprs.mdb")
        Using p As New Programma
            Dim db As MelteTra.formHandleDB = ApriArchivio(p, p.Form.tstmcAree)
            Using c As New Mono.Data.Sqlite.SqliteConnection(conn)
                c.Open()
                ' The row is inserted only after the window is open, and btnConnectDB then shows
                ' it; its Indice of 2 is the index the assertion expects in cbBanda.
                Using cmd As New Mono.Data.Sqlite.SqliteCommand("INSERT INTO TabArea (NomeArea, CodiceArea, Password, Banda, Indice, FrequenzaTx, PassoCanale, VelocitaTx, " &
                                                                 "ImpiegoGenerico, ImpiegoSOS, AttivazioniProtette, NoteArea) VALUES ('Nord', 12, 'x', 'UHF', 2, '460500000', '12,5', 2400, 1, 0, 0, 'n')", c)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            p.Ui(Sub() db.btnConnectDB.PerformClick())
            Assert.Equal({"Nome Area", "Codice Area", "Note di Installazione"}, p.Ui(Function() {db.DataGridView1.Columns(1).HeaderText, db.DataGridView1.Columns(2).HeaderText, db.DataGridView1.Columns(12).HeaderText}))
            Seleziona(p, db, 0)
            p.Ui(Sub() db.btnRdRecord.PerformClick())
            ' With no band chosen the main window takes the area's.
            Assert.Equal(2, p.Ui(Function() p.Form.cbBanda.SelectedIndex))
        End Using
    End Sub

End Class
