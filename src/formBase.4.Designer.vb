Partial Class formBase
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtGreenToggleP2P3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGreenToggleP2P3.MaxLength = 4
        Me.txtGreenToggleP2P3.Name = "txtGreenToggleP2P3"
        Me.txtGreenToggleP2P3.Size = New System.Drawing.Size(63, 20)
        Me.txtGreenToggleP2P3.TabIndex = 153
        Me.txtGreenToggleP2P3.Tag = "2"
        Me.txtGreenToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenToggleP2P3, "1000 ... 6000")
        '
        'txtGreenOnToggleP2P3
        '
        Me.txtGreenOnToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenOnToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenOnToggleP2P3.Location = New System.Drawing.Point(807, 110)
        Me.txtGreenOnToggleP2P3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGreenOnToggleP2P3.MaxLength = 4
        Me.txtGreenOnToggleP2P3.Name = "txtGreenOnToggleP2P3"
        Me.txtGreenOnToggleP2P3.Size = New System.Drawing.Size(63, 20)
        Me.txtGreenOnToggleP2P3.TabIndex = 145
        Me.txtGreenOnToggleP2P3.Tag = "2"
        Me.txtGreenOnToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenOnToggleP2P3, "60 ... 1000")
        '
        'txtGreenOffToggleP2P3
        '
        Me.txtGreenOffToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenOffToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenOffToggleP2P3.Location = New System.Drawing.Point(807, 130)
        Me.txtGreenOffToggleP2P3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGreenOffToggleP2P3.MaxLength = 4
        Me.txtGreenOffToggleP2P3.Name = "txtGreenOffToggleP2P3"
        Me.txtGreenOffToggleP2P3.Size = New System.Drawing.Size(63, 20)
        Me.txtGreenOffToggleP2P3.TabIndex = 140
        Me.txtGreenOffToggleP2P3.Tag = "2"
        Me.txtGreenOffToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenOffToggleP2P3, "60 ... 1000")
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label139.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label139.Location = New System.Drawing.Point(873, 134)
        Me.Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(47, 13)
        Me.Label139.TabIndex = 398
        Me.Label139.Text = "[200 ms]"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label138.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label138.Location = New System.Drawing.Point(873, 114)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(47, 13)
        Me.Label138.TabIndex = 397
        Me.Label138.Text = "[200 ms]"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label137.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label137.Location = New System.Drawing.Point(873, 94)
        Me.Label137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(53, 13)
        Me.Label137.TabIndex = 396
        Me.Label137.Text = "[4000 ms]"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label135.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label135.Location = New System.Drawing.Point(352, 165)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(59, 13)
        Me.Label135.TabIndex = 394
        Me.Label135.Text = "[0=no flick]"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label134.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label134.Location = New System.Drawing.Point(352, 146)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(53, 13)
        Me.Label134.TabIndex = 393
        Me.Label134.Text = "[2000 ms]"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label133.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label133.Location = New System.Drawing.Point(352, 87)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(53, 13)
        Me.Label133.TabIndex = 392
        Me.Label133.Text = "[3500 ms]"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label132.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label132.Location = New System.Drawing.Point(352, 68)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(47, 13)
        Me.Label132.TabIndex = 391
        Me.Label132.Text = "[200 ms]"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBeepOn
        '
        Me.txtBeepOn.BackColor = System.Drawing.Color.White
        Me.txtBeepOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeepOn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtBeepOn.Location = New System.Drawing.Point(289, 201)
        Me.txtBeepOn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtBeepOn.MaxLength = 5
        Me.txtBeepOn.Name = "txtBeepOn"
        Me.txtBeepOn.Size = New System.Drawing.Size(59, 20)
        Me.txtBeepOn.TabIndex = 191
        Me.txtBeepOn.Tag = "2"
        Me.txtBeepOn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtBeepOn, "0 .. 4000 ms")
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(10, 206)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(139, 13)
        Me.Label106.TabIndex = 192
        Me.Label106.Text = "Durata Beep On per Allarme"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Enabled = False
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label149.Location = New System.Drawing.Point(671, 42)
        Me.Label149.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(62, 17)
        Me.Label149.TabIndex = 188
        Me.Label149.Text = "Vers. Fw"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVersionProduct
        '
        Me.txtVersionProduct.Enabled = False
        Me.txtVersionProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersionProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtVersionProduct.Location = New System.Drawing.Point(739, 42)
        Me.txtVersionProduct.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVersionProduct.MaxLength = 15
        Me.txtVersionProduct.Name = "txtVersionProduct"
        Me.txtVersionProduct.Size = New System.Drawing.Size(181, 21)
        Me.txtVersionProduct.TabIndex = 187
        Me.txtVersionProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbBanda
        '
        Me.cbBanda.BackColor = System.Drawing.Color.White
        Me.cbBanda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBanda.Enabled = False
        Me.cbBanda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBanda.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cbBanda.FormattingEnabled = True
        Me.cbBanda.Location = New System.Drawing.Point(453, 9)
        Me.cbBanda.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbBanda.Name = "cbBanda"
        Me.cbBanda.Size = New System.Drawing.Size(307, 23)
        Me.cbBanda.TabIndex = 186
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(400, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 184
        Me.Label2.Text = "Banda"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRipristino
        '
        Me.txtRipristino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRipristino.Location = New System.Drawing.Point(807, 207)
        Me.txtRipristino.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRipristino.MaxLength = 6
        Me.txtRipristino.Name = "txtRipristino"
        Me.txtRipristino.Size = New System.Drawing.Size(63, 20)
        Me.txtRipristino.TabIndex = 180
        Me.txtRipristino.Tag = "2"
        Me.txtRipristino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRipristino, "0 ... 180000")
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(438, 210)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(232, 13)
        Me.Label76.TabIndex = 179
        Me.Label76.Text = "Tempo entro cui generare il ripristino automatico"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInManGround
        '
        Me.txtInManGround.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInManGround.Location = New System.Drawing.Point(807, 188)
        Me.txtInManGround.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInManGround.MaxLength = 4
        Me.txtInManGround.Name = "txtInManGround"
        Me.txtInManGround.Size = New System.Drawing.Size(63, 20)
        Me.txtInManGround.TabIndex = 178
        Me.txtInManGround.Tag = "2"
        Me.txtInManGround.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtInManGround, "1000 .. 2800")
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(438, 191)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(250, 13)
        Me.Label75.TabIndex = 177
        Me.Label75.Text = "Tempo pressione continua per on/off Uomo a Terra"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInService
        '
        Me.txtInService.Enabled = False
        Me.txtInService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInService.Location = New System.Drawing.Point(807, 169)
        Me.txtInService.Margin = New System.Windows.Forms.Padding(4)
        Me.txtInService.MaxLength = 5
        Me.txtInService.Name = "txtInService"
        Me.txtInService.Size = New System.Drawing.Size(63, 20)
        Me.txtInService.TabIndex = 176
        Me.txtInService.Tag = "2"
        Me.txtInService.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtInService, "4000 ... 20000")
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Enabled = False
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(438, 171)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(343, 13)
        Me.Label74.TabIndex = 175
        Me.Label74.Text = "Tempo pressione continua Pls1-4 per messa in servizio (fine magazzino)"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGreenOffservice
        '
        Me.txtGreenOffservice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenOffservice.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenOffservice.Location = New System.Drawing.Point(289, 142)
        Me.txtGreenOffservice.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGreenOffservice.MaxLength = 4
        Me.txtGreenOffservice.Name = "txtGreenOffservice"
        Me.txtGreenOffservice.Size = New System.Drawing.Size(59, 20)
        Me.txtGreenOffservice.TabIndex = 166
        Me.txtGreenOffservice.Tag = "2"
        Me.txtGreenOffservice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenOffservice, "100...2000")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label67.Location = New System.Drawing.Point(10, 145)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(259, 13)
        Me.Label67.TabIndex = 167
        Me.Label67.Text = "Impulso verde OFF per ""in servizio"" (Fine Stoccaggio)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtToggleP2P3
        '
        Me.txtToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtToggleP2P3.Location = New System.Drawing.Point(807, 149)
        Me.txtToggleP2P3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtToggleP2P3.MaxLength = 4
        Me.txtToggleP2P3.Name = "txtToggleP2P3"
        Me.txtToggleP2P3.Size = New System.Drawing.Size(63, 20)
        Me.txtToggleP2P3.TabIndex = 162
        Me.txtToggleP2P3.Tag = "2"
        Me.txtToggleP2P3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtToggleP2P3, "1000 .. 2800")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label49.Location = New System.Drawing.Point(438, 152)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(247, 13)
        Me.Label49.TabIndex = 163
        Me.Label49.Text = "Tempo pressione continua Pls 2-3 x On/Off Toggle"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFilterSmall
        '
        Me.txtFilterSmall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilterSmall.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtFilterSmall.Location = New System.Drawing.Point(289, 229)
        Me.txtFilterSmall.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFilterSmall.MaxLength = 4
        Me.txtFilterSmall.Name = "txtFilterSmall"
        Me.txtFilterSmall.Size = New System.Drawing.Size(59, 20)
        Me.txtFilterSmall.TabIndex = 155
        Me.txtFilterSmall.Tag = "2"
        Me.txtFilterSmall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFilterSmall, "20 ... 160")
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label53.Location = New System.Drawing.Point(438, 94)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(225, 13)
        Me.Label53.TabIndex = 154
        Me.Label53.Text = "Tempo verde fisso/lampeggio toggle Pls2-Pls3"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label54.Location = New System.Drawing.Point(438, 74)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(292, 13)
        Me.Label54.TabIndex = 152
        Me.Label54.Text = "Tempo pressione continua solo Pls 1 per REBOOT [secondi]"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDoubleClickTime
        '
        Me.txtDoubleClickTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDoubleClickTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDoubleClickTime.Location = New System.Drawing.Point(289, 249)
        Me.txtDoubleClickTime.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDoubleClickTime.MaxLength = 4
        Me.txtDoubleClickTime.Name = "txtDoubleClickTime"
        Me.txtDoubleClickTime.Size = New System.Drawing.Size(59, 20)
        Me.txtDoubleClickTime.TabIndex = 149
        Me.txtDoubleClickTime.Tag = "2"
        Me.txtDoubleClickTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtDoubleClickTime, "120 ... 1000")
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label55.Location = New System.Drawing.Point(10, 254)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(214, 13)
        Me.Label55.TabIndex = 150
        Me.Label55.Text = "Tempo entro cui due pulsanti vanno premuti"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFliccker
        '
        Me.txtFliccker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFliccker.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtFliccker.Location = New System.Drawing.Point(289, 161)
        Me.txtFliccker.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFliccker.MaxLength = 4
        Me.txtFliccker.Name = "txtFliccker"
        Me.txtFliccker.Size = New System.Drawing.Size(59, 20)
        Me.txtFliccker.TabIndex = 147
        Me.txtFliccker.Tag = "2"
        Me.txtFliccker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFliccker, "0 - 40")
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label56.Location = New System.Drawing.Point(10, 164)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(218, 13)
        Me.Label56.TabIndex = 148
        Me.Label56.Text = "Durata fliccker breve di feedback - led verde"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label57.Location = New System.Drawing.Point(438, 113)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(217, 13)
        Me.Label57.TabIndex = 146
        Me.Label57.Text = "Impulso verde ON per toggle Pls2-Pls3 attivo"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label58.Location = New System.Drawing.Point(438, 132)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(221, 13)
        Me.Label58.TabIndex = 141
        Me.Label58.Text = "Impulso verde OFF per toggle Pls2-Pls3 attivo"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(10, 234)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(150, 13)
        Me.Label60.TabIndex = 142
        Me.Label60.Text = "Tempo filtraggio breve per tutti"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRedOnPreAll
        '
        Me.txtRedOnPreAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRedOnPreAll.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRedOnPreAll.Location = New System.Drawing.Point(289, 64)
        Me.txtRedOnPreAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRedOnPreAll.MaxLength = 4
        Me.txtRedOnPreAll.Name = "txtRedOnPreAll"
        Me.txtRedOnPreAll.Size = New System.Drawing.Size(59, 20)
        Me.txtRedOnPreAll.TabIndex = 138
        Me.txtRedOnPreAll.Tag = "2"
        Me.txtRedOnPreAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRedOnPreAll, "100...2000")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label38.Location = New System.Drawing.Point(10, 67)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(159, 13)
        Me.Label38.TabIndex = 139
        Me.Label38.Text = "Impulso rosso ON per preallarme"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGreenONservice
        '
        Me.txtGreenONservice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenONservice.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenONservice.Location = New System.Drawing.Point(289, 123)
        Me.txtGreenONservice.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGreenONservice.MaxLength = 4
        Me.txtGreenONservice.Name = "txtGreenONservice"
        Me.txtGreenONservice.Size = New System.Drawing.Size(59, 20)
        Me.txtGreenONservice.TabIndex = 136
        Me.txtGreenONservice.Tag = "2"
        Me.txtGreenONservice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenONservice, "100...2000")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.Location = New System.Drawing.Point(10, 125)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(255, 13)
        Me.Label39.TabIndex = 137
        Me.Label39.Text = "Impulso verde ON per ""in servizio"" (Fine Stoccaggio)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRedOffPreAll
        '
        Me.txtRedOffPreAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRedOffPreAll.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRedOffPreAll.Location = New System.Drawing.Point(289, 84)
        Me.txtRedOffPreAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRedOffPreAll.MaxLength = 4
        Me.txtRedOffPreAll.Name = "txtRedOffPreAll"
        Me.txtRedOffPreAll.Size = New System.Drawing.Size(59, 20)
        Me.txtRedOffPreAll.TabIndex = 134
        Me.txtRedOffPreAll.Tag = "2"
        Me.txtRedOffPreAll.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRedOffPreAll, "100...2000")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.Location = New System.Drawing.Point(10, 86)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(163, 13)
        Me.Label40.TabIndex = 135
        Me.Label40.Text = "Impulso rosso OFF per preallarme"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGreenToggleP1P4
        '
        Me.txtGreenToggleP1P4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenToggleP1P4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenToggleP1P4.Location = New System.Drawing.Point(289, 103)
        Me.txtGreenToggleP1P4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGreenToggleP1P4.MaxLength = 4
        Me.txtGreenToggleP1P4.Name = "txtGreenToggleP1P4"
        Me.txtGreenToggleP1P4.Size = New System.Drawing.Size(59, 20)
        Me.txtGreenToggleP1P4.TabIndex = 132
        Me.txtGreenToggleP1P4.Tag = "2"
        Me.txtGreenToggleP1P4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGreenToggleP1P4, "1000 ... 6000")
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.Location = New System.Drawing.Point(10, 106)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(225, 13)
        Me.Label48.TabIndex = 133
        Me.Label48.Text = "Tempo verde fisso/lampeggio toggle Pls1-Pls4"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.pnlInput)
        Me.TabPage9.Location = New System.Drawing.Point(4, 26)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(954, 431)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "Ingressi Pkt "
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'pnlInput
        '
        Me.pnlInput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlInput.Controls.Add(Me.Label87)
        Me.pnlInput.Controls.Add(Me.Label86)
        Me.pnlInput.Controls.Add(Me.Label85)
        Me.pnlInput.Controls.Add(Me.Label84)
        Me.pnlInput.Controls.Add(Me.Label88)
        Me.pnlInput.Controls.Add(Me.Label110)
        Me.pnlInput.Controls.Add(Me.Label129)
        Me.pnlInput.Controls.Add(Me.Label130)
        Me.pnlInput.Controls.Add(Me.Label108)
        Me.pnlInput.Controls.Add(Me.GroupBox3)
        Me.pnlInput.Controls.Add(Me.Label68)
        Me.pnlInput.Controls.Add(Me.GroupBox8)
        Me.pnlInput.Controls.Add(Me.gbInp7)
        Me.pnlInput.Controls.Add(Me.GroupBox10)
        Me.pnlInput.Controls.Add(Me.GroupBox11)
        Me.pnlInput.Controls.Add(Me.GroupBox5)
        Me.pnlInput.Controls.Add(Me.GroupBox7)
        Me.pnlInput.Controls.Add(Me.GroupBox4)
        Me.pnlInput.Controls.Add(Me.Label52)
        Me.pnlInput.Controls.Add(Me.Label51)
        Me.pnlInput.Controls.Add(Me.gbInp1)
        Me.pnlInput.Controls.Add(Me.Label50)
        Me.pnlInput.Controls.Add(Me.Label73)
        Me.pnlInput.Controls.Add(Me.Label71)
        Me.pnlInput.Controls.Add(Me.Label72)
        Me.pnlInput.Controls.Add(Me.Label27)
        Me.pnlInput.Location = New System.Drawing.Point(6, 6)
        Me.pnlInput.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(935, 426)
        Me.pnlInput.TabIndex = 154
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label87.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label87.Location = New System.Drawing.Point(880, 105)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 13)
        Me.Label87.TabIndex = 390
        Me.Label87.Text = "msec"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label86.Location = New System.Drawing.Point(880, 147)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 13)
        Me.Label86.TabIndex = 389
        Me.Label86.Text = "msec"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label85.Location = New System.Drawing.Point(880, 185)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(41, 13)
        Me.Label85.TabIndex = 389
        Me.Label85.Text = "msec"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label84.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label84.Location = New System.Drawing.Point(880, 66)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(41, 13)
        Me.Label84.TabIndex = 388
        Me.Label84.Text = "msec"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label88.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label88.Location = New System.Drawing.Point(877, 268)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(57, 13)
        Me.Label88.TabIndex = 390
        Me.Label88.Text = "secondi"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label110.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label110.Location = New System.Drawing.Point(877, 386)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(57, 13)
        Me.Label110.TabIndex = 391
        Me.Label110.Text = "secondi"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label129.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label129.Location = New System.Drawing.Point(877, 306)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(57, 13)
        Me.Label129.TabIndex = 391
        Me.Label129.Text = "secondi"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label130.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label130.Location = New System.Drawing.Point(877, 349)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(57, 13)
        Me.Label130.TabIndex = 391
        Me.Label130.Text = "secondi"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label108.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label108.Location = New System.Drawing.Point(877, 227)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(57, 13)
        Me.Label108.TabIndex = 391
        Me.Label108.Text = "secondi"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.cbInp9)
        Me.GroupBox3.Controls.Add(Me.cbStOn9)
        Me.GroupBox3.Controls.Add(Me.txtId9)
        Me.GroupBox3.Controls.Add(Me.txtToff9)
        Me.GroupBox3.Controls.Add(Me.txtTon9)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 374)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(847, 35)
        Me.GroupBox3.TabIndex = 788
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "9"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 155
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(619, 10)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(169, 22)
        Me.TextBox3.TabIndex = 387
        Me.TextBox3.Text = "SOPRAVVIVENZA"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp9
        '
        Me.cbInp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp9.FormattingEnabled = True
        Me.cbInp9.Location = New System.Drawing.Point(25, 10)
        Me.cbInp9.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp9.Name = "cbInp9"
        Me.cbInp9.Size = New System.Drawing.Size(201, 21)
        Me.cbInp9.TabIndex = 386
        '
        'cbStOn9
        '
        Me.cbStOn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn9.FormattingEnabled = True
        Me.cbStOn9.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn9.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn9.Name = "cbStOn9"
        Me.cbStOn9.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn9.TabIndex = 385
        '
        'txtId9
        '
        Me.txtId9.Location = New System.Drawing.Point(529, 12)
        Me.txtId9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId9.MaxLength = 3
        Me.txtId9.Name = "txtId9"
        Me.txtId9.Size = New System.Drawing.Size(71, 22)
        Me.txtId9.TabIndex = 136
        Me.txtId9.Tag = "2"
        Me.txtId9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId9, "Code 100 ... 999")
        '
        'txtToff9
        '
        Me.txtToff9.Location = New System.Drawing.Point(437, 12)
        Me.txtToff9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff9.MaxLength = 5
        Me.txtToff9.Name = "txtToff9"
        Me.txtToff9.Size = New System.Drawing.Size(77, 22)
        Me.txtToff9.TabIndex = 135
        Me.txtToff9.Tag = "2"
        Me.txtToff9.Text = "1"
        Me.txtToff9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon9
        '
        Me.txtTon9.Location = New System.Drawing.Point(344, 12)
        Me.txtTon9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon9.MaxLength = 5
        Me.txtTon9.Name = "txtTon9"
        Me.txtTon9.ReadOnly = True
        Me.txtTon9.Size = New System.Drawing.Size(77, 22)
        Me.txtTon9.TabIndex = 134
        Me.txtTon9.Tag = "2"
        Me.txtTon9.Text = "1"
        Me.txtTon9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label68.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label68.Location = New System.Drawing.Point(35, 30)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(124, 12)
        Me.Label68.TabIndex = 787
        Me.Label68.Text = "Modo di trasmissione"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox5)
        Me.GroupBox8.Controls.Add(Me.TextBox13)
        Me.GroupBox8.Controls.Add(Me.cbInp8)
        Me.GroupBox8.Controls.Add(Me.cbStOn8)
        Me.GroupBox8.Controls.Add(Me.txtId8)
        Me.GroupBox8.Controls.Add(Me.txtToff8)
        Me.GroupBox8.Controls.Add(Me.txtTon8)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 334)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox8.Size = New System.Drawing.Size(847, 35)
        Me.GroupBox8.TabIndex = 163
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "8"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 155
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(619, 10)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(169, 22)
        Me.TextBox13.TabIndex = 387
        Me.TextBox13.Text = "BATTERIA"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp8
        '
        Me.cbInp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp8.FormattingEnabled = True
        Me.cbInp8.Location = New System.Drawing.Point(25, 10)
        Me.cbInp8.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp8.Name = "cbInp8"
        Me.cbInp8.Size = New System.Drawing.Size(201, 21)
        Me.cbInp8.TabIndex = 386
        '
        'cbStOn8
        '
        Me.cbStOn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn8.FormattingEnabled = True
        Me.cbStOn8.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn8.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn8.Name = "cbStOn8"
        Me.cbStOn8.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn8.TabIndex = 385
        '
        'txtId8
        '
        Me.txtId8.Location = New System.Drawing.Point(529, 12)
        Me.txtId8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId8.MaxLength = 3
        Me.txtId8.Name = "txtId8"
        Me.txtId8.Size = New System.Drawing.Size(71, 22)
        Me.txtId8.TabIndex = 136
        Me.txtId8.Tag = "2"
        Me.txtId8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId8, "Code 100 ... 999")
        '
        'txtToff8
        '
        Me.txtToff8.Location = New System.Drawing.Point(437, 12)
        Me.txtToff8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff8.MaxLength = 5
        Me.txtToff8.Name = "txtToff8"
        Me.txtToff8.Size = New System.Drawing.Size(77, 22)
        Me.txtToff8.TabIndex = 135
        Me.txtToff8.Tag = "2"
        Me.txtToff8.Text = "20"
        Me.txtToff8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon8
        '
        Me.txtTon8.Location = New System.Drawing.Point(344, 12)
        Me.txtTon8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon8.MaxLength = 5
        Me.txtTon8.Name = "txtTon8"
        Me.txtTon8.Size = New System.Drawing.Size(77, 22)
        Me.txtTon8.TabIndex = 134
        Me.txtTon8.Tag = "2"
        Me.txtTon8.Text = "10"
        Me.txtTon8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbInp7
        '
        Me.gbInp7.Controls.Add(Me.CheckBox6)
        Me.gbInp7.Controls.Add(Me.TextBox17)
        Me.gbInp7.Controls.Add(Me.cbInp7)
        Me.gbInp7.Controls.Add(Me.cbStOn7)
        Me.gbInp7.Controls.Add(Me.txtId7)
        Me.gbInp7.Controls.Add(Me.txtToff7)
        Me.gbInp7.Controls.Add(Me.txtTon7)
        Me.gbInp7.Location = New System.Drawing.Point(13, 293)
        Me.gbInp7.Margin = New System.Windows.Forms.Padding(4)
        Me.gbInp7.Name = "gbInp7"
        Me.gbInp7.Padding = New System.Windows.Forms.Padding(4)
        Me.gbInp7.Size = New System.Drawing.Size(847, 35)
        Me.gbInp7.TabIndex = 162
        Me.gbInp7.TabStop = False
        Me.gbInp7.Text = "7"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 155
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(619, 10)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(169, 22)
        Me.TextBox17.TabIndex = 387
        Me.TextBox17.Text = "TAP TAP"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp7
        '
        Me.cbInp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp7.FormattingEnabled = True
        Me.cbInp7.Location = New System.Drawing.Point(25, 10)
        Me.cbInp7.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp7.Name = "cbInp7"
        Me.cbInp7.Size = New System.Drawing.Size(201, 21)
        Me.cbInp7.TabIndex = 386
        '
        'cbStOn7
        '
        Me.cbStOn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn7.FormattingEnabled = True
        Me.cbStOn7.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn7.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn7.Name = "cbStOn7"
        Me.cbStOn7.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn7.TabIndex = 385
        '
        'txtId7
        '
        Me.txtId7.Location = New System.Drawing.Point(529, 12)
        Me.txtId7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId7.MaxLength = 3
        Me.txtId7.Name = "txtId7"
        Me.txtId7.Size = New System.Drawing.Size(71, 22)
        Me.txtId7.TabIndex = 136
        Me.txtId7.Tag = "2"
        Me.txtId7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId7, "Code 100 ... 999")
        '
        'txtToff7
        '
        Me.txtToff7.Enabled = False
        Me.txtToff7.Location = New System.Drawing.Point(437, 12)
        Me.txtToff7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff7.MaxLength = 5
        Me.txtToff7.Name = "txtToff7"
        Me.txtToff7.Size = New System.Drawing.Size(77, 22)
        Me.txtToff7.TabIndex = 135
        Me.txtToff7.Tag = "2"
        Me.txtToff7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon7
        '
        Me.txtTon7.Enabled = False
        Me.txtTon7.Location = New System.Drawing.Point(344, 12)
        Me.txtTon7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon7.MaxLength = 5
        Me.txtTon7.Name = "txtTon7"
        Me.txtTon7.Size = New System.Drawing.Size(77, 22)
        Me.txtTon7.TabIndex = 134
        Me.txtTon7.Tag = "2"
        Me.txtTon7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox7)
        Me.GroupBox10.Controls.Add(Me.TextBox21)
        Me.GroupBox10.Controls.Add(Me.cbInp6)
        Me.GroupBox10.Controls.Add(Me.cbStOn6)
        Me.GroupBox10.Controls.Add(Me.txtId6)
        Me.GroupBox10.Controls.Add(Me.txtToff6)
        Me.GroupBox10.Controls.Add(Me.txtTon6)
        Me.GroupBox10.Location = New System.Drawing.Point(13, 252)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox10.Size = New System.Drawing.Size(847, 35)
        Me.GroupBox10.TabIndex = 161
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "6"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(816, 14)
        Me.CheckBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 155
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(619, 10)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(169, 22)
        Me.TextBox21.TabIndex = 387
        Me.TextBox21.Text = "UOMO IMMOBILE"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbInp6
        '
        Me.cbInp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInp6.FormattingEnabled = True
        Me.cbInp6.Location = New System.Drawing.Point(25, 10)
        Me.cbInp6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbInp6.Name = "cbInp6"
        Me.cbInp6.Size = New System.Drawing.Size(201, 21)
        Me.cbInp6.TabIndex = 386
        '
        'cbStOn6
        '
        Me.cbStOn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStOn6.FormattingEnabled = True
        Me.cbStOn6.Location = New System.Drawing.Point(239, 10)
        Me.cbStOn6.Margin = New System.Windows.Forms.Padding(4)
        Me.cbStOn6.Name = "cbStOn6"
        Me.cbStOn6.Size = New System.Drawing.Size(89, 21)
        Me.cbStOn6.TabIndex = 385
        '
        'txtId6
        '
        Me.txtId6.Location = New System.Drawing.Point(529, 12)
        Me.txtId6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtId6.MaxLength = 3
        Me.txtId6.Name = "txtId6"
        Me.txtId6.Size = New System.Drawing.Size(71, 22)
        Me.txtId6.TabIndex = 136
        Me.txtId6.Tag = "2"
        Me.txtId6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtId6, "Code 100 ... 999")
        '
        'txtToff6
        '
        Me.txtToff6.Location = New System.Drawing.Point(437, 12)
        Me.txtToff6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtToff6.MaxLength = 5
        Me.txtToff6.Name = "txtToff6"
        Me.txtToff6.Size = New System.Drawing.Size(77, 22)
        Me.txtToff6.TabIndex = 135
        Me.txtToff6.Tag = "2"
        Me.txtToff6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTon6
        '
        Me.txtTon6.Location = New System.Drawing.Point(344, 12)
        Me.txtTon6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTon6.MaxLength = 5
        Me.txtTon6.Name = "txtTon6"
        Me.txtTon6.ReadOnly = True
        Me.txtTon6.Size = New System.Drawing.Size(77, 22)
        Me.txtTon6.TabIndex = 134
        Me.txtTon6.Tag = "2"
        Me.txtTon6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.CheckBox8)
        Me.GroupBox11.Controls.Add(Me.TextBox26)
        Me.GroupBox11.Controls.Add(Me.cbInp5)
        Me.GroupBox11.Controls.Add(Me.cbStOn5)
        Me.GroupBox11.Controls.Add(Me.txtId5)
        Me.GroupBox11.Controls.Add(Me.txtToff5)
        Me.GroupBox11.Controls.Add(Me.txtTon5)
        Me.GroupBox11.Location = New System.Drawing.Point(13, 212)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(4)
    End Sub

End Class
