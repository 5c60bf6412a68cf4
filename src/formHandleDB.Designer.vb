<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formHandleDB
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formHandleDB))
        Me.txtIdRecord = New System.Windows.Forms.TextBox()
        Me.btnClearRecord = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnConnectDB = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnSaveDB = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtV1 = New System.Windows.Forms.TextBox()
        Me.txtV2 = New System.Windows.Forms.TextBox()
        Me.txtV3 = New System.Windows.Forms.TextBox()
        Me.txtV6 = New System.Windows.Forms.TextBox()
        Me.txtV5 = New System.Windows.Forms.TextBox()
        Me.txtV4 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnAddRecord = New System.Windows.Forms.Button()
        Me.cbTabel = New System.Windows.Forms.ComboBox()
        Me.lblDB = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCodSelect = New System.Windows.Forms.TextBox()
        Me.txtIdSelect = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblNomeIdent = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnRdRecord = New System.Windows.Forms.Button()
        Me.btnSaveNote = New System.Windows.Forms.Button()
        Me.btnCheckRecord = New System.Windows.Forms.Button()
        Me.btnGetRecord = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.pnlDebug = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlDebug.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtIdRecord
        '
        Me.txtIdRecord.Location = New System.Drawing.Point(81, 222)
        Me.txtIdRecord.Name = "txtIdRecord"
        Me.txtIdRecord.Size = New System.Drawing.Size(100, 20)
        Me.txtIdRecord.TabIndex = 3
        Me.txtIdRecord.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClearRecord
        '
        Me.btnClearRecord.BackColor = System.Drawing.Color.Lavender
        Me.btnClearRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearRecord.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnClearRecord.Location = New System.Drawing.Point(567, 64)
        Me.btnClearRecord.Name = "btnClearRecord"
        Me.btnClearRecord.Size = New System.Drawing.Size(132, 47)
        Me.btnClearRecord.TabIndex = 4
        Me.btnClearRecord.Text = "Cancella Record"
        Me.btnClearRecord.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 227)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Record ID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(47, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Database di riferimento"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(469, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 15)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Tabella aperta"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Visible = False
        '
        'btnConnectDB
        '
        Me.btnConnectDB.BackColor = System.Drawing.Color.Lavender
        Me.btnConnectDB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConnectDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnectDB.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnConnectDB.Location = New System.Drawing.Point(12, 49)
        Me.btnConnectDB.Name = "btnConnectDB"
        Me.btnConnectDB.Size = New System.Drawing.Size(170, 47)
        Me.btnConnectDB.TabIndex = 15
        Me.btnConnectDB.Text = "Connetti / Aggiorna Database"
        Me.btnConnectDB.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 165)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(895, 346)
        Me.DataGridView1.TabIndex = 14
        '
        'btnSaveDB
        '
        Me.btnSaveDB.BackColor = System.Drawing.Color.Lavender
        Me.btnSaveDB.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSaveDB.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSaveDB.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnSaveDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveDB.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSaveDB.Location = New System.Drawing.Point(8, 196)
        Me.btnSaveDB.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSaveDB.Name = "btnSaveDB"
        Me.btnSaveDB.Size = New System.Drawing.Size(90, 21)
        Me.btnSaveDB.TabIndex = 21
        Me.btnSaveDB.Text = "Salva Record"
        Me.btnSaveDB.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Ident"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Codice"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Nome"
        '
        'txtV1
        '
        Me.txtV1.Location = New System.Drawing.Point(81, 30)
        Me.txtV1.Name = "txtV1"
        Me.txtV1.Size = New System.Drawing.Size(100, 20)
        Me.txtV1.TabIndex = 26
        '
        'txtV2
        '
        Me.txtV2.Location = New System.Drawing.Point(81, 52)
        Me.txtV2.Name = "txtV2"
        Me.txtV2.Size = New System.Drawing.Size(100, 20)
        Me.txtV2.TabIndex = 27
        '
        'txtV3
        '
        Me.txtV3.Location = New System.Drawing.Point(81, 74)
        Me.txtV3.Name = "txtV3"
        Me.txtV3.Size = New System.Drawing.Size(100, 20)
        Me.txtV3.TabIndex = 28
        '
        'txtV6
        '
        Me.txtV6.Location = New System.Drawing.Point(81, 144)
        Me.txtV6.Name = "txtV6"
        Me.txtV6.Size = New System.Drawing.Size(100, 20)
        Me.txtV6.TabIndex = 34
        '
        'txtV5
        '
        Me.txtV5.Location = New System.Drawing.Point(81, 122)
        Me.txtV5.Name = "txtV5"
        Me.txtV5.Size = New System.Drawing.Size(100, 20)
        Me.txtV5.TabIndex = 33
        '
        'txtV4
        '
        Me.txtV4.Location = New System.Drawing.Point(81, 100)
        Me.txtV4.Name = "txtV4"
        Me.txtV4.Size = New System.Drawing.Size(100, 20)
        Me.txtV4.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 147)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Note"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Parametri"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Cod.Area"
        '
        'btnAddRecord
        '
        Me.btnAddRecord.BackColor = System.Drawing.Color.Lavender
        Me.btnAddRecord.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnAddRecord.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnAddRecord.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnAddRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddRecord.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnAddRecord.Location = New System.Drawing.Point(23, 256)
        Me.btnAddRecord.Margin = New System.Windows.Forms.Padding(2)
        Me.btnAddRecord.Name = "btnAddRecord"
        Me.btnAddRecord.Size = New System.Drawing.Size(158, 47)
        Me.btnAddRecord.TabIndex = 35
        Me.btnAddRecord.Text = "Aggiungi Record"
        Me.btnAddRecord.UseVisualStyleBackColor = False
        '
        'cbTabel
        '
        Me.cbTabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbTabel.FormattingEnabled = True
        Me.cbTabel.Location = New System.Drawing.Point(570, 5)
        Me.cbTabel.Margin = New System.Windows.Forms.Padding(2)
        Me.cbTabel.Name = "cbTabel"
        Me.cbTabel.Size = New System.Drawing.Size(172, 25)
        Me.cbTabel.TabIndex = 36
        Me.cbTabel.Visible = False
        '
        'lblDB
        '
        Me.lblDB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDB.Location = New System.Drawing.Point(193, 5)
        Me.lblDB.Name = "lblDB"
        Me.lblDB.Size = New System.Drawing.Size(172, 24)
        Me.lblDB.TabIndex = 37
        Me.lblDB.Text = "PKTGprs.mdb"
        Me.lblDB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(202, 9)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(351, 60)
        Me.txtNote.TabIndex = 38
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(166, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Note:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCodSelect
        '
        Me.txtCodSelect.Location = New System.Drawing.Point(14, 91)
        Me.txtCodSelect.Name = "txtCodSelect"
        Me.txtCodSelect.ReadOnly = True
        Me.txtCodSelect.Size = New System.Drawing.Size(172, 20)
        Me.txtCodSelect.TabIndex = 43
        Me.txtCodSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIdSelect
        '
        Me.txtIdSelect.Location = New System.Drawing.Point(14, 49)
        Me.txtIdSelect.Name = "txtIdSelect"
        Me.txtIdSelect.ReadOnly = True
        Me.txtIdSelect.Size = New System.Drawing.Size(172, 20)
        Me.txtIdSelect.TabIndex = 42
        Me.txtIdSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Codice"
        '
        'lblNomeIdent
        '
        Me.lblNomeIdent.AutoSize = True
        Me.lblNomeIdent.Location = New System.Drawing.Point(11, 33)
        Me.lblNomeIdent.Name = "lblNomeIdent"
        Me.lblNomeIdent.Size = New System.Drawing.Size(31, 13)
        Me.lblNomeIdent.TabIndex = 40
        Me.lblNomeIdent.Text = "Ident"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 15)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Campo selezionato"
        '
        'btnRdRecord
        '
        Me.btnRdRecord.BackColor = System.Drawing.Color.Lavender
        Me.btnRdRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRdRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRdRecord.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnRdRecord.Location = New System.Drawing.Point(12, 104)
        Me.btnRdRecord.Name = "btnRdRecord"
        Me.btnRdRecord.Size = New System.Drawing.Size(170, 47)
        Me.btnRdRecord.TabIndex = 45
        Me.btnRdRecord.Text = "Importa Parametri da selezione"
        Me.btnRdRecord.UseVisualStyleBackColor = False
        '
        'btnSaveNote
        '
        Me.btnSaveNote.BackColor = System.Drawing.Color.Lavender
        Me.btnSaveNote.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSaveNote.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSaveNote.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnSaveNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveNote.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSaveNote.Location = New System.Drawing.Point(567, 9)
        Me.btnSaveNote.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSaveNote.Name = "btnSaveNote"
        Me.btnSaveNote.Size = New System.Drawing.Size(132, 47)
        Me.btnSaveNote.TabIndex = 46
        Me.btnSaveNote.Text = "Salva Note"
        Me.btnSaveNote.UseVisualStyleBackColor = False
        '
        'btnCheckRecord
        '
        Me.btnCheckRecord.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCheckRecord.Location = New System.Drawing.Point(104, 169)
        Me.btnCheckRecord.Name = "btnCheckRecord"
        Me.btnCheckRecord.Size = New System.Drawing.Size(93, 23)
        Me.btnCheckRecord.TabIndex = 47
        Me.btnCheckRecord.Text = "Check record"
        Me.btnCheckRecord.UseVisualStyleBackColor = True
        '
        'btnGetRecord
        '
        Me.btnGetRecord.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGetRecord.Location = New System.Drawing.Point(8, 169)
        Me.btnGetRecord.Name = "btnGetRecord"
        Me.btnGetRecord.Size = New System.Drawing.Size(90, 23)
        Me.btnGetRecord.TabIndex = 49
        Me.btnGetRecord.Text = "Get record"
        Me.btnGetRecord.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.txtNote)
        Me.Panel1.Controls.Add(Me.btnSaveNote)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.lblNomeIdent)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtCodSelect)
        Me.Panel1.Controls.Add(Me.btnClearRecord)
        Me.Panel1.Controls.Add(Me.txtIdSelect)
        Me.Panel1.Location = New System.Drawing.Point(193, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(714, 122)
        Me.Panel1.TabIndex = 50
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(202, 91)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(351, 20)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Button1.Location = New System.Drawing.Point(105, 196)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 23)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "Chk MultiRec"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Lavender
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnClose.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(369, 521)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(158, 42)
        Me.btnClose.TabIndex = 808
        Me.btnClose.Text = "Chiudi"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'pnlDebug
        '
        Me.pnlDebug.Controls.Add(Me.Label12)
        Me.pnlDebug.Controls.Add(Me.txtV1)
        Me.pnlDebug.Controls.Add(Me.Label4)
        Me.pnlDebug.Controls.Add(Me.Button1)
        Me.pnlDebug.Controls.Add(Me.Label5)
        Me.pnlDebug.Controls.Add(Me.Label6)
        Me.pnlDebug.Controls.Add(Me.btnGetRecord)
        Me.pnlDebug.Controls.Add(Me.txtV2)
        Me.pnlDebug.Controls.Add(Me.btnAddRecord)
        Me.pnlDebug.Controls.Add(Me.btnCheckRecord)
        Me.pnlDebug.Controls.Add(Me.txtV3)
        Me.pnlDebug.Controls.Add(Me.txtIdRecord)
        Me.pnlDebug.Controls.Add(Me.txtV4)
        Me.pnlDebug.Controls.Add(Me.Label9)
        Me.pnlDebug.Controls.Add(Me.Label1)
        Me.pnlDebug.Controls.Add(Me.Label8)
        Me.pnlDebug.Controls.Add(Me.btnSaveDB)
        Me.pnlDebug.Controls.Add(Me.Label7)
        Me.pnlDebug.Controls.Add(Me.txtV6)
        Me.pnlDebug.Controls.Add(Me.txtV5)
        Me.pnlDebug.Location = New System.Drawing.Point(949, 165)
        Me.pnlDebug.Name = "pnlDebug"
        Me.pnlDebug.Size = New System.Drawing.Size(212, 370)
        Me.pnlDebug.TabIndex = 47
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "DEBUG"
        '
        'formHandleDB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(919, 571)
        Me.Controls.Add(Me.pnlDebug)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblDB)
        Me.Controls.Add(Me.cbTabel)
        Me.Controls.Add(Me.btnRdRecord)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnConnectDB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formHandleDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archivio Parametri"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlDebug.ResumeLayout(False)
        Me.pnlDebug.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtIdRecord As System.Windows.Forms.TextBox
    Friend WithEvents btnClearRecord As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnConnectDB As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnSaveDB As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtV1 As System.Windows.Forms.TextBox
    Friend WithEvents txtV2 As System.Windows.Forms.TextBox
    Friend WithEvents txtV3 As System.Windows.Forms.TextBox
    Friend WithEvents txtV6 As System.Windows.Forms.TextBox
    Friend WithEvents txtV5 As System.Windows.Forms.TextBox
    Friend WithEvents txtV4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnAddRecord As System.Windows.Forms.Button
    Friend WithEvents cbTabel As System.Windows.Forms.ComboBox
    Friend WithEvents lblDB As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCodSelect As System.Windows.Forms.TextBox
    Friend WithEvents txtIdSelect As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblNomeIdent As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnRdRecord As System.Windows.Forms.Button
    Friend WithEvents btnSaveNote As System.Windows.Forms.Button
    Friend WithEvents btnCheckRecord As System.Windows.Forms.Button
    Friend WithEvents btnGetRecord As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pnlDebug As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
