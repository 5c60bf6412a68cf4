Option Explicit On
Imports System.Net
Imports System.Net.Sockets
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class formBase
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.GroupBox11.Size = New System.Drawing.Size(847, 35)
        Me.GroupBox11.TabIndex = 160
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "5"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 155
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(619, 10)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(169, 22)
        Me.TextBox26.TabIndex = 387
        Me.TextBox26.Text = "UOMO A TERRA"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp5
        '
        Me.cbInp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp5.FormattingEnabled = True
        Me.cbInp5.Location = New System.Drawing.Point(25, 10)
        Me.cbInp5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp5.Name = "cbInp5"
        Me.cbInp5.Size = New System.Drawing.Size(201, 21)
        Me.cbInp5.TabIndex = 386
        '
        'cbStOn5
        '
        Me.cbStOn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn5.FormattingEnabled = True
        Me.cbStOn5.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn5.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn5.Name = "cbStOn5"
        Me.cbStOn5.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn5.TabIndex = 385
        '
        'txtId5
        '
        Me.txtId5.Location = New System.Drawing.Point(529, 12)
        Me.txtId5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId5.MaxLength = 3
        Me.txtId5.Name = "txtId5"
        Me.txtId5.Size = New System.Drawing.Size(71, 22)
        Me.txtId5.TabIndex = 136
        Me.txtId5.Tag = "2"
        Me.txtId5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId5, "Code 100 ... 999")
        '
        'txtToff5
        '
        Me.txtToff5.Location = New System.Drawing.Point(437, 12)
        Me.txtToff5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff5.MaxLength = 5
        Me.txtToff5.Name = "txtToff5"
        Me.txtToff5.Size = New System.Drawing.Size(77, 22)
        Me.txtToff5.TabIndex = 135
        Me.txtToff5.Tag = "2"
        Me.txtToff5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon5
        '
        Me.txtTon5.Location = New System.Drawing.Point(344, 12)
        Me.txtTon5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon5.MaxLength = 5
        Me.txtTon5.Name = "txtTon5"
        Me.txtTon5.ReadOnly = True
        Me.txtTon5.Size = New System.Drawing.Size(77, 22)
        Me.txtTon5.TabIndex = 134
        Me.txtTon5.Tag = "2"
        Me.txtTon5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.TextBox5)
        Me.GroupBox5.Controls.Add(Me.cbInp4)
        Me.GroupBox5.Controls.Add(Me.cbStOn4)
        Me.GroupBox5.Controls.Add(Me.txtId4)
        Me.GroupBox5.Controls.Add(Me.txtToff4)
        Me.GroupBox5.Controls.Add(Me.txtTon4)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 171)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(847, 35)
        Me.GroupBox5.TabIndex = 159
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "4"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 155
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(619, 10)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(169, 22)
        Me.TextBox5.TabIndex = 387
        Me.TextBox5.Text = "PULSANTE 4"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp4
        '
        Me.cbInp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp4.FormattingEnabled = True
        Me.cbInp4.Location = New System.Drawing.Point(25, 10)
        Me.cbInp4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp4.Name = "cbInp4"
        Me.cbInp4.Size = New System.Drawing.Size(201, 21)
        Me.cbInp4.TabIndex = 386
        '
        'cbStOn4
        '
        Me.cbStOn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn4.FormattingEnabled = True
        Me.cbStOn4.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn4.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn4.Name = "cbStOn4"
        Me.cbStOn4.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn4.TabIndex = 385
        '
        'txtId4
        '
        Me.txtId4.Location = New System.Drawing.Point(529, 12)
        Me.txtId4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId4.MaxLength = 3
        Me.txtId4.Name = "txtId4"
        Me.txtId4.Size = New System.Drawing.Size(71, 22)
        Me.txtId4.TabIndex = 136
        Me.txtId4.Tag = "2"
        Me.txtId4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId4, "Code 100 ... 999")
        '
        'txtToff4
        '
        Me.txtToff4.Location = New System.Drawing.Point(437, 12)
        Me.txtToff4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff4.MaxLength = 5
        Me.txtToff4.Name = "txtToff4"
        Me.txtToff4.Size = New System.Drawing.Size(77, 22)
        Me.txtToff4.TabIndex = 135
        Me.txtToff4.Tag = "2"
        Me.txtToff4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon4
        '
        Me.txtTon4.Location = New System.Drawing.Point(344, 12)
        Me.txtTon4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon4.MaxLength = 5
        Me.txtTon4.Name = "txtTon4"
        Me.txtTon4.Size = New System.Drawing.Size(77, 22)
        Me.txtTon4.TabIndex = 134
        Me.txtTon4.Tag = "2"
        Me.txtTon4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox4)
        Me.GroupBox7.Controls.Add(Me.TextBox9)
        Me.GroupBox7.Controls.Add(Me.cbInp3)
        Me.GroupBox7.Controls.Add(Me.cbStOn3)
        Me.GroupBox7.Controls.Add(Me.txtId3)
        Me.GroupBox7.Controls.Add(Me.txtToff3)
        Me.GroupBox7.Controls.Add(Me.txtTon3)
        Me.GroupBox7.Location = New System.Drawing.Point(13, 131)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox7.Size = New System.Drawing.Size(847, 35)
        Me.GroupBox7.TabIndex = 158
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "3"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 155
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(619, 10)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(169, 22)
        Me.TextBox9.TabIndex = 387
        Me.TextBox9.Text = "PULSANTE 3"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp3
        '
        Me.cbInp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp3.FormattingEnabled = True
        Me.cbInp3.Location = New System.Drawing.Point(25, 10)
        Me.cbInp3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp3.Name = "cbInp3"
        Me.cbInp3.Size = New System.Drawing.Size(201, 21)
        Me.cbInp3.TabIndex = 386
        '
        'cbStOn3
        '
        Me.cbStOn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn3.FormattingEnabled = True
        Me.cbStOn3.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn3.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn3.Name = "cbStOn3"
        Me.cbStOn3.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn3.TabIndex = 385
        '
        'txtId3
        '
        Me.txtId3.Location = New System.Drawing.Point(529, 12)
        Me.txtId3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId3.MaxLength = 3
        Me.txtId3.Name = "txtId3"
        Me.txtId3.Size = New System.Drawing.Size(71, 22)
        Me.txtId3.TabIndex = 136
        Me.txtId3.Tag = "2"
        Me.txtId3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId3, "Code 100 ... 999")
        '
        'txtToff3
        '
        Me.txtToff3.Location = New System.Drawing.Point(437, 12)
        Me.txtToff3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff3.MaxLength = 5
        Me.txtToff3.Name = "txtToff3"
        Me.txtToff3.Size = New System.Drawing.Size(77, 22)
        Me.txtToff3.TabIndex = 135
        Me.txtToff3.Tag = "2"
        Me.txtToff3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon3
        '
        Me.txtTon3.Location = New System.Drawing.Point(344, 12)
        Me.txtTon3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon3.MaxLength = 5
        Me.txtTon3.Name = "txtTon3"
        Me.txtTon3.Size = New System.Drawing.Size(77, 22)
        Me.txtTon3.TabIndex = 134
        Me.txtTon3.Tag = "2"
        Me.txtTon3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.cbInp2)
        Me.GroupBox4.Controls.Add(Me.cbStOn2)
        Me.GroupBox4.Controls.Add(Me.txtId2)
        Me.GroupBox4.Controls.Add(Me.txtToff2)
        Me.GroupBox4.Controls.Add(Me.txtTon2)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 90)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(847, 35)
        Me.GroupBox4.TabIndex = 157
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "2"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 155
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(619, 10)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(169, 22)
        Me.TextBox1.TabIndex = 387
        Me.TextBox1.Text = "PULSANTE 2"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp2
        '
        Me.cbInp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp2.FormattingEnabled = True
        Me.cbInp2.Location = New System.Drawing.Point(25, 10)
        Me.cbInp2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp2.Name = "cbInp2"
        Me.cbInp2.Size = New System.Drawing.Size(201, 21)
        Me.cbInp2.TabIndex = 386
        '
        'cbStOn2
        '
        Me.cbStOn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn2.FormattingEnabled = True
        Me.cbStOn2.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn2.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn2.Name = "cbStOn2"
        Me.cbStOn2.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn2.TabIndex = 385
        '
        'txtId2
        '
        Me.txtId2.Location = New System.Drawing.Point(529, 12)
        Me.txtId2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId2.MaxLength = 3
        Me.txtId2.Name = "txtId2"
        Me.txtId2.Size = New System.Drawing.Size(71, 22)
        Me.txtId2.TabIndex = 136
        Me.txtId2.Tag = "2"
        Me.txtId2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId2, "Code 100 ... 999")
        '
        'txtToff2
        '
        Me.txtToff2.Location = New System.Drawing.Point(437, 12)
        Me.txtToff2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff2.MaxLength = 5
        Me.txtToff2.Name = "txtToff2"
        Me.txtToff2.Size = New System.Drawing.Size(77, 22)
        Me.txtToff2.TabIndex = 135
        Me.txtToff2.Tag = "2"
        Me.txtToff2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon2
        '
        Me.txtTon2.Location = New System.Drawing.Point(344, 12)
        Me.txtTon2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon2.MaxLength = 5
        Me.txtTon2.Name = "txtTon2"
        Me.txtTon2.Size = New System.Drawing.Size(77, 22)
        Me.txtTon2.TabIndex = 134
        Me.txtTon2.Tag = "2"
        Me.txtTon2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label52.Location = New System.Drawing.Point(811, 30)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 12)
        Me.Label52.TabIndex = 156
        Me.Label52.Text = "Condiz."
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label51.Location = New System.Drawing.Point(627, 30)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 12)
        Me.Label51.TabIndex = 155
        Me.Label51.Text = "Nome"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbInp1
        '
        Me.gbInp1.Controls.Add(Me.chkCond1)
        Me.gbInp1.Controls.Add(Me.txtName1)
        Me.gbInp1.Controls.Add(Me.cbInp1)
        Me.gbInp1.Controls.Add(Me.cbStOn1)
        Me.gbInp1.Controls.Add(Me.txtId1)
        Me.gbInp1.Controls.Add(Me.txtToff1)
        Me.gbInp1.Controls.Add(Me.txtTon1)
        Me.gbInp1.Location = New System.Drawing.Point(13, 49)
        Me.gbInp1.Margin = New System.Windows.Forms.Padding(4)
        Me.gbInp1.Name = "gbInp1"
        Me.gbInp1.Padding = New System.Windows.Forms.Padding(4)
        Me.gbInp1.Size = New System.Drawing.Size(847, 35)
        Me.gbInp1.TabIndex = 139
        Me.gbInp1.TabStop = False
        Me.gbInp1.Text = "1"
        '
        'chkCond1
        '
        Me.chkCond1.AutoSize = True
        Me.chkCond1.Location = New System.Drawing.Point(816, 14)
        Me.chkCond1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkCond1.Name = "chkCond1"
        Me.chkCond1.Size = New System.Drawing.Size(15, 14)
        Me.chkCond1.TabIndex = 155
        Me.chkCond1.UseVisualStyleBackColor = True
        '
        'txtName1
        '
        Me.txtName1.Location = New System.Drawing.Point(619, 12)
        Me.txtName1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(169, 22)
        Me.txtName1.TabIndex = 387
        Me.txtName1.Text = "PULSANTE 1"
        Me.txtName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp1
        '
        Me.cbInp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp1.FormattingEnabled = True
        Me.cbInp1.Location = New System.Drawing.Point(25, 10)
        Me.cbInp1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp1.Name = "cbInp1"
        Me.cbInp1.Size = New System.Drawing.Size(201, 21)
        Me.cbInp1.TabIndex = 386
        '
        'cbStOn1
        '
        Me.cbStOn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn1.FormattingEnabled = True
        Me.cbStOn1.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn1.Name = "cbStOn1"
        Me.cbStOn1.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn1.TabIndex = 385
        '
        'txtId1
        '
        Me.txtId1.Location = New System.Drawing.Point(529, 12)
        Me.txtId1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId1.MaxLength = 3
        Me.txtId1.Name = "txtId1"
        Me.txtId1.Size = New System.Drawing.Size(71, 22)
        Me.txtId1.TabIndex = 136
        Me.txtId1.Tag = "2"
        Me.txtId1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId1, "Code 100 ... 999")
        '
        'txtToff1
        '
        Me.txtToff1.Location = New System.Drawing.Point(437, 12)
        Me.txtToff1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff1.MaxLength = 5
        Me.txtToff1.Name = "txtToff1"
        Me.txtToff1.Size = New System.Drawing.Size(77, 22)
        Me.txtToff1.TabIndex = 135
        Me.txtToff1.Tag = "2"
        Me.txtToff1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon1
        '
        Me.txtTon1.Location = New System.Drawing.Point(344, 12)
        Me.txtTon1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon1.MaxLength = 5
        Me.txtTon1.Name = "txtTon1"
        Me.txtTon1.Size = New System.Drawing.Size(77, 22)
        Me.txtTon1.TabIndex = 134
        Me.txtTon1.Tag = "2"
        Me.txtTon1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.Location = New System.Drawing.Point(10, 5)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(658, 12)
        Me.Label50.TabIndex = 123
        Me.Label50.Text = "Modalità di Trasmissione delle Variazioni di Stato e Tempi di Filtraggio per i ca" & _
            "nali di ingresso (tempi in secondi o millisecondi)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label73.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label73.Location = New System.Drawing.Point(539, 30)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(53, 12)
        Me.Label73.TabIndex = 130
        Me.Label73.Text = "ID CODE"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label71.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label71.Location = New System.Drawing.Point(354, 30)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 12)
        Me.Label71.TabIndex = 128
        Me.Label71.Text = "Tempo ON"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Location = New System.Drawing.Point(445, 30)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(68, 12)
        Me.Label72.TabIndex = 129
        Me.Label72.Text = "Tempo OFF"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.Location = New System.Drawing.Point(248, 30)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 12)
        Me.Label27.TabIndex = 147
        Me.Label27.Text = "Stato ON"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.txtPort2)
        Me.TabPage8.Controls.Add(Me.Label112)
        Me.TabPage8.Controls.Add(Me.btnCalibra)
        Me.TabPage8.Controls.Add(Me.txtServer2)
        Me.TabPage8.Controls.Add(Me.Label91)
        Me.TabPage8.Controls.Add(Me.Panel11)
        Me.TabPage8.Controls.Add(Me.GroupBox17)
        Me.TabPage8.Controls.Add(Me.GroupBox21)
        Me.TabPage8.Controls.Add(Me.txtPreTimeTest)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.Label17)
        Me.TabPage8.Controls.Add(Me.txtLOGOUT)
        Me.TabPage8.Controls.Add(Me.Label201)
        Me.TabPage8.Controls.Add(Me.btnTxTest)
        Me.TabPage8.Controls.Add(Me.txtLOGIN)
        Me.TabPage8.Controls.Add(Me.Label200)
        Me.TabPage8.Controls.Add(Me.txtTRACKOFF)
        Me.TabPage8.Controls.Add(Me.Label207)
        Me.TabPage8.Controls.Add(Me.txtSTARTTIMER)
        Me.TabPage8.Controls.Add(Me.txtDISABLE)
        Me.TabPage8.Controls.Add(Me.Label204)
        Me.TabPage8.Controls.Add(Me.Label208)
        Me.TabPage8.Controls.Add(Me.txtSTOPTIMER)
        Me.TabPage8.Controls.Add(Me.Label203)
        Me.TabPage8.Controls.Add(Me.txtENABLE)
        Me.TabPage8.Controls.Add(Me.Label209)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(954, 431)
        Me.TabPage8.TabIndex = 6
        Me.TabPage8.Text = "Mix Gprs 1"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'txtPort2
        '
        Me.txtPort2.BackColor = System.Drawing.Color.White
        Me.txtPort2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPort2.Location = New System.Drawing.Point(102, 353)
        Me.txtPort2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPort2.MaxLength = 5
        Me.txtPort2.Name = "txtPort2"
        Me.txtPort2.Size = New System.Drawing.Size(84, 21)
        Me.txtPort2.TabIndex = 170
        Me.txtPort2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPort2, "0 .. 65535")
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label112.Location = New System.Drawing.Point(10, 357)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(95, 17)
        Me.Label112.TabIndex = 171
        Me.Label112.Text = "Porta Remota"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCalibra
        '
        Me.btnCalibra.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCalibra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCalibra.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCalibra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCalibra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCalibra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCalibra.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCalibra.Location = New System.Drawing.Point(92, 379)
        Me.btnCalibra.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCalibra.Name = "btnCalibra"
        Me.btnCalibra.Size = New System.Drawing.Size(94, 23)
        Me.btnCalibra.TabIndex = 817
        Me.btnCalibra.Text = "Start Calibrazione"
        Me.btnCalibra.UseVisualStyleBackColor = False
        '
        'txtServer2
        '
        Me.txtServer2.BackColor = System.Drawing.Color.White
        Me.txtServer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServer2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtServer2.Location = New System.Drawing.Point(11, 328)
        Me.txtServer2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtServer2.MaxLength = 40
        Me.txtServer2.Name = "txtServer2"
        Me.txtServer2.Size = New System.Drawing.Size(224, 21)
        Me.txtServer2.TabIndex = 124
        Me.txtServer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtServer2, "Indirizzo IP o DNS Server 2")
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(12, 311)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(174, 17)
        Me.Label91.TabIndex = 123
        Me.Label91.Text = "IP / DNS Server di Riserva"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.LightGray
        Me.Panel11.Controls.Add(Me.txtTelSms3)
        Me.Panel11.Controls.Add(Me.chkSOS3)
        Me.Panel11.Controls.Add(Me.txtTelSms4)
        Me.Panel11.Controls.Add(Me.chkSOS4)
        Me.Panel11.Location = New System.Drawing.Point(12, 203)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(226, 105)
        Me.Panel11.TabIndex = 811
        '
        'txtTelSms3
        '
        Me.txtTelSms3.BackColor = System.Drawing.Color.White
        Me.txtTelSms3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelSms3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTelSms3.Location = New System.Drawing.Point(18, 35)
        Me.txtTelSms3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelSms3.MaxLength = 19
        Me.txtTelSms3.Name = "txtTelSms3"
        Me.txtTelSms3.Size = New System.Drawing.Size(148, 22)
        Me.txtTelSms3.TabIndex = 189
        Me.txtTelSms3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelSms3, "Max 19 caratteri")
        '
        'chkSOS3
        '
        Me.chkSOS3.AutoSize = True
        Me.chkSOS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSOS3.Location = New System.Drawing.Point(172, 38)
        Me.chkSOS3.Name = "chkSOS3"
        Me.chkSOS3.Size = New System.Drawing.Size(51, 19)
        Me.chkSOS3.TabIndex = 190
        Me.chkSOS3.Text = "SOS"
        Me.chkSOS3.UseVisualStyleBackColor = True
        '
        'txtTelSms4
        '
        Me.txtTelSms4.BackColor = System.Drawing.Color.White
        Me.txtTelSms4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelSms4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTelSms4.Location = New System.Drawing.Point(18, 65)
        Me.txtTelSms4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelSms4.MaxLength = 19
        Me.txtTelSms4.Name = "txtTelSms4"
        Me.txtTelSms4.Size = New System.Drawing.Size(148, 22)
        Me.txtTelSms4.TabIndex = 198
        Me.txtTelSms4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelSms4, "Max 19 caratteri")
        '
        'chkSOS4
        '
        Me.chkSOS4.AutoSize = True
        Me.chkSOS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSOS4.Location = New System.Drawing.Point(172, 63)
        Me.chkSOS4.Name = "chkSOS4"
        Me.chkSOS4.Size = New System.Drawing.Size(51, 19)
        Me.chkSOS4.TabIndex = 199
        Me.chkSOS4.Text = "SOS"
        Me.chkSOS4.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.LightCyan
        Me.GroupBox17.Controls.Add(Me.Label95)
        Me.GroupBox17.Controls.Add(Me.Label191)
        Me.GroupBox17.Controls.Add(Me.Label190)
        Me.GroupBox17.Controls.Add(Me.Label103)
        Me.GroupBox17.Controls.Add(Me.Label234)
        Me.GroupBox17.Controls.Add(Me.txtEndCar)
        Me.GroupBox17.Controls.Add(Me.Label235)
        Me.GroupBox17.Controls.Add(Me.Label231)
        Me.GroupBox17.Controls.Add(Me.Label230)
        Me.GroupBox17.Controls.Add(Me.Label229)
        Me.GroupBox17.Controls.Add(Me.Label225)
        Me.GroupBox17.Controls.Add(Me.Label224)
        Me.GroupBox17.Controls.Add(Me.Label223)
        Me.GroupBox17.Controls.Add(Me.Label222)
        Me.GroupBox17.Controls.Add(Me.txtP11)
        Me.GroupBox17.Controls.Add(Me.btnWriteEeprom)
        Me.GroupBox17.Controls.Add(Me.Label19)
        Me.GroupBox17.Controls.Add(Me.Label173)
        Me.GroupBox17.Controls.Add(Me.txtp1)
        Me.GroupBox17.Controls.Add(Me.chkStocK)
        Me.GroupBox17.Controls.Add(Me.Label172)
        Me.GroupBox17.Controls.Add(Me.txtp2)
        Me.GroupBox17.Controls.Add(Me.lblEeprom)
        Me.GroupBox17.Controls.Add(Me.Label171)
        Me.GroupBox17.Controls.Add(Me.btnOriginal)
        Me.GroupBox17.Controls.Add(Me.txtp3)
        Me.GroupBox17.Controls.Add(Me.Label170)
        Me.GroupBox17.Controls.Add(Me.btnReadEeprom)
        Me.GroupBox17.Controls.Add(Me.txtp10)
        Me.GroupBox17.Controls.Add(Me.txtp6)
        Me.GroupBox17.Controls.Add(Me.Label169)
        Me.GroupBox17.Controls.Add(Me.Label174)
        Me.GroupBox17.Controls.Add(Me.txtp9)
        Me.GroupBox17.Controls.Add(Me.txtp8)
        Me.GroupBox17.Controls.Add(Me.Label164)
        Me.GroupBox17.Controls.Add(Me.Label175)
        Me.GroupBox17.Controls.Add(Me.txtp4)
        Me.GroupBox17.Controls.Add(Me.txtp7)
        Me.GroupBox17.Controls.Add(Me.Label177)
        Me.GroupBox17.Controls.Add(Me.Label176)
        Me.GroupBox17.Controls.Add(Me.txtp5)
        Me.GroupBox17.Location = New System.Drawing.Point(318, 7)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(374, 418)
        Me.GroupBox17.TabIndex = 819
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Parametri di Collaudo in EEPROM"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Red
        Me.Label95.Location = New System.Drawing.Point(7, 101)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(285, 13)
        Me.Label95.TabIndex = 831
        Me.Label95.Text = "MODICARE I VALORI SOLO SE AUTORIZZATI!!!"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label191.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label191.Location = New System.Drawing.Point(307, 261)
        Me.Label191.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(37, 13)
        Me.Label191.TabIndex = 824
        Me.Label191.Text = "[3400]"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label190.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label190.Location = New System.Drawing.Point(306, 235)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(37, 13)
        Me.Label190.TabIndex = 824
        Me.Label190.Text = "[3500]"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label103.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label103.Location = New System.Drawing.Point(306, 208)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(37, 13)
        Me.Label103.TabIndex = 823
        Me.Label103.Text = "[3650]"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label234.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label234.Location = New System.Drawing.Point(307, 343)
        Me.Label234.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(45, 13)
        Me.Label234.TabIndex = 830
        Me.Label234.Text = "[3600 s]"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEndCar
        '
        Me.txtEndCar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEndCar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtEndCar.Location = New System.Drawing.Point(228, 340)
        Me.txtEndCar.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtEndCar.MaxLength = 4
        Me.txtEndCar.Name = "txtEndCar"
        Me.txtEndCar.Size = New System.Drawing.Size(78, 20)
        Me.txtEndCar.TabIndex = 828
        Me.txtEndCar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label235.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label235.Location = New System.Drawing.Point(4, 343)
        Me.Label235.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(219, 13)
        Me.Label235.TabIndex = 829
        Me.Label235.Text = "Tempo oltre 4200 mV x Set Batt. Carica [sec]"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label231.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label231.Location = New System.Drawing.Point(307, 323)
        Me.Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(28, 13)
        Me.Label231.TabIndex = 827
        Me.Label231.Text = "[? 8]"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label230.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label230.Location = New System.Drawing.Point(306, 304)
        Me.Label230.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(25, 13)
        Me.Label230.TabIndex = 826
        Me.Label230.Text = "[10]"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label229.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label229.Location = New System.Drawing.Point(306, 284)
        Me.Label229.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(37, 13)
        Me.Label229.TabIndex = 825
        Me.Label229.Text = "[3900]"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label225.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label225.Location = New System.Drawing.Point(307, 186)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(34, 13)
        Me.Label225.TabIndex = 821
        Me.Label225.Text = "[? 73]"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label224.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label224.Location = New System.Drawing.Point(306, 165)
        Me.Label224.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(52, 13)
        Me.Label224.TabIndex = 820
        Me.Label224.Text = "[? 37500]"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label223.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label223.Location = New System.Drawing.Point(306, 122)
        Me.Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(19, 13)
        Me.Label223.TabIndex = 819
        Me.Label223.Text = "[?]"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label222.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label222.Location = New System.Drawing.Point(307, 145)
        Me.Label222.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(28, 13)
        Me.Label222.TabIndex = 818
        Me.Label222.Text = "[? 9]"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP11
        '
        Me.txtP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtP11.Location = New System.Drawing.Point(228, 321)
        Me.txtP11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtP11.MaxLength = 4
        Me.txtP11.Name = "txtP11"
        Me.txtP11.Size = New System.Drawing.Size(78, 20)
        Me.txtP11.TabIndex = 815
        Me.txtP11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnWriteEeprom
        '
        Me.btnWriteEeprom.BackColor = System.Drawing.Color.PowderBlue
        Me.btnWriteEeprom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnWriteEeprom.Enabled = False
        Me.btnWriteEeprom.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnWriteEeprom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnWriteEeprom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnWriteEeprom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWriteEeprom.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWriteEeprom.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWriteEeprom.Location = New System.Drawing.Point(199, 19)
        Me.btnWriteEeprom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnWriteEeprom.Name = "btnWriteEeprom"
        Me.btnWriteEeprom.Size = New System.Drawing.Size(163, 38)
        Me.btnWriteEeprom.TabIndex = 552
        Me.btnWriteEeprom.Text = "Scrivi Parametri di Collaudo"
        Me.btnWriteEeprom.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label19.Location = New System.Drawing.Point(4, 323)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 13)
        Me.Label19.TabIndex = 816
        Me.Label19.Text = "Adjust Second"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label173.Location = New System.Drawing.Point(4, 122)
        Me.Label173.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(121, 13)
        Me.Label173.TabIndex = 403
        Me.Label173.Text = "Valore Calibrazione FRC"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp1
        '
        Me.txtp1.BackColor = System.Drawing.Color.White
        Me.txtp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp1.Location = New System.Drawing.Point(228, 120)
        Me.txtp1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp1.MaxLength = 5
        Me.txtp1.Name = "txtp1"
        Me.txtp1.ShortcutsEnabled = False
        Me.txtp1.Size = New System.Drawing.Size(78, 20)
        Me.txtp1.TabIndex = 402
        Me.txtp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkStocK
        '
        Me.chkStocK.AutoSize = True
        Me.chkStocK.Enabled = False
        Me.chkStocK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStocK.Location = New System.Drawing.Point(173, 362)
        Me.chkStocK.Name = "chkStocK"
        Me.chkStocK.Size = New System.Drawing.Size(39, 17)
        Me.chkStocK.TabIndex = 789
        Me.chkStocK.Text = "SI"
        Me.chkStocK.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label172.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label172.Location = New System.Drawing.Point(4, 144)
        Me.Label172.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(69, 13)
        Me.Label172.TabIndex = 405
        Me.Label172.Text = "Adjust TEMP"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp2
        '
        Me.txtp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp2.Location = New System.Drawing.Point(228, 141)
        Me.txtp2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp2.MaxLength = 5
        Me.txtp2.Name = "txtp2"
        Me.txtp2.Size = New System.Drawing.Size(78, 20)
        Me.txtp2.TabIndex = 404
        Me.txtp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblEeprom
        '
        Me.lblEeprom.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEeprom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEeprom.Location = New System.Drawing.Point(10, 60)
        Me.lblEeprom.Name = "lblEeprom"
        Me.lblEeprom.Size = New System.Drawing.Size(354, 38)
        Me.lblEeprom.TabIndex = 787
        Me.lblEeprom.Text = "Lettura eeprom non ancora effettuata." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quelli mostra" & _
            "ti sono valori di default."
        Me.lblEeprom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label171.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label171.Location = New System.Drawing.Point(4, 165)
        Me.Label171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(74, 13)
        Me.Label171.TabIndex = 407
        Me.Label171.Text = "Adjust VBATT"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOriginal
        '
        Me.btnOriginal.BackColor = System.Drawing.Color.Lavender
        Me.btnOriginal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOriginal.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnOriginal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnOriginal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnOriginal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOriginal.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOriginal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOriginal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOriginal.Location = New System.Drawing.Point(9, 388)
        Me.btnOriginal.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOriginal.Name = "btnOriginal"
        Me.btnOriginal.Size = New System.Drawing.Size(336, 26)
        Me.btnOriginal.TabIndex = 559
        Me.btnOriginal.Text = "Annulla Modifiche"
        Me.btnOriginal.UseVisualStyleBackColor = False
        '
        'txtp3
        '
        Me.txtp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp3.Location = New System.Drawing.Point(228, 162)
        Me.txtp3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp3.MaxLength = 5
        Me.txtp3.Name = "txtp3"
        Me.txtp3.Size = New System.Drawing.Size(78, 20)
        Me.txtp3.TabIndex = 406
        Me.txtp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Enabled = False
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label170.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label170.Location = New System.Drawing.Point(4, 363)
        Me.Label170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(123, 13)
        Me.Label170.TabIndex = 409
        Me.Label170.Text = "Stoccaggio a magazzino"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReadEeprom
        '
        Me.btnReadEeprom.BackColor = System.Drawing.Color.PowderBlue
        Me.btnReadEeprom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReadEeprom.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnReadEeprom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnReadEeprom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnReadEeprom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadEeprom.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadEeprom.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnReadEeprom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReadEeprom.Location = New System.Drawing.Point(9, 19)
        Me.btnReadEeprom.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnReadEeprom.Name = "btnReadEeprom"
        Me.btnReadEeprom.Size = New System.Drawing.Size(169, 38)
        Me.btnReadEeprom.TabIndex = 551
        Me.btnReadEeprom.Text = "Leggi Parametri di Collaudo"
        Me.btnReadEeprom.UseVisualStyleBackColor = False
        '
        'txtp10
        '
        Me.txtp10.Enabled = False
        Me.txtp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp10.Location = New System.Drawing.Point(228, 360)
        Me.txtp10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp10.MaxLength = 4
        Me.txtp10.Name = "txtp10"
        Me.txtp10.Size = New System.Drawing.Size(78, 20)
        Me.txtp10.TabIndex = 408
        Me.txtp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp10, "1000 ... 6000")
        '
        'txtp6
        '
        Me.txtp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp6.Location = New System.Drawing.Point(228, 231)
        Me.txtp6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp6.MaxLength = 5
        Me.txtp6.Name = "txtp6"
        Me.txtp6.Size = New System.Drawing.Size(78, 20)
        Me.txtp6.TabIndex = 428
        Me.txtp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp6, "2600 .. 4600  mV")
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label169.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label169.Location = New System.Drawing.Point(4, 304)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(146, 13)
        Me.Label169.TabIndex = 411
        Me.Label169.Text = "Prescaler timer accelerometro"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

#End Region

End Class
