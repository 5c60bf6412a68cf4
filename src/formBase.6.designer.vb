Partial Class formBase
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBase))
        Me.txtPIN.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPIN.Location = New System.Drawing.Point(244, 98)
        Me.txtPIN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPIN.MaxLength = 5
        Me.txtPIN.Name = "txtPIN"
        Me.txtPIN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtPIN.Size = New System.Drawing.Size(84, 21)
        Me.txtPIN.TabIndex = 120
        Me.txtPIN.Tag = "3"
        Me.txtPIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPIN, "Sim Pin - 4 caratteri")
        '
        'txtKeepAlive
        '
        Me.txtKeepAlive.BackColor = System.Drawing.Color.White
        Me.txtKeepAlive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKeepAlive.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtKeepAlive.Location = New System.Drawing.Point(532, 197)
        Me.txtKeepAlive.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtKeepAlive.MaxLength = 6
        Me.txtKeepAlive.Name = "txtKeepAlive"
        Me.txtKeepAlive.Size = New System.Drawing.Size(68, 21)
        Me.txtKeepAlive.TabIndex = 150
        Me.txtKeepAlive.Tag = "3"
        Me.txtKeepAlive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtKeepAlive, "0 .. 1440 min (0 = No Keep Alive)")
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Panel14)
        Me.TabPage12.Location = New System.Drawing.Point(4, 26)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(972, 468)
        Me.TabPage12.TabIndex = 7
        Me.TabPage12.Text = " Allarmi ed SMS  "
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.LightBlue
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.Panel9)
        Me.Panel14.Controls.Add(Me.Panel3)
        Me.Panel14.Location = New System.Drawing.Point(10, 9)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(954, 456)
        Me.Panel14.TabIndex = 787
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.txtRetryAlarm)
        Me.Panel15.Controls.Add(Me.Label109)
        Me.Panel15.Controls.Add(Me.chkTrackSos)
        Me.Panel15.Controls.Add(Me.Label12)
        Me.Panel15.Controls.Add(Me.chkTrackPark)
        Me.Panel15.Controls.Add(Me.chkTrackOnAlarm)
        Me.Panel15.Location = New System.Drawing.Point(4, 7)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(941, 70)
        Me.Panel15.TabIndex = 843
        '
        'txtRetryAlarm
        '
        Me.txtRetryAlarm.BackColor = System.Drawing.Color.White
        Me.txtRetryAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetryAlarm.ForeColor = System.Drawing.Color.Black
        Me.txtRetryAlarm.Location = New System.Drawing.Point(309, 9)
        Me.txtRetryAlarm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRetryAlarm.MaxLength = 6
        Me.txtRetryAlarm.Name = "txtRetryAlarm"
        Me.txtRetryAlarm.Size = New System.Drawing.Size(72, 21)
        Me.txtRetryAlarm.TabIndex = 822
        Me.txtRetryAlarm.Tag = "4"
        Me.txtRetryAlarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRetryAlarm, "0 .. 10")
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label109.Location = New System.Drawing.Point(6, 4)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(52, 18)
        Me.Label109.TabIndex = 846
        Me.Label109.Text = "Allarmi"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTrackSos
        '
        Me.chkTrackSos.AutoSize = True
        Me.chkTrackSos.Checked = True
        Me.chkTrackSos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTrackSos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTrackSos.ForeColor = System.Drawing.Color.Black
        Me.chkTrackSos.Location = New System.Drawing.Point(83, 44)
        Me.chkTrackSos.Name = "chkTrackSos"
        Me.chkTrackSos.Size = New System.Drawing.Size(214, 19)
        Me.chkTrackSos.TabIndex = 815
        Me.chkTrackSos.Text = "Track automatico per Allarme SOS"
        Me.chkTrackSos.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(80, 12)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(212, 15)
        Me.Label12.TabIndex = 823
        Me.Label12.Text = "N° ripetizioni dei Messaggi di Allarme"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkTrackPark
        '
        Me.chkTrackPark.AutoSize = True
        Me.chkTrackPark.Checked = True
        Me.chkTrackPark.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTrackPark.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTrackPark.ForeColor = System.Drawing.Color.Black
        Me.chkTrackPark.Location = New System.Drawing.Point(326, 44)
        Me.chkTrackPark.Name = "chkTrackPark"
        Me.chkTrackPark.Size = New System.Drawing.Size(264, 19)
        Me.chkTrackPark.TabIndex = 796
        Me.chkTrackPark.Text = "Track automatico per Movimento Imprevisto"
        Me.chkTrackPark.UseVisualStyleBackColor = True
        '
        'chkTrackOnAlarm
        '
        Me.chkTrackOnAlarm.AutoSize = True
        Me.chkTrackOnAlarm.Checked = True
        Me.chkTrackOnAlarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTrackOnAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTrackOnAlarm.ForeColor = System.Drawing.Color.Black
        Me.chkTrackOnAlarm.Location = New System.Drawing.Point(637, 44)
        Me.chkTrackOnAlarm.Name = "chkTrackOnAlarm"
        Me.chkTrackOnAlarm.Size = New System.Drawing.Size(195, 19)
        Me.chkTrackOnAlarm.TabIndex = 795
        Me.chkTrackOnAlarm.Text = "Track automatico se Fuori Area"
        Me.chkTrackOnAlarm.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.txtTelef1)
        Me.Panel9.Controls.Add(Me.PictureBox13)
        Me.Panel9.Controls.Add(Me.Label148)
        Me.Panel9.Controls.Add(Me.lblAscolto)
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Controls.Add(Me.Label141)
        Me.Panel9.Controls.Add(Me.Label131)
        Me.Panel9.Controls.Add(Me.Label41)
        Me.Panel9.Controls.Add(Me.Button3)
        Me.Panel9.Controls.Add(Me.Label119)
        Me.Panel9.Controls.Add(Me.chkAmbient2)
        Me.Panel9.Controls.Add(Me.txtAscolto)
        Me.Panel9.Controls.Add(Me.Label120)
        Me.Panel9.Controls.Add(Me.chkAmbient5)
        Me.Panel9.Controls.Add(Me.Label37)
        Me.Panel9.Controls.Add(Me.Label121)
        Me.Panel9.Controls.Add(Me.chkEnableSmsServer)
        Me.Panel9.Controls.Add(Me.chkAmbient1)
        Me.Panel9.Controls.Add(Me.txtTelSms1)
        Me.Panel9.Controls.Add(Me.txtSms24h)
        Me.Panel9.Controls.Add(Me.txtSms30g)
        Me.Panel9.Controls.Add(Me.txtTelSms2)
        Me.Panel9.Controls.Add(Me.txtSms4h)
        Me.Panel9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Panel9.Location = New System.Drawing.Point(4, 88)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(941, 141)
        Me.Panel9.TabIndex = 795
        '
        'txtTelef1
        '
        Me.txtTelef1.BackColor = System.Drawing.Color.White
        Me.txtTelef1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelef1.ForeColor = System.Drawing.Color.Black
        Me.txtTelef1.Location = New System.Drawing.Point(257, 6)
        Me.txtTelef1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelef1.MaxLength = 20
        Me.txtTelef1.Name = "txtTelef1"
        Me.txtTelef1.Size = New System.Drawing.Size(170, 21)
        Me.txtTelef1.TabIndex = 126
        Me.txtTelef1.Tag = "4"
        Me.txtTelef1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelef1, "Max 19 caratteri")
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox13.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(58, 58)
        Me.PictureBox13.TabIndex = 802
        Me.PictureBox13.TabStop = False
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(80, 65)
        Me.Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(130, 15)
        Me.Label148.TabIndex = 811
        Me.Label148.Text = "N° di telefono Utente 2"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAscolto
        '
        Me.lblAscolto.AutoSize = True
        Me.lblAscolto.BackColor = System.Drawing.Color.Transparent
        Me.lblAscolto.Enabled = False
        Me.lblAscolto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAscolto.ForeColor = System.Drawing.Color.Black
        Me.lblAscolto.Location = New System.Drawing.Point(611, 51)
        Me.lblAscolto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAscolto.Name = "lblAscolto"
        Me.lblAscolto.Size = New System.Drawing.Size(181, 15)
        Me.lblAscolto.TabIndex = 818
        Me.lblAscolto.Text = "Massima durata ascolto [minuti]"
        Me.lblAscolto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(283, 110)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 13)
        Me.Label26.TabIndex = 814
        Me.Label26.Text = "[ x ]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(80, 37)
        Me.Label141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(130, 15)
        Me.Label141.TabIndex = 810
        Me.Label141.Text = "N° di telefono Utente 1"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(80, 9)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(155, 15)
        Me.Label131.TabIndex = 172
        Me.Label131.Text = "N° della Centrale Operativa"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(787, 110)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 13)
        Me.Label41.TabIndex = 816
        Me.Label41.Text = "[ z:  => y ]"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Button3.Location = New System.Drawing.Point(805, 47)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 26)
        Me.Button3.TabIndex = 842
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(705, 109)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(68, 15)
        Me.Label119.TabIndex = 157
        Me.Label119.Text = "In 30 giorni"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAmbient2
        '
        Me.chkAmbient2.AutoSize = True
        Me.chkAmbient2.Enabled = False
        Me.chkAmbient2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAmbient2.ForeColor = System.Drawing.Color.Black
        Me.chkAmbient2.Location = New System.Drawing.Point(433, 66)
        Me.chkAmbient2.Name = "chkAmbient2"
        Me.chkAmbient2.Size = New System.Drawing.Size(166, 19)
        Me.chkAmbient2.TabIndex = 794
        Me.chkAmbient2.Text = "Abilita Ascolto Ambientale"
        Me.ToolTip1.SetToolTip(Me.chkAmbient2, "Numero abilitato all'ascolto")
        Me.chkAmbient2.UseVisualStyleBackColor = True
        '
        'txtAscolto
        '
        Me.txtAscolto.BackColor = System.Drawing.Color.White
        Me.txtAscolto.Enabled = False
        Me.txtAscolto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAscolto.ForeColor = System.Drawing.Color.Black
        Me.txtAscolto.Location = New System.Drawing.Point(839, 50)
        Me.txtAscolto.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtAscolto.MaxLength = 4
        Me.txtAscolto.Name = "txtAscolto"
        Me.txtAscolto.Size = New System.Drawing.Size(73, 21)
        Me.txtAscolto.TabIndex = 819
        Me.txtAscolto.Tag = "4"
        Me.txtAscolto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtAscolto, "0 .. 120 minuti")
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(412, 109)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(122, 15)
        Me.Label120.TabIndex = 155
        Me.Label120.Text = "In 24 ore consecutive"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAmbient5
        '
        Me.chkAmbient5.AutoSize = True
        Me.chkAmbient5.Enabled = False
        Me.chkAmbient5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAmbient5.ForeColor = System.Drawing.Color.Black
        Me.chkAmbient5.Location = New System.Drawing.Point(436, 10)
        Me.chkAmbient5.Name = "chkAmbient5"
        Me.chkAmbient5.Size = New System.Drawing.Size(166, 19)
        Me.chkAmbient5.TabIndex = 809
        Me.chkAmbient5.Text = "Abilita Ascolto Ambientale"
        Me.ToolTip1.SetToolTip(Me.chkAmbient5, "Numero abilitato all'ascolto")
        Me.chkAmbient5.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(549, 110)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 13)
        Me.Label37.TabIndex = 815
        Me.Label37.Text = "[ y:  => x ]"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(21, 109)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(249, 15)
        Me.Label121.TabIndex = 153
        Me.Label121.Text = "N° MASSIMO SMS:         In 2 ore consecutive"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEnableSmsServer
        '
        Me.chkEnableSmsServer.AutoSize = True
        Me.chkEnableSmsServer.Enabled = False
        Me.chkEnableSmsServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableSmsServer.ForeColor = System.Drawing.Color.Black
        Me.chkEnableSmsServer.Location = New System.Drawing.Point(614, 10)
        Me.chkEnableSmsServer.Name = "chkEnableSmsServer"
        Me.chkEnableSmsServer.Size = New System.Drawing.Size(294, 19)
        Me.chkEnableSmsServer.TabIndex = 794
        Me.chkEnableSmsServer.Text = "Abilita SMS di Emergenza per Centrale Operativa"
        Me.ToolTip1.SetToolTip(Me.chkEnableSmsServer, "Numero abilitato all'ascolto")
        Me.chkEnableSmsServer.UseVisualStyleBackColor = True
        '
        'chkAmbient1
        '
        Me.chkAmbient1.AutoSize = True
        Me.chkAmbient1.Enabled = False
        Me.chkAmbient1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAmbient1.ForeColor = System.Drawing.Color.Black
        Me.chkAmbient1.Location = New System.Drawing.Point(433, 38)
        Me.chkAmbient1.Name = "chkAmbient1"
        Me.chkAmbient1.Size = New System.Drawing.Size(166, 19)
        Me.chkAmbient1.TabIndex = 793
        Me.chkAmbient1.Text = "Abilita Ascolto Ambientale"
        Me.ToolTip1.SetToolTip(Me.chkAmbient1, "Numero abilitato all'ascolto")
        Me.chkAmbient1.UseVisualStyleBackColor = True
        '
        'txtTelSms1
        '
        Me.txtTelSms1.BackColor = System.Drawing.Color.White
        Me.txtTelSms1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelSms1.ForeColor = System.Drawing.Color.Black
        Me.txtTelSms1.Location = New System.Drawing.Point(257, 34)
        Me.txtTelSms1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelSms1.MaxLength = 19
        Me.txtTelSms1.Name = "txtTelSms1"
        Me.txtTelSms1.Size = New System.Drawing.Size(170, 21)
        Me.txtTelSms1.TabIndex = 171
        Me.txtTelSms1.Tag = "4"
        Me.txtTelSms1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelSms1, "Max 19 caratteri")
        '
        'txtSms24h
        '
        Me.txtSms24h.BackColor = System.Drawing.Color.White
        Me.txtSms24h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSms24h.ForeColor = System.Drawing.Color.Black
        Me.txtSms24h.Location = New System.Drawing.Point(614, 105)
        Me.txtSms24h.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSms24h.MaxLength = 3
        Me.txtSms24h.Name = "txtSms24h"
        Me.txtSms24h.Size = New System.Drawing.Size(58, 21)
        Me.txtSms24h.TabIndex = 154
        Me.txtSms24h.Tag = "4"
        Me.txtSms24h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSms24h, "0 .. 240")
        '
        'txtSms30g
        '
        Me.txtSms30g.BackColor = System.Drawing.Color.White
        Me.txtSms30g.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSms30g.ForeColor = System.Drawing.Color.Black
        Me.txtSms30g.Location = New System.Drawing.Point(854, 105)
        Me.txtSms30g.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSms30g.MaxLength = 3
        Me.txtSms30g.Name = "txtSms30g"
        Me.txtSms30g.Size = New System.Drawing.Size(58, 21)
        Me.txtSms30g.TabIndex = 156
        Me.txtSms30g.Tag = "4"
        Me.txtSms30g.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSms30g, "0 .. 480")
        '
        'txtTelSms2
        '
        Me.txtTelSms2.BackColor = System.Drawing.Color.White
        Me.txtTelSms2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelSms2.ForeColor = System.Drawing.Color.Black
        Me.txtTelSms2.Location = New System.Drawing.Point(257, 62)
        Me.txtTelSms2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelSms2.MaxLength = 19
        Me.txtTelSms2.Name = "txtTelSms2"
        Me.txtTelSms2.Size = New System.Drawing.Size(170, 21)
        Me.txtTelSms2.TabIndex = 180
        Me.txtTelSms2.Tag = "4"
        Me.txtTelSms2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelSms2, "Max 19 caratteri")
        '
        'txtSms4h
        '
        Me.txtSms4h.BackColor = System.Drawing.Color.White
        Me.txtSms4h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSms4h.ForeColor = System.Drawing.Color.Black
        Me.txtSms4h.Location = New System.Drawing.Point(315, 105)
        Me.txtSms4h.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSms4h.MaxLength = 3
        Me.txtSms4h.Name = "txtSms4h"
        Me.txtSms4h.Size = New System.Drawing.Size(58, 21)
        Me.txtSms4h.TabIndex = 152
        Me.txtSms4h.Tag = "4"
        Me.txtSms4h.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSms4h, "0 .. 120")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label157)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label70)
        Me.Panel3.Controls.Add(Me.GroupBox18)
        Me.Panel3.Controls.Add(Me.GroupBox13)
        Me.Panel3.Controls.Add(Me.txtNameDevice)
        Me.Panel3.Controls.Add(Me.txtPULS3)
        Me.Panel3.Controls.Add(Me.Label179)
        Me.Panel3.Controls.Add(Me.Label89)
        Me.Panel3.Controls.Add(Me.txtPswSMS)
        Me.Panel3.Controls.Add(Me.txtPOSITION)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.txtMANGROUND)
        Me.Panel3.Controls.Add(Me.txtPULS2)
        Me.Panel3.Controls.Add(Me.Label210)
        Me.Panel3.Controls.Add(Me.Label205)
        Me.Panel3.Controls.Add(Me.txtSOS)
        Me.Panel3.Controls.Add(Me.txtTRACKON)
        Me.Panel3.Controls.Add(Me.Label211)
        Me.Panel3.Controls.Add(Me.Label206)
        Me.Panel3.Controls.Add(Me.Label198)
        Me.Panel3.Location = New System.Drawing.Point(4, 240)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(941, 202)
        Me.Panel3.TabIndex = 814
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label157.Location = New System.Drawing.Point(3, 4)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(166, 18)
        Me.Label157.TabIndex = 845
        Me.Label157.Text = "Formato SMS per utenti"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(626, 11)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(221, 15)
        Me.Label7.TabIndex = 844
        Me.Label7.Text = "Testo degli SMS [Massimo 28 caratteri]"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(330, 11)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(232, 15)
        Me.Label70.TabIndex = 820
        Me.Label70.Text = "Selezione eventi da trasmettere con SMS"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.chkSOS2)
        Me.GroupBox18.Controls.Add(Me.chkPOSIZ2)
        Me.GroupBox18.Controls.Add(Me.chkMOVE2)
        Me.GroupBox18.Controls.Add(Me.chkMOVEON2)
        Me.GroupBox18.Controls.Add(Me.chkOUT2)
        Me.GroupBox18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(325, 118)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(279, 74)
        Me.GroupBox18.TabIndex = 793
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "SMS per telefono Utente 2"
        '
        'chkSOS2
        '
        Me.chkSOS2.AutoSize = True
        Me.chkSOS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSOS2.ForeColor = System.Drawing.Color.Black
        Me.chkSOS2.Location = New System.Drawing.Point(9, 17)
        Me.chkSOS2.Name = "chkSOS2"
        Me.chkSOS2.Size = New System.Drawing.Size(48, 17)
        Me.chkSOS2.TabIndex = 181
        Me.chkSOS2.Text = "SOS"
        Me.chkSOS2.UseVisualStyleBackColor = True
        '
        'chkPOSIZ2
        '
        Me.chkPOSIZ2.AutoSize = True
        Me.chkPOSIZ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPOSIZ2.ForeColor = System.Drawing.Color.Black
        Me.chkPOSIZ2.Location = New System.Drawing.Point(126, 34)
        Me.chkPOSIZ2.Name = "chkPOSIZ2"
        Me.chkPOSIZ2.Size = New System.Drawing.Size(84, 17)
        Me.chkPOSIZ2.TabIndex = 187
        Me.chkPOSIZ2.Text = "POSIZIONE"
        Me.chkPOSIZ2.UseVisualStyleBackColor = True
        '
        'chkMOVE2
        '
        Me.chkMOVE2.AutoSize = True
        Me.chkMOVE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMOVE2.ForeColor = System.Drawing.Color.Black
        Me.chkMOVE2.Location = New System.Drawing.Point(9, 34)
        Me.chkMOVE2.Name = "chkMOVE2"
        Me.chkMOVE2.Size = New System.Drawing.Size(92, 17)
        Me.chkMOVE2.TabIndex = 188
        Me.chkMOVE2.Text = "MOVIMENTO"
        Me.chkMOVE2.UseVisualStyleBackColor = True
        '
        'chkMOVEON2
        '
        Me.chkMOVEON2.AutoSize = True
        Me.chkMOVEON2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMOVEON2.ForeColor = System.Drawing.Color.Black
        Me.chkMOVEON2.Location = New System.Drawing.Point(126, 17)
        Me.chkMOVEON2.Name = "chkMOVEON2"
        Me.chkMOVEON2.Size = New System.Drawing.Size(133, 17)
        Me.chkMOVEON2.TabIndex = 805
        Me.chkMOVEON2.Text = "START PARK CHECK"
        Me.chkMOVEON2.UseVisualStyleBackColor = True
        '
        'chkOUT2
        '
        Me.chkOUT2.AutoSize = True
        Me.chkOUT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOUT2.ForeColor = System.Drawing.Color.Black
        Me.chkOUT2.Location = New System.Drawing.Point(9, 51)
        Me.chkOUT2.Name = "chkOUT2"
        Me.chkOUT2.Size = New System.Drawing.Size(91, 17)
        Me.chkOUT2.TabIndex = 812
        Me.chkOUT2.Text = "FUORI AREA"
        Me.chkOUT2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.chkSOS1)
        Me.GroupBox13.Controls.Add(Me.chkPOSIZ1)
        Me.GroupBox13.Controls.Add(Me.chkMOVE1)
        Me.GroupBox13.Controls.Add(Me.chkMOVEON1)
        Me.GroupBox13.Controls.Add(Me.chkOUT1)
        Me.GroupBox13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(325, 37)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(279, 74)
        Me.GroupBox13.TabIndex = 793
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "SMS per telefono Utente 1"
        '
        'chkSOS1
        '
        Me.chkSOS1.AutoSize = True
        Me.chkSOS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSOS1.ForeColor = System.Drawing.Color.Black
        Me.chkSOS1.Location = New System.Drawing.Point(8, 17)
        Me.chkSOS1.Name = "chkSOS1"
        Me.chkSOS1.Size = New System.Drawing.Size(48, 17)
        Me.chkSOS1.TabIndex = 172
        Me.chkSOS1.Text = "SOS"
        Me.chkSOS1.UseVisualStyleBackColor = True
        '
        'chkPOSIZ1
        '
        Me.chkPOSIZ1.AutoSize = True
        Me.chkPOSIZ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPOSIZ1.ForeColor = System.Drawing.Color.Black
        Me.chkPOSIZ1.Location = New System.Drawing.Point(126, 34)
        Me.chkPOSIZ1.Name = "chkPOSIZ1"
        Me.chkPOSIZ1.Size = New System.Drawing.Size(84, 17)
        Me.chkPOSIZ1.TabIndex = 178
        Me.chkPOSIZ1.Text = "POSIZIONE"
        Me.chkPOSIZ1.UseVisualStyleBackColor = True
        '
        'chkMOVE1
        '
        Me.chkMOVE1.AutoSize = True
        Me.chkMOVE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMOVE1.ForeColor = System.Drawing.Color.Black
        Me.chkMOVE1.Location = New System.Drawing.Point(8, 34)
        Me.chkMOVE1.Name = "chkMOVE1"
        Me.chkMOVE1.Size = New System.Drawing.Size(92, 17)
        Me.chkMOVE1.TabIndex = 179
        Me.chkMOVE1.Text = "MOVIMENTO"
        Me.chkMOVE1.UseVisualStyleBackColor = True
        '
        'chkMOVEON1
        '
        Me.chkMOVEON1.AutoSize = True
        Me.chkMOVEON1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMOVEON1.ForeColor = System.Drawing.Color.Black
        Me.chkMOVEON1.Location = New System.Drawing.Point(126, 17)
        Me.chkMOVEON1.Name = "chkMOVEON1"
        Me.chkMOVEON1.Size = New System.Drawing.Size(133, 17)
        Me.chkMOVEON1.TabIndex = 804
        Me.chkMOVEON1.Text = "START PARK CHECK"
        Me.chkMOVEON1.UseVisualStyleBackColor = True
        '
        'chkOUT1
        '
        Me.chkOUT1.AutoSize = True
        Me.chkOUT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOUT1.ForeColor = System.Drawing.Color.Black
        Me.chkOUT1.Location = New System.Drawing.Point(8, 51)
        Me.chkOUT1.Name = "chkOUT1"
        Me.chkOUT1.Size = New System.Drawing.Size(91, 17)
        Me.chkOUT1.TabIndex = 811
        Me.chkOUT1.Text = "FUORI AREA"
        Me.chkOUT1.UseVisualStyleBackColor = True
        '
        'txtNameDevice
        '
        Me.txtNameDevice.BackColor = System.Drawing.Color.White
        Me.txtNameDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNameDevice.ForeColor = System.Drawing.Color.Black
        Me.txtNameDevice.Location = New System.Drawing.Point(154, 30)
        Me.txtNameDevice.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNameDevice.MaxLength = 19
        Me.txtNameDevice.Name = "txtNameDevice"
        Me.txtNameDevice.Size = New System.Drawing.Size(150, 21)
        Me.txtNameDevice.TabIndex = 168
        Me.txtNameDevice.Tag = "4"
        Me.txtNameDevice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNameDevice, "Max 18 caratteri")
        '
        'txtPULS3
        '
        Me.txtPULS3.BackColor = System.Drawing.Color.White
        Me.txtPULS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPULS3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPULS3.Location = New System.Drawing.Point(718, 143)
        Me.txtPULS3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPULS3.MaxLength = 29
        Me.txtPULS3.Name = "txtPULS3"
        Me.txtPULS3.Size = New System.Drawing.Size(208, 21)
        Me.txtPULS3.TabIndex = 200
        Me.txtPULS3.Tag = "4"
        Me.txtPULS3.Text = "Controllo parcheggio attivato "
        Me.txtPULS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPULS3, "Max 28 caratteri")
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(6, 33)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(119, 15)
        Me.Label179.TabIndex = 169
        Me.Label179.Text = "Nick Name per SMS"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(6, 64)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(159, 15)
        Me.Label89.TabIndex = 117
        Me.Label89.Text = "Password SMS di comando"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPswSMS
        '
        Me.txtPswSMS.BackColor = System.Drawing.Color.White
        Me.txtPswSMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPswSMS.ForeColor = System.Drawing.Color.Black
        Me.txtPswSMS.Location = New System.Drawing.Point(214, 61)
        Me.txtPswSMS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPswSMS.MaxLength = 6
        Me.txtPswSMS.Name = "txtPswSMS"
        Me.txtPswSMS.Size = New System.Drawing.Size(90, 21)
        Me.txtPswSMS.TabIndex = 806
        Me.txtPswSMS.Tag = "4"
        Me.txtPswSMS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPswSMS, "Pin di 5 caratteri numerici")
        '
        'txtPOSITION
        '
        Me.txtPOSITION.BackColor = System.Drawing.Color.White
        Me.txtPOSITION.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOSITION.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPOSITION.Location = New System.Drawing.Point(718, 168)
        Me.txtPOSITION.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPOSITION.MaxLength = 29
        Me.txtPOSITION.Name = "txtPOSITION"
        Me.txtPOSITION.Size = New System.Drawing.Size(208, 21)
        Me.txtPOSITION.TabIndex = 190
        Me.txtPOSITION.Tag = "4"
        Me.txtPOSITION.Text = "Posizione"
        Me.txtPOSITION.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPOSITION, "Max 28 caratteri")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(625, 95)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 15)
        Me.Label3.TabIndex = 813
        Me.Label3.Text = "Fuori Area"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMANGROUND
        '
        Me.txtMANGROUND.BackColor = System.Drawing.Color.White
        Me.txtMANGROUND.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMANGROUND.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtMANGROUND.Location = New System.Drawing.Point(718, 118)
        Me.txtMANGROUND.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMANGROUND.MaxLength = 29
        Me.txtMANGROUND.Name = "txtMANGROUND"
        Me.txtMANGROUND.Size = New System.Drawing.Size(208, 21)
        Me.txtMANGROUND.TabIndex = 192
        Me.txtMANGROUND.Tag = "4"
        Me.txtMANGROUND.Text = "ALLARME UOMO A TERRA! "
        Me.txtMANGROUND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtMANGROUND, "Max 28 caratteri")
        '
        'txtPULS2
        '
        Me.txtPULS2.BackColor = System.Drawing.Color.White
        Me.txtPULS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPULS2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPULS2.Location = New System.Drawing.Point(718, 68)
        Me.txtPULS2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPULS2.MaxLength = 29
        Me.txtPULS2.Name = "txtPULS2"
        Me.txtPULS2.Size = New System.Drawing.Size(208, 21)
        Me.txtPULS2.TabIndex = 198
        Me.txtPULS2.Tag = "4"
        Me.txtPULS2.Text = "MOVIMENTO IMPREVISTO!"
        Me.txtPULS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPULS2, "Max 28 caratteri")
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.BackColor = System.Drawing.Color.Transparent
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Location = New System.Drawing.Point(625, 145)
        Me.Label210.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(70, 15)
        Me.Label210.TabIndex = 201
        Me.Label210.Text = "Parcheggio"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(625, 120)
        Me.Label205.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(83, 15)
        Me.Label205.TabIndex = 193
        Me.Label205.Text = "Uomo a Terra"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSOS
        '
        Me.txtSOS.BackColor = System.Drawing.Color.White
        Me.txtSOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSOS.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSOS.Location = New System.Drawing.Point(718, 43)
        Me.txtSOS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSOS.MaxLength = 29
        Me.txtSOS.Name = "txtSOS"
        Me.txtSOS.Size = New System.Drawing.Size(208, 21)
        Me.txtSOS.TabIndex = 178
        Me.txtSOS.Tag = "4"
        Me.txtSOS.Text = "ALLARME SOS!"
        Me.txtSOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSOS, "Max 28 caratteri")
        '
        'txtTRACKON
        '
        Me.txtTRACKON.BackColor = System.Drawing.Color.White
        Me.txtTRACKON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTRACKON.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTRACKON.Location = New System.Drawing.Point(718, 93)
        Me.txtTRACKON.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTRACKON.MaxLength = 29
        Me.txtTRACKON.Name = "txtTRACKON"
        Me.txtTRACKON.Size = New System.Drawing.Size(208, 21)
        Me.txtTRACKON.TabIndex = 186
        Me.txtTRACKON.Tag = "4"
        Me.txtTRACKON.Text = "ALLARME FUORI AREA!"
        Me.txtTRACKON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTRACKON, "Max 28 caratteri")
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(625, 70)
        Me.Label211.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(68, 15)
        Me.Label211.TabIndex = 199
        Me.Label211.Text = "Movimento"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Location = New System.Drawing.Point(625, 170)
        Me.Label206.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(61, 15)
        Me.Label206.TabIndex = 191
        Me.Label206.Text = "Posizione"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(625, 45)
        Me.Label198.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(83, 15)
        Me.Label198.TabIndex = 179
        Me.Label198.Text = "SOS generico"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkMOVEOFF2
        '
        Me.chkMOVEOFF2.AutoSize = True
        Me.chkMOVEOFF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMOVEOFF2.Location = New System.Drawing.Point(76, 477)
        Me.chkMOVEOFF2.Name = "chkMOVEOFF2"
        Me.chkMOVEOFF2.Size = New System.Drawing.Size(126, 17)
        Me.chkMOVEOFF2.TabIndex = 810
        Me.chkMOVEOFF2.Text = "STOP PARK CHECK"
        Me.chkMOVEOFF2.UseVisualStyleBackColor = True
        '
        'chkMOVEOFF1
        '
        Me.chkMOVEOFF1.AutoSize = True
        Me.chkMOVEOFF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMOVEOFF1.Location = New System.Drawing.Point(76, 457)
        Me.chkMOVEOFF1.Name = "chkMOVEOFF1"
        Me.chkMOVEOFF1.Size = New System.Drawing.Size(126, 17)
        Me.chkMOVEOFF1.TabIndex = 809
        Me.chkMOVEOFF1.Text = "STOP PARK CHECK"
        Me.chkMOVEOFF1.UseVisualStyleBackColor = True
        '
        'txtCHECK
        '
        Me.txtCHECK.BackColor = System.Drawing.Color.White
        Me.txtCHECK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCHECK.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCHECK.Location = New System.Drawing.Point(61, 495)
        Me.txtCHECK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCHECK.MaxLength = 29
        Me.txtCHECK.Name = "txtCHECK"
        Me.txtCHECK.Size = New System.Drawing.Size(190, 21)
        Me.txtCHECK.TabIndex = 180
        Me.txtCHECK.Text = "Prova Trasmissione"
        Me.txtCHECK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCHECK, "Max 28 caratteri")
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label199.Location = New System.Drawing.Point(24, 499)
        Me.Label199.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(30, 15)
        Me.Label199.TabIndex = 181
        Me.Label199.Text = "Test"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.PowderBlue
        Me.GroupBox12.Controls.Add(Me.txtToModem)
        Me.GroupBox12.Controls.Add(Me.chkCrLf)
        Me.GroupBox12.Controls.Add(Me.btnLoopON)
        Me.GroupBox12.Controls.Add(Me.btnSndToModem)
        Me.GroupBox12.Controls.Add(Me.btnCallServer)
        Me.GroupBox12.Controls.Add(Me.btnSleepOFF)
        Me.GroupBox12.Controls.Add(Me.btnCloseServer)
        Me.GroupBox12.Controls.Add(Me.btnSleepON)
        Me.GroupBox12.Controls.Add(Me.btnCriptaFile)
        Me.GroupBox12.Controls.Add(Me.btnLoopOFF)
        Me.GroupBox12.Controls.Add(Me.btnResetModem)
        Me.GroupBox12.Controls.Add(Me.btnTranspOFF)
        Me.GroupBox12.Controls.Add(Me.btnTranspON)
        Me.GroupBox12.Location = New System.Drawing.Point(21, 251)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(248, 198)
        Me.GroupBox12.TabIndex = 812
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Debug GPRS"
        '
        'txtToModem
        '
        Me.txtToModem.Location = New System.Drawing.Point(10, 175)
        Me.txtToModem.Name = "txtToModem"
        Me.txtToModem.Size = New System.Drawing.Size(224, 21)
        Me.txtToModem.TabIndex = 805
        '
        'chkCrLf
        '
        Me.chkCrLf.AutoSize = True
        Me.chkCrLf.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCrLf.Checked = True
        Me.chkCrLf.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCrLf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCrLf.Location = New System.Drawing.Point(131, 154)
        Me.chkCrLf.Name = "chkCrLf"
        Me.chkCrLf.Size = New System.Drawing.Size(50, 17)
        Me.chkCrLf.TabIndex = 788
        Me.chkCrLf.Text = "CrLf"
        Me.chkCrLf.UseVisualStyleBackColor = True
        '
        'btnLoopON
        '
        Me.btnLoopON.BackColor = System.Drawing.Color.Gainsboro
        Me.btnLoopON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLoopON.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnLoopON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnLoopON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnLoopON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoopON.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoopON.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLoopON.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoopON.Location = New System.Drawing.Point(9, 21)
        Me.btnLoopON.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnLoopON.Name = "btnLoopON"
        Me.btnLoopON.Size = New System.Drawing.Size(87, 22)
        Me.btnLoopON.TabIndex = 797
        Me.btnLoopON.Text = "LOOP ON"
        Me.btnLoopON.UseVisualStyleBackColor = False
        '
        'btnSndToModem
        '
        Me.btnSndToModem.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSndToModem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSndToModem.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSndToModem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSndToModem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnSndToModem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSndToModem.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSndToModem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSndToModem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSndToModem.Location = New System.Drawing.Point(9, 151)
        Me.btnSndToModem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSndToModem.Name = "btnSndToModem"
        Me.btnSndToModem.Size = New System.Drawing.Size(95, 22)
        Me.btnSndToModem.TabIndex = 806
        Me.btnSndToModem.Text = "Send"
        Me.btnSndToModem.UseVisualStyleBackColor = False
        '
        'btnCallServer
        '
        Me.btnCallServer.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCallServer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCallServer.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCallServer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCallServer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCallServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCallServer.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCallServer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCallServer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCallServer.Location = New System.Drawing.Point(9, 124)
        Me.btnCallServer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCallServer.Name = "btnCallServer"
        Me.btnCallServer.Size = New System.Drawing.Size(87, 22)
        Me.btnCallServer.TabIndex = 801
        Me.btnCallServer.Text = "CALL SERVER"
        Me.btnCallServer.UseVisualStyleBackColor = False
        '
        'btnSleepOFF
        '
        Me.btnSleepOFF.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSleepOFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSleepOFF.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSleepOFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSleepOFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnSleepOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSleepOFF.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSleepOFF.ForeColor = System.Drawing.Color.MidnightBlue
    End Sub


End Class
