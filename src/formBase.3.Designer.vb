Partial Class formBase
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label116.TabIndex = 163
        Me.Label116.Text = "Filtro Rilevamento Movimento"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(14, 40)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "IDENT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRetryCacheVeloce
        '
        Me.txtRetryCacheVeloce.BackColor = System.Drawing.Color.White
        Me.txtRetryCacheVeloce.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetryCacheVeloce.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRetryCacheVeloce.Location = New System.Drawing.Point(714, 8)
        Me.txtRetryCacheVeloce.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRetryCacheVeloce.MaxLength = 2
        Me.txtRetryCacheVeloce.Name = "txtRetryCacheVeloce"
        Me.txtRetryCacheVeloce.Size = New System.Drawing.Size(61, 22)
        Me.txtRetryCacheVeloce.TabIndex = 142
        Me.txtRetryCacheVeloce.Tag = "2"
        Me.txtRetryCacheVeloce.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRetryCacheVeloce, "1 .. 20")
        '
        'txtIdProduct
        '
        Me.txtIdProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtIdProduct.Location = New System.Drawing.Point(141, 38)
        Me.txtIdProduct.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIdProduct.MaxLength = 8
        Me.txtIdProduct.Name = "txtIdProduct"
        Me.txtIdProduct.Size = New System.Drawing.Size(153, 21)
        Me.txtIdProduct.TabIndex = 183
        Me.txtIdProduct.Tag = "2"
        Me.txtIdProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label42.Location = New System.Drawing.Point(14, 72)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(114, 17)
        Me.Label42.TabIndex = 121
        Me.Label42.Text = "Data Produzione"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHwVersion
        '
        Me.txtHwVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHwVersion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtHwVersion.Location = New System.Drawing.Point(248, 109)
        Me.txtHwVersion.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtHwVersion.MaxLength = 4
        Me.txtHwVersion.Name = "txtHwVersion"
        Me.txtHwVersion.Size = New System.Drawing.Size(46, 21)
        Me.txtHwVersion.TabIndex = 855
        Me.txtHwVersion.Text = "0"
        Me.txtHwVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDataProduct
        '
        Me.txtDataProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDataProduct.Location = New System.Drawing.Point(141, 70)
        Me.txtDataProduct.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDataProduct.MaxLength = 15
        Me.txtDataProduct.Name = "txtDataProduct"
        Me.txtDataProduct.Size = New System.Drawing.Size(153, 21)
        Me.txtDataProduct.TabIndex = 120
        Me.txtDataProduct.Tag = "2"
        Me.txtDataProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtReset
        '
        Me.txtReset.BackColor = System.Drawing.Color.White
        Me.txtReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReset.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtReset.Location = New System.Drawing.Point(714, 37)
        Me.txtReset.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtReset.MaxLength = 3
        Me.txtReset.Name = "txtReset"
        Me.txtReset.Size = New System.Drawing.Size(61, 22)
        Me.txtReset.TabIndex = 160
        Me.txtReset.Tag = "2"
        Me.txtReset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtReset, "5 .. 60 sec")
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label117.Location = New System.Drawing.Point(381, 40)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(301, 16)
        Me.Label117.TabIndex = 161
        Me.Label117.Text = "Tempo di Attesa prima di Reset Modem [tip. 10 s]"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label155.Location = New System.Drawing.Point(174, 111)
        Me.Label155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(64, 17)
        Me.Label155.TabIndex = 854
        Me.Label155.Text = "Vers. Hw"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFwVersion
        '
        Me.txtFwVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFwVersion.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtFwVersion.Location = New System.Drawing.Point(117, 132)
        Me.txtFwVersion.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFwVersion.MaxLength = 4
        Me.txtFwVersion.Name = "txtFwVersion"
        Me.txtFwVersion.Size = New System.Drawing.Size(48, 21)
        Me.txtFwVersion.TabIndex = 851
        Me.txtFwVersion.Text = "0"
        Me.txtFwVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label153.Location = New System.Drawing.Point(14, 134)
        Me.Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(62, 17)
        Me.Label153.TabIndex = 850
        Me.Label153.Text = "Vers. Fw"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRelease
        '
        Me.txtRelease.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRelease.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRelease.Location = New System.Drawing.Point(248, 132)
        Me.txtRelease.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRelease.MaxLength = 4
        Me.txtRelease.Name = "txtRelease"
        Me.txtRelease.Size = New System.Drawing.Size(46, 21)
        Me.txtRelease.TabIndex = 853
        Me.txtRelease.Text = "0"
        Me.txtRelease.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label154.Location = New System.Drawing.Point(181, 133)
        Me.Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(54, 17)
        Me.Label154.TabIndex = 852
        Me.Label154.Text = "Rel. Fw"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(13, 111)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(78, 17)
        Me.Label125.TabIndex = 848
        Me.Label125.Text = "N° Pulsanti"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInputNumber
        '
        Me.txtInputNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInputNumber.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtInputNumber.Location = New System.Drawing.Point(117, 109)
        Me.txtInputNumber.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtInputNumber.MaxLength = 3
        Me.txtInputNumber.Name = "txtInputNumber"
        Me.txtInputNumber.Size = New System.Drawing.Size(48, 21)
        Me.txtInputNumber.TabIndex = 849
        Me.txtInputNumber.Text = "2"
        Me.txtInputNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Param2
        '
        Me.Param2.Controls.Add(Me.pnlProduct1)
        Me.Param2.Location = New System.Drawing.Point(4, 26)
        Me.Param2.Margin = New System.Windows.Forms.Padding(4)
        Me.Param2.Name = "Param2"
        Me.Param2.Padding = New System.Windows.Forms.Padding(4)
        Me.Param2.Size = New System.Drawing.Size(954, 431)
        Me.Param2.TabIndex = 1
        Me.Param2.Text = " Parametri di default "
        Me.Param2.UseVisualStyleBackColor = True
        '
        'pnlProduct1
        '
        Me.pnlProduct1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlProduct1.BackColor = System.Drawing.Color.Transparent
        Me.pnlProduct1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlProduct1.Controls.Add(Me.Label99)
        Me.pnlProduct1.Controls.Add(Me.Label36)
        Me.pnlProduct1.Controls.Add(Me.Label156)
        Me.pnlProduct1.Controls.Add(Me.txtIntervallo)
        Me.pnlProduct1.Controls.Add(Me.Label163)
        Me.pnlProduct1.Controls.Add(Me.Label136)
        Me.pnlProduct1.Controls.Add(Me.lblchk4)
        Me.pnlProduct1.Controls.Add(Me.chkVibraTapTap)
        Me.pnlProduct1.Controls.Add(Me.Label162)
        Me.pnlProduct1.Controls.Add(Me.Label111)
        Me.pnlProduct1.Controls.Add(Me.txtNextCommand)
        Me.pnlProduct1.Controls.Add(Me.txtLoopModem)
        Me.pnlProduct1.Controls.Add(Me.GroupBox9)
        Me.pnlProduct1.Controls.Add(Me.lblchk1)
        Me.pnlProduct1.Controls.Add(Me.Label83)
        Me.pnlProduct1.Controls.Add(Me.Label79)
        Me.pnlProduct1.Controls.Add(Me.Label78)
        Me.pnlProduct1.Controls.Add(Me.txtGps4)
        Me.pnlProduct1.Controls.Add(Me.Label243)
        Me.pnlProduct1.Controls.Add(Me.txtGps5)
        Me.pnlProduct1.Controls.Add(Me.Label242)
        Me.pnlProduct1.Controls.Add(Me.txtGps6)
        Me.pnlProduct1.Controls.Add(Me.Label239)
        Me.pnlProduct1.Controls.Add(Me.txtGps9)
        Me.pnlProduct1.Controls.Add(Me.Label247)
        Me.pnlProduct1.Controls.Add(Me.Label66)
        Me.pnlProduct1.Controls.Add(Me.Label245)
        Me.pnlProduct1.Controls.Add(Me.cbModel)
        Me.pnlProduct1.Controls.Add(Me.txtGps7)
        Me.pnlProduct1.Controls.Add(Me.txtGps1)
        Me.pnlProduct1.Controls.Add(Me.txtGps8)
        Me.pnlProduct1.Controls.Add(Me.Label240)
        Me.pnlProduct1.Controls.Add(Me.Label246)
        Me.pnlProduct1.Controls.Add(Me.Label30)
        Me.pnlProduct1.Controls.Add(Me.Label65)
        Me.pnlProduct1.Controls.Add(Me.chkNoLed)
        Me.pnlProduct1.Controls.Add(Me.txtGps2)
        Me.pnlProduct1.Controls.Add(Me.chkFeedToggle)
        Me.pnlProduct1.Controls.Add(Me.Label241)
        Me.pnlProduct1.Controls.Add(Me.chkRiarmaVita)
        Me.pnlProduct1.Controls.Add(Me.Label33)
        Me.pnlProduct1.Controls.Add(Me.chkOut)
        Me.pnlProduct1.Controls.Add(Me.txtGps3)
        Me.pnlProduct1.Controls.Add(Me.chkMove)
        Me.pnlProduct1.Controls.Add(Me.Label32)
        Me.pnlProduct1.Controls.Add(Me.Label147)
        Me.pnlProduct1.Controls.Add(Me.Label244)
        Me.pnlProduct1.Controls.Add(Me.Label146)
        Me.pnlProduct1.Controls.Add(Me.Label144)
        Me.pnlProduct1.Controls.Add(Me.Label143)
        Me.pnlProduct1.Controls.Add(Me.Label142)
        Me.pnlProduct1.Controls.Add(Me.Label44)
        Me.pnlProduct1.Controls.Add(Me.Label43)
        Me.pnlProduct1.Controls.Add(Me.txtTimeReboot)
        Me.pnlProduct1.Controls.Add(Me.txtGreenToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.txtGreenOnToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.txtGreenOffToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.Label139)
        Me.pnlProduct1.Controls.Add(Me.Label138)
        Me.pnlProduct1.Controls.Add(Me.Label137)
        Me.pnlProduct1.Controls.Add(Me.Label135)
        Me.pnlProduct1.Controls.Add(Me.Label134)
        Me.pnlProduct1.Controls.Add(Me.Label133)
        Me.pnlProduct1.Controls.Add(Me.Label132)
        Me.pnlProduct1.Controls.Add(Me.txtBeepOn)
        Me.pnlProduct1.Controls.Add(Me.Label106)
        Me.pnlProduct1.Controls.Add(Me.Label149)
        Me.pnlProduct1.Controls.Add(Me.txtVersionProduct)
        Me.pnlProduct1.Controls.Add(Me.cbBanda)
        Me.pnlProduct1.Controls.Add(Me.Label2)
        Me.pnlProduct1.Controls.Add(Me.txtRipristino)
        Me.pnlProduct1.Controls.Add(Me.Label76)
        Me.pnlProduct1.Controls.Add(Me.txtInManGround)
        Me.pnlProduct1.Controls.Add(Me.Label75)
        Me.pnlProduct1.Controls.Add(Me.txtInService)
        Me.pnlProduct1.Controls.Add(Me.Label74)
        Me.pnlProduct1.Controls.Add(Me.txtGreenOffservice)
        Me.pnlProduct1.Controls.Add(Me.Label67)
        Me.pnlProduct1.Controls.Add(Me.txtToggleP2P3)
        Me.pnlProduct1.Controls.Add(Me.Label49)
        Me.pnlProduct1.Controls.Add(Me.txtFilterSmall)
        Me.pnlProduct1.Controls.Add(Me.Label53)
        Me.pnlProduct1.Controls.Add(Me.Label54)
        Me.pnlProduct1.Controls.Add(Me.txtDoubleClickTime)
        Me.pnlProduct1.Controls.Add(Me.Label55)
        Me.pnlProduct1.Controls.Add(Me.txtFliccker)
        Me.pnlProduct1.Controls.Add(Me.Label56)
        Me.pnlProduct1.Controls.Add(Me.Label57)
        Me.pnlProduct1.Controls.Add(Me.Label58)
        Me.pnlProduct1.Controls.Add(Me.Label60)
        Me.pnlProduct1.Controls.Add(Me.txtRedOnPreAll)
        Me.pnlProduct1.Controls.Add(Me.Label38)
        Me.pnlProduct1.Controls.Add(Me.txtGreenONservice)
        Me.pnlProduct1.Controls.Add(Me.Label39)
        Me.pnlProduct1.Controls.Add(Me.txtRedOffPreAll)
        Me.pnlProduct1.Controls.Add(Me.Label40)
        Me.pnlProduct1.Controls.Add(Me.txtGreenToggleP1P4)
        Me.pnlProduct1.Controls.Add(Me.Label48)
        Me.pnlProduct1.Location = New System.Drawing.Point(7, 4)
        Me.pnlProduct1.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlProduct1.Name = "pnlProduct1"
        Me.pnlProduct1.Size = New System.Drawing.Size(946, 428)
        Me.pnlProduct1.TabIndex = 787
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label99.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.Location = New System.Drawing.Point(873, 231)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(27, 13)
        Me.Label99.TabIndex = 867
        Me.Label99.Text = "[2 s]"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.Location = New System.Drawing.Point(876, 74)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 13)
        Me.Label36.TabIndex = 866
        Me.Label36.Text = "20 s"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label156.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label156.Location = New System.Drawing.Point(897, 386)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(33, 13)
        Me.Label156.TabIndex = 819
        Me.Label156.Text = "300 s"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIntervallo
        '
        Me.txtIntervallo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntervallo.Location = New System.Drawing.Point(807, 227)
        Me.txtIntervallo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIntervallo.MaxLength = 6
        Me.txtIntervallo.Name = "txtIntervallo"
        Me.txtIntervallo.Size = New System.Drawing.Size(63, 20)
        Me.txtIntervallo.TabIndex = 864
        Me.txtIntervallo.Tag = "2"
        Me.txtIntervallo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIntervallo, "1..10 secondi")
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(438, 229)
        Me.Label163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(250, 13)
        Me.Label163.TabIndex = 863
        Me.Label163.Text = "Intervallo tra lampeggi di pocket operativo [secondi]"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Enabled = False
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label136.Location = New System.Drawing.Point(768, 15)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(55, 17)
        Me.Label136.TabIndex = 862
        Me.Label136.Text = "Quarzo"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblchk4
        '
        Me.lblchk4.AutoSize = True
        Me.lblchk4.BackColor = System.Drawing.Color.Transparent
        Me.lblchk4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchk4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblchk4.Location = New System.Drawing.Point(15, 403)
        Me.lblchk4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblchk4.Name = "lblchk4"
        Me.lblchk4.Size = New System.Drawing.Size(335, 15)
        Me.lblchk4.TabIndex = 796
        Me.lblchk4.Text = "Tempo di mantenimento dello stesso IP [secondi, tipico 600]"
        Me.lblchk4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkVibraTapTap
        '
        Me.chkVibraTapTap.AutoSize = True
        Me.chkVibraTapTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVibraTapTap.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkVibraTapTap.Location = New System.Drawing.Point(414, 303)
        Me.chkVibraTapTap.Margin = New System.Windows.Forms.Padding(4)
        Me.chkVibraTapTap.Name = "chkVibraTapTap"
        Me.chkVibraTapTap.Size = New System.Drawing.Size(207, 19)
        Me.chkVibraTapTap.TabIndex = 852
        Me.chkVibraTapTap.Text = "Rilevamento Percussione Guscio"
        Me.chkVibraTapTap.UseVisualStyleBackColor = True
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label162.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label162.Location = New System.Drawing.Point(352, 126)
        Me.Label162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(47, 13)
        Me.Label162.TabIndex = 861
        Me.Label162.Text = "[100 ms]"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label111.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label111.Location = New System.Drawing.Point(897, 347)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(33, 13)
        Me.Label111.TabIndex = 818
        Me.Label111.Text = "300 s"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNextCommand
        '
        Me.txtNextCommand.BackColor = System.Drawing.Color.White
        Me.txtNextCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNextCommand.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNextCommand.Location = New System.Drawing.Point(403, 400)
        Me.txtNextCommand.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNextCommand.MaxLength = 6
        Me.txtNextCommand.Name = "txtNextCommand"
        Me.txtNextCommand.Size = New System.Drawing.Size(68, 21)
        Me.txtNextCommand.TabIndex = 164
        Me.txtNextCommand.Tag = "3"
        Me.txtNextCommand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNextCommand, "30 .. 43200 secondi")
        '
        'txtLoopModem
        '
        Me.txtLoopModem.BackColor = System.Drawing.Color.White
        Me.txtLoopModem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoopModem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLoopModem.Location = New System.Drawing.Point(403, 378)
        Me.txtLoopModem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtLoopModem.MaxLength = 4
        Me.txtLoopModem.Name = "txtLoopModem"
        Me.txtLoopModem.Size = New System.Drawing.Size(68, 21)
        Me.txtLoopModem.TabIndex = 158
        Me.txtLoopModem.Tag = "3"
        Me.txtLoopModem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtLoopModem, "10 .. 600 secondi")
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rbQ2)
        Me.GroupBox9.Controls.Add(Me.rbQ1)
        Me.GroupBox9.Enabled = False
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox9.Location = New System.Drawing.Point(830, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(105, 32)
        Me.GroupBox9.TabIndex = 859
        Me.GroupBox9.TabStop = False
        '
        'rbQ2
        '
        Me.rbQ2.AutoSize = True
        Me.rbQ2.Enabled = False
        Me.rbQ2.Location = New System.Drawing.Point(58, 11)
        Me.rbQ2.Name = "rbQ2"
        Me.rbQ2.Size = New System.Drawing.Size(33, 20)
        Me.rbQ2.TabIndex = 858
        Me.rbQ2.Text = "2"
        Me.rbQ2.UseVisualStyleBackColor = True
        '
        'rbQ1
        '
        Me.rbQ1.AutoSize = True
        Me.rbQ1.Checked = True
        Me.rbQ1.Enabled = False
        Me.rbQ1.Location = New System.Drawing.Point(20, 11)
        Me.rbQ1.Name = "rbQ1"
        Me.rbQ1.Size = New System.Drawing.Size(33, 20)
        Me.rbQ1.TabIndex = 857
        Me.rbQ1.TabStop = True
        Me.rbQ1.Text = "1"
        Me.rbQ1.UseVisualStyleBackColor = True
        '
        'lblchk1
        '
        Me.lblchk1.AutoSize = True
        Me.lblchk1.BackColor = System.Drawing.Color.Transparent
        Me.lblchk1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchk1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblchk1.Location = New System.Drawing.Point(15, 382)
        Me.lblchk1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblchk1.Name = "lblchk1"
        Me.lblchk1.Size = New System.Drawing.Size(274, 15)
        Me.lblchk1.TabIndex = 159
        Me.lblchk1.Text = "Intervallo check stato modem [secondi, tipico=20]"
        Me.lblchk1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label83.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label83.Location = New System.Drawing.Point(897, 405)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(21, 13)
        Me.Label83.TabIndex = 813
        Me.Label83.Text = "5 s"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label79.Location = New System.Drawing.Point(897, 366)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(33, 13)
        Me.Label79.TabIndex = 817
        Me.Label79.Text = "360 s"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label78.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label78.Location = New System.Drawing.Point(897, 327)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(33, 13)
        Me.Label78.TabIndex = 816
        Me.Label78.Text = "300 s"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGps4
        '
        Me.txtGps4.BackColor = System.Drawing.Color.White
        Me.txtGps4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps4.Location = New System.Drawing.Point(314, 348)
        Me.txtGps4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps4.MaxLength = 6
        Me.txtGps4.Name = "txtGps4"
        Me.txtGps4.Size = New System.Drawing.Size(59, 21)
        Me.txtGps4.TabIndex = 219
        Me.txtGps4.Tag = "2"
        Me.txtGps4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label243.Location = New System.Drawing.Point(517, 326)
        Me.Label243.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(257, 15)
        Me.Label243.TabIndex = 220
        Me.Label243.Text = "Tempo tipico GPS ON senza caricabatteria (s)"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGps5
        '
        Me.txtGps5.BackColor = System.Drawing.Color.White
        Me.txtGps5.Enabled = False
        Me.txtGps5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps5.Location = New System.Drawing.Point(834, 323)
        Me.txtGps5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps5.MaxLength = 6
        Me.txtGps5.Name = "txtGps5"
        Me.txtGps5.Size = New System.Drawing.Size(63, 21)
        Me.txtGps5.TabIndex = 221
        Me.txtGps5.Tag = "2"
        Me.txtGps5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label242.Location = New System.Drawing.Point(517, 345)
        Me.Label242.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(265, 15)
        Me.Label242.TabIndex = 222
        Me.Label242.Text = "Tempo tipico GPS OFF senza caricabatteria  (s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGps6
        '
        Me.txtGps6.BackColor = System.Drawing.Color.White
        Me.txtGps6.Enabled = False
        Me.txtGps6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps6.Location = New System.Drawing.Point(834, 342)
        Me.txtGps6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps6.MaxLength = 6
        Me.txtGps6.Name = "txtGps6"
        Me.txtGps6.Size = New System.Drawing.Size(63, 21)
        Me.txtGps6.TabIndex = 223
        Me.txtGps6.Tag = "2"
        Me.txtGps6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label239.Location = New System.Drawing.Point(12, 291)
        Me.Label239.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(285, 15)
        Me.Label239.TabIndex = 212
        Me.Label239.Text = "Max. num. messaggi consec. per set Fix non valido"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGps9
        '
        Me.txtGps9.BackColor = System.Drawing.Color.White
        Me.txtGps9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps9.Location = New System.Drawing.Point(834, 401)
        Me.txtGps9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps9.MaxLength = 6
        Me.txtGps9.Name = "txtGps9"
        Me.txtGps9.Size = New System.Drawing.Size(63, 21)
        Me.txtGps9.TabIndex = 229
        Me.txtGps9.Tag = "2"
        Me.txtGps9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label247.Location = New System.Drawing.Point(517, 364)
        Me.Label247.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(290, 15)
        Me.Label247.TabIndex = 224
        Me.Label247.Text = "Max. tempo di PKT fermo per spegnimento GPS  (s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label66.Location = New System.Drawing.Point(373, 352)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(39, 13)
        Me.Label66.TabIndex = 815
        Me.Label66.Text = "7200 s"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label245.Location = New System.Drawing.Point(517, 403)
        Me.Label245.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(280, 15)
        Me.Label245.TabIndex = 228
        Me.Label245.Text = "Tempo pressione Tasti 2 e 3 per login e logout  (s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbModel
        '
        Me.cbModel.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModel.FormattingEnabled = True
        Me.cbModel.Location = New System.Drawing.Point(66, 11)
        Me.cbModel.Name = "cbModel"
        Me.cbModel.Size = New System.Drawing.Size(307, 22)
        Me.cbModel.TabIndex = 847
        '
        'txtGps7
        '
        Me.txtGps7.BackColor = System.Drawing.Color.White
        Me.txtGps7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps7.Location = New System.Drawing.Point(834, 362)
        Me.txtGps7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps7.MaxLength = 6
        Me.txtGps7.Name = "txtGps7"
        Me.txtGps7.Size = New System.Drawing.Size(63, 21)
        Me.txtGps7.TabIndex = 225
        Me.txtGps7.Tag = "2"
        Me.txtGps7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGps1
        '
        Me.txtGps1.BackColor = System.Drawing.Color.White
        Me.txtGps1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps1.Location = New System.Drawing.Point(314, 290)
        Me.txtGps1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps1.MaxLength = 6
        Me.txtGps1.Name = "txtGps1"
        Me.txtGps1.Size = New System.Drawing.Size(59, 21)
        Me.txtGps1.TabIndex = 213
        Me.txtGps1.Tag = "2"
        Me.txtGps1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGps8
        '
        Me.txtGps8.BackColor = System.Drawing.Color.White
        Me.txtGps8.Enabled = False
        Me.txtGps8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps8.Location = New System.Drawing.Point(834, 381)
        Me.txtGps8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps8.MaxLength = 6
        Me.txtGps8.Name = "txtGps8"
        Me.txtGps8.Size = New System.Drawing.Size(63, 21)
        Me.txtGps8.TabIndex = 227
        Me.txtGps8.Tag = "2"
        Me.txtGps8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label240.Location = New System.Drawing.Point(12, 311)
        Me.Label240.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(271, 15)
        Me.Label240.TabIndex = 214
        Me.Label240.Text = "Max. num. messaggi incomprensibili x reinit gps"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.Enabled = False
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label246.Location = New System.Drawing.Point(517, 384)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(221, 15)
        Me.Label246.TabIndex = 226
        Me.Label246.Text = "Tempo di GPS ON in STOPMODE  (nu)"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(10, 11)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 17)
        Me.Label30.TabIndex = 846
        Me.Label30.Text = "Modello"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label65.Location = New System.Drawing.Point(373, 333)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(33, 13)
        Me.Label65.TabIndex = 814
        Me.Label65.Text = "180 s"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkNoLed
        '
        Me.chkNoLed.AutoSize = True
        Me.chkNoLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoLed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkNoLed.Location = New System.Drawing.Point(621, 259)
        Me.chkNoLed.Margin = New System.Windows.Forms.Padding(4)
        Me.chkNoLed.Name = "chkNoLed"
        Me.chkNoLed.Size = New System.Drawing.Size(278, 17)
        Me.chkNoLed.TabIndex = 2
        Me.chkNoLed.Text = "Segnalazione a Led Solo per segnalare Stato Batteria"
        Me.chkNoLed.UseVisualStyleBackColor = True
        '
        'txtGps2
        '
        Me.txtGps2.BackColor = System.Drawing.Color.White
        Me.txtGps2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps2.Location = New System.Drawing.Point(314, 309)
        Me.txtGps2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps2.MaxLength = 6
        Me.txtGps2.Name = "txtGps2"
        Me.txtGps2.Size = New System.Drawing.Size(59, 21)
        Me.txtGps2.TabIndex = 215
        Me.txtGps2.Tag = "2"
        Me.txtGps2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkFeedToggle
        '
        Me.chkFeedToggle.AutoSize = True
        Me.chkFeedToggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFeedToggle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkFeedToggle.Location = New System.Drawing.Point(414, 253)
        Me.chkFeedToggle.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFeedToggle.Name = "chkFeedToggle"
        Me.chkFeedToggle.Size = New System.Drawing.Size(198, 17)
        Me.chkFeedToggle.TabIndex = 788
        Me.chkFeedToggle.Text = "Beep feedb. On/Off funzioni  Toggle"
        Me.chkFeedToggle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFeedToggle.UseVisualStyleBackColor = True
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label241.Location = New System.Drawing.Point(12, 330)
        Me.Label241.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(279, 15)
        Me.Label241.TabIndex = 216
        Me.Label241.Text = "Max. tempo di mancato fix   x set fix non valido  (s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkRiarmaVita
        '
        Me.chkRiarmaVita.AutoSize = True
        Me.chkRiarmaVita.Enabled = False
        Me.chkRiarmaVita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRiarmaVita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkRiarmaVita.Location = New System.Drawing.Point(621, 294)
        Me.chkRiarmaVita.Margin = New System.Windows.Forms.Padding(4)
        Me.chkRiarmaVita.Name = "chkRiarmaVita"
        Me.chkRiarmaVita.Size = New System.Drawing.Size(289, 17)
        Me.chkRiarmaVita.TabIndex = 845
        Me.chkRiarmaVita.Text = "Ricarica Timer Vita su pressione di un qualsiasi pulsante"
        Me.chkRiarmaVita.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.Location = New System.Drawing.Point(373, 313)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 813
        Me.Label33.Text = "10"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkOut
        '
        Me.chkOut.AutoSize = True
        Me.chkOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkOut.Location = New System.Drawing.Point(414, 288)
        Me.chkOut.Margin = New System.Windows.Forms.Padding(4)
        Me.chkOut.Name = "chkOut"
        Me.chkOut.Size = New System.Drawing.Size(164, 17)
        Me.chkOut.TabIndex = 787
        Me.chkOut.Text = "Fuori Servizio per Stoccaggio"
        Me.chkOut.UseVisualStyleBackColor = True
        '
        'txtGps3
        '
        Me.txtGps3.BackColor = System.Drawing.Color.White
        Me.txtGps3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGps3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGps3.Location = New System.Drawing.Point(314, 328)
        Me.txtGps3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtGps3.MaxLength = 6
        Me.txtGps3.Name = "txtGps3"
        Me.txtGps3.Size = New System.Drawing.Size(59, 21)
        Me.txtGps3.TabIndex = 217
        Me.txtGps3.Tag = "2"
        Me.txtGps3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkMove
        '
        Me.chkMove.AutoSize = True
        Me.chkMove.Enabled = False
        Me.chkMove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMove.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkMove.Location = New System.Drawing.Point(621, 277)
        Me.chkMove.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMove.Name = "chkMove"
        Me.chkMove.Size = New System.Drawing.Size(271, 17)
        Me.chkMove.TabIndex = 842
        Me.chkMove.Text = "Ricarica Timer Vita in base al movimento del Pocket"
        Me.chkMove.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.Location = New System.Drawing.Point(373, 294)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 13)
        Me.Label32.TabIndex = 812
        Me.Label32.Text = "120"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label147.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label147.Location = New System.Drawing.Point(873, 210)
        Me.Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(32, 13)
        Me.Label147.TabIndex = 410
        Me.Label147.Text = "[..ms]"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label244.Location = New System.Drawing.Point(12, 350)
        Me.Label244.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(208, 15)
        Me.Label244.TabIndex = 218
        Me.Label244.Text = "Periodicità richiesta time alla rete  (s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label146.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label146.Location = New System.Drawing.Point(873, 191)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(53, 13)
        Me.Label146.TabIndex = 409
        Me.Label146.Text = "[2600 ms]"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label144.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label144.Location = New System.Drawing.Point(873, 152)
        Me.Label144.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(53, 13)
        Me.Label144.TabIndex = 407
        Me.Label144.Text = "[2600 ms]"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label143.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label143.Location = New System.Drawing.Point(352, 254)
        Me.Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(47, 13)
        Me.Label143.TabIndex = 406
        Me.Label143.Text = "[300 ms]"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label142.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label142.Location = New System.Drawing.Point(351, 233)
        Me.Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(47, 13)
        Me.Label142.TabIndex = 405
        Me.Label142.Text = "[100 ms]"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(351, 206)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 13)
        Me.Label44.TabIndex = 403
        Me.Label44.Text = "[200 ms]"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.Location = New System.Drawing.Point(352, 107)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 13)
        Me.Label43.TabIndex = 402
        Me.Label43.Text = "[4000 ms]"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTimeReboot
        '
        Me.txtTimeReboot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeReboot.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTimeReboot.Location = New System.Drawing.Point(807, 71)
        Me.txtTimeReboot.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTimeReboot.MaxLength = 5
        Me.txtTimeReboot.Name = "txtTimeReboot"
        Me.txtTimeReboot.Size = New System.Drawing.Size(63, 20)
        Me.txtTimeReboot.TabIndex = 151
        Me.txtTimeReboot.Tag = "2"
        Me.txtTimeReboot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeReboot, "20 .. 40")
        '
        'txtGreenToggleP2P3
        '
        Me.txtGreenToggleP2P3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreenToggleP2P3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtGreenToggleP2P3.Location = New System.Drawing.Point(807, 91)
    End Sub

End Class
