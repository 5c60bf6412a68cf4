' A Windows Forms dialog that opens the OLE DB database named at construction, shows either the
' area table or the parameter table in a grid, and lets the user delete, update, insert, check and
' annotate records through a clsOleDB helper. The constructor puts the database name in lblDB and
' the table name in tabSelect. Load, the connect button and the table combo all go through
' ConnectDb, which rebuilds connString and rebinds the grid, so later database calls use the
' connection string from the last connect. Entering a grid row copies its ID into txtIdRecord,
' which the record buttons then parse. The read button raises one of the two events with the
' fetched values and closes the form.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class formHandleDB

  ''' <summary>
  ''' The values follow the combo item order: aree is 0 ("Tabella Aree") and parametri is 1
  ''' ("Tabella Parametri"). The constructor adds no item for codrete (2).
  ''' </summary>
  Enum mydb
    aree
    parametri
    codrete
  End Enum

  Public Event evParamAvailable(ByRef mystr As String)  ' Con Byref passano anche valori per modifica

  ''' <summary>
  ''' The arguments come in the order that GetSingleRecordArea fills them, which is the order of
  ''' grid columns 1 to 12 labelled in SetDataGrid.
  ''' </summary>
  Public Event evAreaAvailable(ByVal v1 As String, ByVal v2 As UInteger, ByVal v3 As String, ByVal v4 As String, _
                                     ByVal v5 As Integer, ByVal v6 As String, ByVal v7 As String, ByVal v8 As UInteger, _
                                     ByVal v9 As Boolean, ByVal v10 As Boolean, ByVal v11 As Boolean, ByVal v12 As String)

  ''' <summary>
  ''' This is set only by ConnectDb, so it stays Nothing until a connection has been attempted.
  ''' </summary>
  Dim connString As String
  Dim clsDB As New clsOleDB
  ''' <summary>
  ''' RowEnter sets this to the last row entered, and btnSaveNote takes its Index to update the grid
  ''' cell.
  ''' </summary>
  Dim SelRow As DataGridViewRow
  ''' <summary>
  ''' Holds "TabArea" or "TabPar". Any other name skips the table-specific branches in SetDataGrid,
  ''' RowEnter, btnSaveNote and btnRdRecord.
  ''' </summary>
  Dim tabSelect As String

  Public Sub New(ByVal namedb As String, ByVal nametab As String)

    InitializeComponent()
    ' A String compared with Nothing is also True when it is empty. An empty name leaves the form
    ' unset, and Load then asks to check the names.
    If namedb = Nothing Or nametab = Nothing Then
      Exit Sub
    Else
      ' lblDB and tabSelect are filled before SelectedIndex is set. Setting the index raises
      ' cbTabel_SelectedIndexChanged, whose ConnectDb call then already finds both names.
      lblDB.Text = namedb
      tabSelect = nametab
      cbTabel.Items.Add("Tabella Aree")
      cbTabel.Items.Add("Tabella Parametri")
      ' A name other than these two selects no combo entry, but it is still kept in tabSelect.
      If nametab = "TabArea" Then
        cbTabel.SelectedIndex = 0
        lblNomeIdent.Text = "Nome Area"
      End If
      If nametab = "TabPar" Then
        cbTabel.SelectedIndex = 1
        lblNomeIdent.Text = "Ident"
      End If
    End If
  End Sub

  Private Sub formHandleDB_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    ' Close, including the one from btnClose, ends here and disposes the form.
    Me.Dispose()
  End Sub

  Private Sub formHandleDB_Load(sender As Object, e As EventArgs) Handles Me.Load
    Dim bFlag As Boolean
    pnlDebug.Visible = False
    bFlag = ConnectDb()
    If Not bFlag Then
      MsgBox("Controllare il nome del database e della tabella da aprire!")
    End If
  End Sub

  ''' <summary>
  ''' The indexes assume the grid columns follow the table's field order, with the ID at 0. TabPar
  ''' uses columns up to 6 and TabArea up to 12. A missing column throws, and ConnectDb's Try
  ''' catches it. The result is always True.
  ''' </summary>
  Private Function SetDataGrid(ByVal tabname As String) As Boolean

    DataGridView1.Columns(0).Visible = False
    If tabname = "TabPar" Then
      DataGridView1.Columns(3).HeaderText = "IMEI"
      DataGridView1.Columns(3).Visible = True
      DataGridView1.Columns(4).HeaderText = "Codice"
      DataGridView1.Columns(5).Visible = False
      DataGridView1.Columns(6).HeaderText = "Note di Installazione"
    ElseIf tabname = "TabArea" Then
      DataGridView1.Columns(1).HeaderText = "Nome Area"
      DataGridView1.Columns(2).HeaderText = "Codice Area"
      DataGridView1.Columns(3).HeaderText = "Password"
      DataGridView1.Columns(4).HeaderText = "Banda"
      DataGridView1.Columns(5).HeaderText = "Indice"
      DataGridView1.Columns(5).Visible = False
      DataGridView1.Columns(6).HeaderText = "Frequenza Tx"
      DataGridView1.Columns(7).HeaderText = "Passo di Canale"
      DataGridView1.Columns(8).HeaderText = "Velocità di Tx"
      DataGridView1.Columns(9).HeaderText = "Impiego Generico"
      DataGridView1.Columns(10).HeaderText = "Impiego per SOS"
      DataGridView1.Columns(11).HeaderText = "Attivazioni Protette"
      DataGridView1.Columns(12).HeaderText = "Note di Installazione"
    End If
    Return True
  End Function


  ''' <summary>
  ''' The result is assigned through the function name. If an exception is caught, it stays at its
  ''' default False, so the caller shows its own message after this one. An unset tabSelect compares
  ''' equal to "" in Visual Basic and takes the False branch.
  ''' </summary>
  Private Function ConnectDb() As Boolean
    Try
      If lblDB.Text <> "" And tabSelect <> "" Then
        ' The grid is unbound before the helper binds it to the newly selected table.
        DataGridView1.DataSource = Nothing
        connString = clsDB.CreateConnOledb(lblDB.Text)
        TextBox1.Text = "CONNECT:  " & connString
        ConnectDb = clsDB.ConnectMyDB(connString, tabSelect, DataGridView1)
        If ConnectDb Then
          ConnectDb = SetDataGrid(tabSelect)
        End If
      Else
        Return False
      End If
    Catch ex As Exception
      MsgBox("ConnectDB ERRATO  " & TextBox1.Text)
    End Try
  End Function

  Private Sub btnConnectDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectDB.Click
    Dim bFlag As Boolean
    bFlag = ConnectDb()
    If Not bFlag Then
      MsgBox("Controllare il nome del database e della tabella da aprire!")
    End If
  End Sub

  Private Sub btnClearRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearRecord.Click
    Dim idparam As UInteger
    Dim answer As MsgBoxResult
    Dim bFlag As Boolean
    Try
      ' "12" gives 12. "abc" fails the cast, and "-3" overflows when stored in the UInteger. Both
      ' are caught here as an invalid ID.
      idparam = CInt(txtIdRecord.Text)
    Catch ex As Exception
      MsgBox("ID non valido!")
      Exit Sub
    End Try
    answer = MsgBox("Il record selezionato sarà completamente" & vbCrLf & "cancellato dal database!" & vbCrLf & vbCrLf & "Confermi?", MsgBoxStyle.YesNo, "Attenzione")
    If answer = MsgBoxResult.No Then Exit Sub
    ' The test also fails when the ID is 0. The ID passed on is parsed again from the text box.
    If lblDB.Text <> "" And tabSelect <> "" And idparam Then
      bFlag = clsDB.DeleteRecord(connString, CInt(txtIdRecord.Text), tabSelect)
      If Not bFlag Then MsgBox("Errore durante la cancellazione!")
    Else
      MsgBox("Riferimenti errati o mancanti!")
    End If
  End Sub

  Private Sub DataGridView1_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
    Dim irow As Integer
    Dim idParam As UInteger

    irow = e.RowIndex
    SelRow = DataGridView1.Rows.Item(irow)
    ' The hidden column 0 holds the record ID that the buttons later read from txtIdRecord.
    idParam = DataGridView1.Rows(irow).Cells(0).Value
    txtIdRecord.Text = idParam.ToString
    ' A DBNull cell is shown as an empty box, so no box keeps the previous row's text.
    Try
      If tabSelect = "TabArea" Then
        txtIdSelect.Text = Convert.ToString(DataGridView1.Rows(irow).Cells(1).Value)
        txtCodSelect.Text = Convert.ToString(DataGridView1.Rows(irow).Cells(2).Value)
        ' Cell 12 for areas and cell 6 for parameters are the note columns labelled in
        ' SetDataGrid.
        txtNote.Text = Convert.ToString(DataGridView1.Rows(irow).Cells(12).Value)
      ElseIf tabSelect = "TabPar" Then
        txtIdSelect.Text = Convert.ToString(DataGridView1.Rows(irow).Cells(1).Value)
        txtCodSelect.Text = Convert.ToString(DataGridView1.Rows(irow).Cells(2).Value)
        txtNote.Text = Convert.ToString(DataGridView1.Rows(irow).Cells(6).Value)
      End If
    Catch ex As Exception

    End Try

  End Sub

  Private Sub btnSaveDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDB.Click
    Dim bFlag As Boolean
    Dim idparam As UInteger

    Try
      idparam = CInt(txtIdRecord.Text)
    Catch ex As Exception
      MsgBox("ID non valido!")
      Exit Sub
    End Try

    If lblDB.Text <> "" And tabSelect <> "" And idparam Then
      ' txtV2 and txtV4 must hold non-negative whole numbers, because CULng on them runs outside
      ' any Try.
      bFlag = clsDB.UpdateRecordPar(connString, CULng(txtIdRecord.Text), tabSelect, txtV1.Text, CULng(txtV2.Text), txtV3.Text, CULng(txtV4.Text), txtV5.Text, txtV6.Text)
      If Not bFlag Then MsgBox("Errore durante l'aggiornamento!")
    Else
      MsgBox("Riferimenti errati o mancanti!")
    End If
  End Sub

  Private Sub btnAddRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRecord.Click
    Dim bFlag As Boolean
    If lblDB.Text <> "" And tabSelect <> "" Then
      ' Same value boxes as the update, but converted with CUInt, so txtV2 and txtV4 must also fit
      ' a UInteger.
      bFlag = clsDB.InsertNewRecord(connString, tabSelect, txtV1.Text, CUInt(txtV2.Text), txtV3.Text, CUInt(txtV4.Text), txtV5.Text, txtV6.Text)
      If Not bFlag Then MsgBox("Errore durante l'inserimento!")
    Else
      MsgBox("Riferimenti errati o mancanti!")
    End If
  End Sub

  Private recursive As Boolean = False

  Private Sub cbTabel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTabel.SelectedIndexChanged
    Dim bFlag As Boolean
    Dim idt As mydb
    If recursive = True Then Exit Sub
    ' An index of -1, or codrete, matches no branch that sets a table. tabSelect then keeps its
    ' value, and ConnectDb reloads the current table.
    idt = cbTabel.SelectedIndex
    Select Case idt
      Case mydb.aree
        tabSelect = "TabArea"
        lblNomeIdent.Text = "Nome Area"
      Case mydb.parametri
        tabSelect = "TabPar"
        lblNomeIdent.Text = "Ident"
      Case mydb.codrete
    End Select
    bFlag = ConnectDb()
    If Not bFlag Then
      MsgBox("Controllare il nome del database e della tabella da aprire!")
    End If
  End Sub

  ''' <summary>
  ''' The grid cell and the database column are updated together. NoteArea and NoteDiInstallazione
  ''' are the fields behind cells 12 and 6.
  ''' </summary>
  Private Sub btnSaveNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNote.Click
    Dim ix As Integer
    ix = SelRow.Index
    If tabSelect = "TabArea" Then
      DataGridView1.Rows(ix).Cells(12).Value = txtNote.Text
      clsDB.UpdateColumn(connString, CULng(txtIdRecord.Text), tabSelect, "NoteArea", txtNote.Text)
    ElseIf tabSelect = "TabPar" Then
      DataGridView1.Rows(ix).Cells(6).Value = txtNote.Text
      clsDB.UpdateColumn(connString, CULng(txtIdRecord.Text), tabSelect, "NoteDiInstallazione", txtNote.Text)
    End If
  End Sub

  Private Sub btnRdRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRdRecord.Click
    If tabSelect = "TabArea" Then
      Dim nomeArea As String = ""
      Dim cArea As UInteger = 0
      Dim pass As String = ""
      Dim banda As String = ""
      Dim indice As Integer = 0
      Dim freq As String = ""
      Dim passo As String = ""
      Dim velTx As UInteger = 0
      Dim impiegt As Boolean = False
      Dim impsos As Boolean = False
      Dim attpro As Boolean = False
      Dim ndip As String = ""
      ' The area is fetched by the numeric ID in txtIdRecord, and the ByRef locals receive its
      ' fields.
      Dim bFlag As Boolean = clsDB.GetSingleRecordArea(connString, CULng(txtIdRecord.Text), tabSelect, nomeArea, cArea, pass, banda, indice, freq, passo, velTx, _
                                              impiegt, impsos, attpro, ndip)
      ' This event is raised only when the record was read.
      If bFlag Then
        RaiseEvent evAreaAvailable(nomeArea, cArea, pass, banda, indice, freq, passo, velTx, impiegt, impsos, attpro, ndip)
      End If
      ' The form closes whether or not the read succeeded.
      Me.Close()
    ElseIf tabSelect = "TabPar" Then
      Dim mystring As String = ""
      ' Parameters are looked up by the Ident text from cell 1, not by the numeric ID.
      Dim bFlag As Boolean = clsDB.GetSingleRecordPar(connString, txtIdSelect.Text, tabSelect, mystring)
      If bFlag Then
        RaiseEvent evParamAvailable(mystring)
      End If
      Me.Close()
    End If
  End Sub

  Private Sub btnCheckRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckRecord.Click
    Dim ln As UInteger = 0
    Dim bFlag As Boolean
    ' The record is checked by the ID in txtIdRecord, with "Ident" passed as the field name.
    bFlag = clsDB.CheckReadRecord(connString, CULng(txtIdRecord.Text), tabSelect, ln, "Ident")
    If Not bFlag Then
      MsgBox("Il record non esiste!")
    End If
  End Sub

  Private Sub btnGetRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRecord.Click

  End Sub


    Private MyPath As String

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
    ' The helper returns how many records match the ID, and 0 means none.
    Dim nrecord As UInteger = clsDB.CheckMultiRecord(connString, CULng(txtIdRecord.Text), tabSelect)
        If nrecord = 0 Then
            MsgBox("Il record non esiste!")
            Exit Sub
        End If
        MsgBox("Ci sono " & nrecord.ToString & " record!")
    End Sub

  Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
      Me.Close()
  End Sub
End Class
