Partial Public Class formBase
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "



    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()


        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBase))
        Me.Label174.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label174.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label174.Location = New System.Drawing.Point(4, 234)
        Me.Label174.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(146, 13)
        Me.Label174.TabIndex = 429
        Me.Label174.Text = "Tensione Allerta Batteria [mV]"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp9
        '
        Me.txtp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp9.Location = New System.Drawing.Point(228, 301)
        Me.txtp9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp9.MaxLength = 4
        Me.txtp9.Name = "txtp9"
        Me.txtp9.Size = New System.Drawing.Size(78, 20)
        Me.txtp9.TabIndex = 410
        Me.txtp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtp8
        '
        Me.txtp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp8.Location = New System.Drawing.Point(228, 282)
        Me.txtp8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp8.MaxLength = 5
        Me.txtp8.Name = "txtp8"
        Me.txtp8.Size = New System.Drawing.Size(78, 20)
        Me.txtp8.TabIndex = 426
        Me.txtp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp8, "2600 .. 4600  mV")
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label164.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label164.Location = New System.Drawing.Point(4, 186)
        Me.Label164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(87, 13)
        Me.Label164.TabIndex = 421
        Me.Label164.Text = "OneStep VBATT"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label175.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label175.Location = New System.Drawing.Point(4, 284)
        Me.Label175.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(191, 13)
        Me.Label175.TabIndex = 427
        Me.Label175.Text = "Tensione Ripristino Ricar. Batteria [mV]"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp4
        '
        Me.txtp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp4.Location = New System.Drawing.Point(228, 183)
        Me.txtp4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp4.MaxLength = 5
        Me.txtp4.Name = "txtp4"
        Me.txtp4.Size = New System.Drawing.Size(78, 20)
        Me.txtp4.TabIndex = 420
        Me.txtp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtp7
        '
        Me.txtp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp7.Location = New System.Drawing.Point(228, 258)
        Me.txtp7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp7.MaxLength = 5
        Me.txtp7.Name = "txtp7"
        Me.txtp7.Size = New System.Drawing.Size(78, 20)
        Me.txtp7.TabIndex = 424
        Me.txtp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp7, "2600 .. 4600  mV")
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label177.Location = New System.Drawing.Point(4, 208)
        Me.Label177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(153, 13)
        Me.Label177.TabIndex = 423
        Me.Label177.Text = "Tensione Batteria Scarica [mV]"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label176.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label176.Location = New System.Drawing.Point(4, 261)
        Me.Label176.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(144, 13)
        Me.Label176.TabIndex = 425
        Me.Label176.Text = "Tensione Batteria Morta [mV]"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtp5
        '
        Me.txtp5.BackColor = System.Drawing.Color.White
        Me.txtp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtp5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtp5.Location = New System.Drawing.Point(228, 205)
        Me.txtp5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtp5.MaxLength = 5
        Me.txtp5.Name = "txtp5"
        Me.txtp5.ShortcutsEnabled = False
        Me.txtp5.Size = New System.Drawing.Size(78, 20)
        Me.txtp5.TabIndex = 422
        Me.txtp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtp5, "2600 .. 4600  mV")
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox21.Controls.Add(Me.txtWaitIP)
        Me.GroupBox21.Controls.Add(Me.txtRetryCommand)
        Me.GroupBox21.Controls.Add(Me.txtRetryCall)
        Me.GroupBox21.Controls.Add(Me.Label98)
        Me.GroupBox21.Controls.Add(Me.txtWaitAck)
        Me.GroupBox21.Controls.Add(Me.Label102)
        Me.GroupBox21.Controls.Add(Me.Label100)
        Me.GroupBox21.Controls.Add(Me.Label114)
        Me.GroupBox21.Controls.Add(Me.txtWaitConn)
        Me.GroupBox21.Controls.Add(Me.Label101)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(707, 170)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(247, 251)
        Me.GroupBox21.TabIndex = 787
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Parametri tecnici Non Usati"
        '
        'txtWaitIP
        '
        Me.txtWaitIP.BackColor = System.Drawing.Color.White
        Me.txtWaitIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWaitIP.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtWaitIP.Location = New System.Drawing.Point(83, 43)
        Me.txtWaitIP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtWaitIP.MaxLength = 3
        Me.txtWaitIP.Name = "txtWaitIP"
        Me.txtWaitIP.Size = New System.Drawing.Size(61, 21)
        Me.txtWaitIP.TabIndex = 136
        Me.txtWaitIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtWaitIP, "5 .. 30 sec")
        '
        'txtRetryCommand
        '
        Me.txtRetryCommand.BackColor = System.Drawing.Color.White
        Me.txtRetryCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetryCommand.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRetryCommand.Location = New System.Drawing.Point(84, 213)
        Me.txtRetryCommand.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRetryCommand.MaxLength = 3
        Me.txtRetryCommand.Name = "txtRetryCommand"
        Me.txtRetryCommand.Size = New System.Drawing.Size(60, 21)
        Me.txtRetryCommand.TabIndex = 166
        Me.txtRetryCommand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRetryCommand, "0 .. 20")
        '
        'txtRetryCall
        '
        Me.txtRetryCall.BackColor = System.Drawing.Color.White
        Me.txtRetryCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetryCall.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRetryCall.Location = New System.Drawing.Point(163, 116)
        Me.txtRetryCall.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRetryCall.MaxLength = 2
        Me.txtRetryCall.Name = "txtRetryCall"
        Me.txtRetryCall.Size = New System.Drawing.Size(61, 21)
        Me.txtRetryCall.TabIndex = 144
        Me.txtRetryCall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtRetryCall, "0 .. 5")
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label98.Location = New System.Drawing.Point(7, 119)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(144, 13)
        Me.Label98.TabIndex = 145
        Me.Label98.Text = "N° Ripetizioni Call Server"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWaitAck
        '
        Me.txtWaitAck.BackColor = System.Drawing.Color.White
        Me.txtWaitAck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWaitAck.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtWaitAck.Location = New System.Drawing.Point(85, 168)
        Me.txtWaitAck.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtWaitAck.MaxLength = 3
        Me.txtWaitAck.Name = "txtWaitAck"
        Me.txtWaitAck.Size = New System.Drawing.Size(61, 21)
        Me.txtWaitAck.TabIndex = 140
        Me.txtWaitAck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtWaitAck, "3 .. 10 sec")
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label102.Location = New System.Drawing.Point(7, 25)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(217, 13)
        Me.Label102.TabIndex = 137
        Me.Label102.Text = "Tempo Attesa disponibilità IP [secondi]"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(4, 151)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(232, 13)
        Me.Label100.TabIndex = 141
        Me.Label100.Text = "Tempo Attesa Acknowledge a Messaggio"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label114.Location = New System.Drawing.Point(3, 195)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(236, 13)
        Me.Label114.TabIndex = 167
        Me.Label114.Text = "N° tipico di Ripetizioni Comandi a Modem"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWaitConn
        '
        Me.txtWaitConn.BackColor = System.Drawing.Color.White
        Me.txtWaitConn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWaitConn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtWaitConn.Location = New System.Drawing.Point(83, 89)
        Me.txtWaitConn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtWaitConn.MaxLength = 3
        Me.txtWaitConn.Name = "txtWaitConn"
        Me.txtWaitConn.Size = New System.Drawing.Size(61, 21)
        Me.txtWaitConn.TabIndex = 138
        Me.txtWaitConn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtWaitConn, "5 .. 60 sec")
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(7, 71)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(270, 13)
        Me.Label101.TabIndex = 139
        Me.Label101.Text = "Tempo Attesa Connessione con Server [secondi]"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPreTimeTest
        '
        Me.txtPreTimeTest.BackColor = System.Drawing.Color.White
        Me.txtPreTimeTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreTimeTest.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPreTimeTest.Location = New System.Drawing.Point(111, 408)
        Me.txtPreTimeTest.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPreTimeTest.MaxLength = 5
        Me.txtPreTimeTest.Name = "txtPreTimeTest"
        Me.txtPreTimeTest.ShortcutsEnabled = False
        Me.txtPreTimeTest.Size = New System.Drawing.Size(46, 20)
        Me.txtPreTimeTest.TabIndex = 813
        Me.txtPreTimeTest.Text = "5"
        Me.txtPreTimeTest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPreTimeTest, "max. 9 secondi")
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox23.Controls.Add(Me.GroupBox22)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(773, 5)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(177, 155)
        Me.GroupBox23.TabIndex = 788
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Numeri della Centrale Operativa"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label94)
        Me.GroupBox22.Controls.Add(Me.txtTelef2)
        Me.GroupBox22.Controls.Add(Me.Label93)
        Me.GroupBox22.Controls.Add(Me.txtTelef3)
        Me.GroupBox22.Controls.Add(Me.txtTelef4)
        Me.GroupBox22.Controls.Add(Me.Label104)
        Me.GroupBox22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox22.Location = New System.Drawing.Point(10, 43)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(160, 93)
        Me.GroupBox22.TabIndex = 787
        Me.GroupBox22.TabStop = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label94.Location = New System.Drawing.Point(-9, 16)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(16, 17)
        Me.Label94.TabIndex = 129
        Me.Label94.Text = "2"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTelef2
        '
        Me.txtTelef2.BackColor = System.Drawing.Color.White
        Me.txtTelef2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelef2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTelef2.Location = New System.Drawing.Point(14, 14)
        Me.txtTelef2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelef2.MaxLength = 20
        Me.txtTelef2.Name = "txtTelef2"
        Me.txtTelef2.Size = New System.Drawing.Size(135, 21)
        Me.txtTelef2.TabIndex = 135
        Me.txtTelef2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelef2, "Max 19 caratteri")
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label93.Location = New System.Drawing.Point(-9, 40)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 17)
        Me.Label93.TabIndex = 131
        Me.Label93.Text = "3"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTelef3
        '
        Me.txtTelef3.BackColor = System.Drawing.Color.White
        Me.txtTelef3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelef3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTelef3.Location = New System.Drawing.Point(14, 37)
        Me.txtTelef3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelef3.MaxLength = 20
        Me.txtTelef3.Name = "txtTelef3"
        Me.txtTelef3.Size = New System.Drawing.Size(135, 21)
        Me.txtTelef3.TabIndex = 130
        Me.txtTelef3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelef3, "Max 19 caratteri")
        '
        'txtTelef4
        '
        Me.txtTelef4.BackColor = System.Drawing.Color.White
        Me.txtTelef4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelef4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTelef4.Location = New System.Drawing.Point(14, 60)
        Me.txtTelef4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTelef4.MaxLength = 20
        Me.txtTelef4.Name = "txtTelef4"
        Me.txtTelef4.Size = New System.Drawing.Size(135, 21)
        Me.txtTelef4.TabIndex = 132
        Me.txtTelef4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTelef4, "Max 19 caratteri")
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label104.Location = New System.Drawing.Point(-9, 62)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 17)
        Me.Label104.TabIndex = 133
        Me.Label104.Text = "4"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(14, 411)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 814
        Me.Label17.Text = "Pre-time [secondi]"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLOGOUT
        '
        Me.txtLOGOUT.BackColor = System.Drawing.Color.White
        Me.txtLOGOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOGOUT.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLOGOUT.Location = New System.Drawing.Point(161, 35)
        Me.txtLOGOUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtLOGOUT.MaxLength = 29
        Me.txtLOGOUT.Name = "txtLOGOUT"
        Me.txtLOGOUT.Size = New System.Drawing.Size(150, 21)
        Me.txtLOGOUT.TabIndex = 184
        Me.txtLOGOUT.Text = "FINE SERVIZIO "
        Me.txtLOGOUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtLOGOUT, "Max 28 caratteri")
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label201.Location = New System.Drawing.Point(10, 37)
        Me.Label201.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(68, 17)
        Me.Label201.TabIndex = 185
        Me.Label201.Text = "LOGOUT"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTxTest
        '
        Me.btnTxTest.BackColor = System.Drawing.Color.Gainsboro
        Me.btnTxTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTxTest.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnTxTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnTxTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnTxTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTxTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTxTest.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTxTest.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTxTest.Location = New System.Drawing.Point(12, 379)
        Me.btnTxTest.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTxTest.Name = "btnTxTest"
        Me.btnTxTest.Size = New System.Drawing.Size(60, 23)
        Me.btnTxTest.TabIndex = 812
        Me.btnTxTest.Text = "TX ON"
        Me.btnTxTest.UseVisualStyleBackColor = False
        '
        'txtLOGIN
        '
        Me.txtLOGIN.BackColor = System.Drawing.Color.White
        Me.txtLOGIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOGIN.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtLOGIN.Location = New System.Drawing.Point(161, 10)
        Me.txtLOGIN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtLOGIN.MaxLength = 29
        Me.txtLOGIN.Name = "txtLOGIN"
        Me.txtLOGIN.Size = New System.Drawing.Size(150, 21)
        Me.txtLOGIN.TabIndex = 182
        Me.txtLOGIN.Text = "INIZIO SERVIZIO "
        Me.txtLOGIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtLOGIN, "Max 28 caratteri")
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label200.Location = New System.Drawing.Point(10, 11)
        Me.Label200.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(51, 17)
        Me.Label200.TabIndex = 183
        Me.Label200.Text = "LOGIN"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTRACKOFF
        '
        Me.txtTRACKOFF.BackColor = System.Drawing.Color.White
        Me.txtTRACKOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTRACKOFF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTRACKOFF.Location = New System.Drawing.Point(161, 64)
        Me.txtTRACKOFF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTRACKOFF.MaxLength = 29
        Me.txtTRACKOFF.Name = "txtTRACKOFF"
        Me.txtTRACKOFF.Size = New System.Drawing.Size(150, 21)
        Me.txtTRACKOFF.TabIndex = 188
        Me.txtTRACKOFF.Text = "RIENTRO IN AREA"
        Me.txtTRACKOFF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTRACKOFF, "Max 28 caratteri")
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label207.Location = New System.Drawing.Point(10, 66)
        Me.Label207.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(62, 17)
        Me.Label207.TabIndex = 189
        Me.Label207.Text = "IN AREA"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSTARTTIMER
        '
        Me.txtSTARTTIMER.BackColor = System.Drawing.Color.White
        Me.txtSTARTTIMER.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSTARTTIMER.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSTARTTIMER.Location = New System.Drawing.Point(161, 90)
        Me.txtSTARTTIMER.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSTARTTIMER.MaxLength = 29
        Me.txtSTARTTIMER.Name = "txtSTARTTIMER"
        Me.txtSTARTTIMER.Size = New System.Drawing.Size(150, 21)
        Me.txtSTARTTIMER.TabIndex = 194
        Me.txtSTARTTIMER.Text = "INIZIO PREALLARME "
        Me.txtSTARTTIMER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSTARTTIMER, "Max 28 caratteri")
        '
        'txtDISABLE
        '
        Me.txtDISABLE.BackColor = System.Drawing.Color.White
        Me.txtDISABLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDISABLE.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDISABLE.Location = New System.Drawing.Point(161, 167)
        Me.txtDISABLE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDISABLE.MaxLength = 29
        Me.txtDISABLE.Name = "txtDISABLE"
        Me.txtDISABLE.Size = New System.Drawing.Size(150, 21)
        Me.txtDISABLE.TabIndex = 204
        Me.txtDISABLE.Text = "MAN CHECK DISATTIVATO"
        Me.txtDISABLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtDISABLE, "Max 28 caratteri")
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label204.Location = New System.Drawing.Point(10, 92)
        Me.Label204.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(100, 17)
        Me.Label204.TabIndex = 195
        Me.Label204.Text = "START TIMER"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label208.Location = New System.Drawing.Point(10, 169)
        Me.Label208.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(130, 17)
        Me.Label208.TabIndex = 205
        Me.Label208.Text = "STOP MAN CHECK"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSTOPTIMER
        '
        Me.txtSTOPTIMER.BackColor = System.Drawing.Color.White
        Me.txtSTOPTIMER.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSTOPTIMER.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSTOPTIMER.Location = New System.Drawing.Point(161, 116)
        Me.txtSTOPTIMER.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSTOPTIMER.MaxLength = 29
        Me.txtSTOPTIMER.Name = "txtSTOPTIMER"
        Me.txtSTOPTIMER.Size = New System.Drawing.Size(150, 21)
        Me.txtSTOPTIMER.TabIndex = 196
        Me.txtSTOPTIMER.Text = "FINE PREALLARME "
        Me.txtSTOPTIMER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtSTOPTIMER, "Max 28 caratteri")
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label203.Location = New System.Drawing.Point(10, 117)
        Me.Label203.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(92, 17)
        Me.Label203.TabIndex = 197
        Me.Label203.Text = "STOP TIMER"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtENABLE
        '
        Me.txtENABLE.BackColor = System.Drawing.Color.White
        Me.txtENABLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtENABLE.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtENABLE.Location = New System.Drawing.Point(161, 141)
        Me.txtENABLE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtENABLE.MaxLength = 29
        Me.txtENABLE.Name = "txtENABLE"
        Me.txtENABLE.Size = New System.Drawing.Size(150, 21)
        Me.txtENABLE.TabIndex = 202
        Me.txtENABLE.Text = "MAN CHECK ATTIVATO"
        Me.txtENABLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtENABLE, "Max 28 caratteri")
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label209.Location = New System.Drawing.Point(10, 143)
        Me.Label209.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(138, 17)
        Me.Label209.TabIndex = 203
        Me.Label209.Text = "START MAN CHECK"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Panel13)
        Me.TabPage11.Location = New System.Drawing.Point(4, 26)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(972, 468)
        Me.TabPage11.TabIndex = 6
        Me.TabPage11.Text = " GPRS e GPS "
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel13.Controls.Add(Me.Panel21)
        Me.Panel13.Controls.Add(Me.PictureBox1)
        Me.Panel13.Controls.Add(Me.lblRiscrivi)
        Me.Panel13.Controls.Add(Me.btnConferma)
        Me.Panel13.Controls.Add(Me.txtConfermaPin)
        Me.Panel13.Controls.Add(Me.chkOption1)
        Me.Panel13.Controls.Add(Me.txtMyPassword)
        Me.Panel13.Controls.Add(Me.chkOption5)
        Me.Panel13.Controls.Add(Me.Label20)
        Me.Panel13.Controls.Add(Me.Label8)
        Me.Panel13.Controls.Add(Me.Label122)
        Me.Panel13.Controls.Add(Me.lblPIN)
        Me.Panel13.Controls.Add(Me.Label221)
        Me.Panel13.Controls.Add(Me.txtVALIDITY)
        Me.Panel13.Controls.Add(Me.txtCheckCHECK)
        Me.Panel13.Controls.Add(Me.GroupBox25)
        Me.Panel13.Controls.Add(Me.lblchk3)
        Me.Panel13.Controls.Add(Me.Label220)
        Me.Panel13.Controls.Add(Me.Label96)
        Me.Panel13.Controls.Add(Me.Label11)
        Me.Panel13.Controls.Add(Me.Label168)
        Me.Panel13.Controls.Add(Me.Label178)
        Me.Panel13.Controls.Add(Me.Label90)
        Me.Panel13.Controls.Add(Me.lblchk2)
        Me.Panel13.Controls.Add(Me.Panel17)
        Me.Panel13.Controls.Add(Me.txtMaxTrackTime)
        Me.Panel13.Controls.Add(Me.Panel10)
        Me.Panel13.Controls.Add(Me.txtTrackPosition)
        Me.Panel13.Controls.Add(Me.txtCodeGprs)
        Me.Panel13.Controls.Add(Me.PictureBox8)
        Me.Panel13.Controls.Add(Me.txtPort1)
        Me.Panel13.Controls.Add(Me.cmbServer)
        Me.Panel13.Controls.Add(Me.Label113)
        Me.Panel13.Controls.Add(Me.txtImei)
        Me.Panel13.Controls.Add(Me.PictureBox18)
        Me.Panel13.Controls.Add(Me.txtServer1)
        Me.Panel13.Controls.Add(Me.txtAPN)
        Me.Panel13.Controls.Add(Me.txtUser)
        Me.Panel13.Controls.Add(Me.txtPswHttp)
        Me.Panel13.Controls.Add(Me.txtPIN)
        Me.Panel13.Controls.Add(Me.txtKeepAlive)
        Me.Panel13.Location = New System.Drawing.Point(9, 5)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(954, 461)
        Me.Panel13.TabIndex = 0
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.PictureBox17)
        Me.Panel21.Location = New System.Drawing.Point(4, 6)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(133, 226)
        Me.Panel21.TabIndex = 803
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox17.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(116, 214)
        Me.PictureBox17.TabIndex = 558
        Me.PictureBox17.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(195, 92)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(46, 30)
        Me.PictureBox1.TabIndex = 883
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'lblRiscrivi
        '
        Me.lblRiscrivi.AutoSize = True
        Me.lblRiscrivi.BackColor = System.Drawing.Color.Transparent
        Me.lblRiscrivi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRiscrivi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblRiscrivi.Location = New System.Drawing.Point(336, 102)
        Me.lblRiscrivi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRiscrivi.Name = "lblRiscrivi"
        Me.lblRiscrivi.Size = New System.Drawing.Size(46, 13)
        Me.lblRiscrivi.TabIndex = 824
        Me.lblRiscrivi.Text = "Riscrivi"
        Me.lblRiscrivi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRiscrivi.Visible = False
        '
        'btnConferma
        '
        Me.btnConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConferma.Location = New System.Drawing.Point(486, 97)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(103, 24)
        Me.btnConferma.TabIndex = 795
        Me.btnConferma.Text = "Conferma PIN"
        Me.btnConferma.UseVisualStyleBackColor = True
        Me.btnConferma.Visible = False
        '
        'txtConfermaPin
        '
        Me.txtConfermaPin.BackColor = System.Drawing.Color.Silver
        Me.txtConfermaPin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConfermaPin.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtConfermaPin.Location = New System.Drawing.Point(392, 98)
        Me.txtConfermaPin.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtConfermaPin.MaxLength = 5
        Me.txtConfermaPin.Name = "txtConfermaPin"
        Me.txtConfermaPin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtConfermaPin.Size = New System.Drawing.Size(84, 21)
        Me.txtConfermaPin.TabIndex = 823
        Me.txtConfermaPin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtConfermaPin, "Sim Pin")
        Me.txtConfermaPin.Visible = False
        '
        'chkOption1
        '
        Me.chkOption1.AutoSize = True
        Me.chkOption1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOption1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkOption1.Location = New System.Drawing.Point(10, 241)
        Me.chkOption1.Name = "chkOption1"
        Me.chkOption1.Size = New System.Drawing.Size(95, 20)
        Me.chkOption1.TabIndex = 557
        Me.chkOption1.Text = "Abilita GPS"
        Me.chkOption1.UseVisualStyleBackColor = True
        '
        'txtMyPassword
        '
        Me.txtMyPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.txtMyPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMyPassword.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMyPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.txtMyPassword.Location = New System.Drawing.Point(486, 7)
        Me.txtMyPassword.Name = "txtMyPassword"
        Me.txtMyPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtMyPassword.Size = New System.Drawing.Size(114, 14)
        Me.txtMyPassword.TabIndex = 822
        '
        'chkOption5
        '
        Me.chkOption5.AutoSize = True
        Me.chkOption5.Checked = True
        Me.chkOption5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOption5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOption5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkOption5.Location = New System.Drawing.Point(147, 7)
        Me.chkOption5.Name = "chkOption5"
        Me.chkOption5.Size = New System.Drawing.Size(105, 20)
        Me.chkOption5.TabIndex = 802
        Me.chkOption5.Text = "Abilita GPRS"
        Me.chkOption5.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(144, 269)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(322, 13)
        Me.Label20.TabIndex = 798
        Me.Label20.Text = "Massima durata Track GPS automatico di allarme [minuti]"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(144, 245)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(357, 13)
        Me.Label8.TabIndex = 796
        Me.Label8.Text = "Frequenza Track GPS automatico di allarme [secondi, tipico=60]"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Location = New System.Drawing.Point(144, 199)
        Me.Label122.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(288, 13)
        Me.Label122.TabIndex = 151
        Me.Label122.Text = "Intervallo Trasmissione Periodica Posizione [minuti]"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPIN
        '
        Me.lblPIN.AutoSize = True
        Me.lblPIN.BackColor = System.Drawing.Color.Transparent
        Me.lblPIN.Enabled = False
        Me.lblPIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblPIN.Location = New System.Drawing.Point(144, 101)
        Me.lblPIN.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPIN.Name = "lblPIN"
        Me.lblPIN.Size = New System.Drawing.Size(27, 13)
        Me.lblPIN.TabIndex = 121
        Me.lblPIN.Text = "PIN"
        Me.lblPIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label221.Location = New System.Drawing.Point(144, 124)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(31, 13)
        Me.Label221.TabIndex = 787
        Me.Label221.Text = "Imei"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVALIDITY
        '
        Me.txtVALIDITY.BackColor = System.Drawing.Color.White
        Me.txtVALIDITY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVALIDITY.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtVALIDITY.Location = New System.Drawing.Point(532, 399)
        Me.txtVALIDITY.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVALIDITY.MaxLength = 6
        Me.txtVALIDITY.Name = "txtVALIDITY"
        Me.txtVALIDITY.Size = New System.Drawing.Size(68, 21)
        Me.txtVALIDITY.TabIndex = 148
        Me.txtVALIDITY.Tag = "3"
        Me.txtVALIDITY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtVALIDITY, "Tempo validità CACHE temporanea  [5..120 minuti]")
        '
        'txtCheckCHECK
        '
        Me.txtCheckCHECK.BackColor = System.Drawing.Color.White
        Me.txtCheckCHECK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheckCHECK.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCheckCHECK.Location = New System.Drawing.Point(532, 375)
        Me.txtCheckCHECK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCheckCHECK.MaxLength = 6
        Me.txtCheckCHECK.Name = "txtCheckCHECK"
        Me.txtCheckCHECK.Size = New System.Drawing.Size(68, 21)
        Me.txtCheckCHECK.TabIndex = 146
        Me.txtCheckCHECK.Tag = "3"
        Me.txtCheckCHECK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCheckCHECK, "Tempo in minuti di check collegamento [1..15]")
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.rbAlwaysON)
        Me.GroupBox25.Controls.Add(Me.rbAlwaysLocate)
        Me.GroupBox25.Controls.Add(Me.rbEvery120)
        Me.GroupBox25.Controls.Add(Me.rbEvery60)
        Me.GroupBox25.Controls.Add(Me.chkToggle23)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox25.Location = New System.Drawing.Point(147, 297)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(453, 60)
        Me.GroupBox25.TabIndex = 795
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Modalità Operativa del GPS"
        '
        'rbAlwaysON
        '
        Me.rbAlwaysON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAlwaysON.Location = New System.Drawing.Point(165, 17)
        Me.rbAlwaysON.Name = "rbAlwaysON"
        Me.rbAlwaysON.Size = New System.Drawing.Size(153, 40)
        Me.rbAlwaysON.TabIndex = 796
        Me.rbAlwaysON.Text = "Modo Continuo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(massimo consumo)"
        Me.rbAlwaysON.UseVisualStyleBackColor = True
        '
        'rbAlwaysLocate
        '
        Me.rbAlwaysLocate.Checked = True
        Me.rbAlwaysLocate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAlwaysLocate.Location = New System.Drawing.Point(6, 17)
        Me.rbAlwaysLocate.Name = "rbAlwaysLocate"
        Me.rbAlwaysLocate.Size = New System.Drawing.Size(146, 40)
        Me.rbAlwaysLocate.TabIndex = 797
        Me.rbAlwaysLocate.TabStop = True
        Me.rbAlwaysLocate.Text = "Modo Ottimizzato" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(scelta consigliata)"
        Me.rbAlwaysLocate.UseVisualStyleBackColor = True
        '
        'rbEvery120
        '
        Me.rbEvery120.AutoSize = True
        Me.rbEvery120.Location = New System.Drawing.Point(35, 88)
        Me.rbEvery120.Name = "rbEvery120"
        Me.rbEvery120.Size = New System.Drawing.Size(334, 19)
        Me.rbEvery120.TabIndex = 799
        Me.rbEvery120.Text = "Ricerca periodica del Fix ogni 5 minuti (consumo medio)"
        Me.rbEvery120.UseVisualStyleBackColor = True
        Me.rbEvery120.Visible = False
        '
        'rbEvery60
        '
        Me.rbEvery60.AutoSize = True
        Me.rbEvery60.Location = New System.Drawing.Point(34, 100)
        Me.rbEvery60.Name = "rbEvery60"
        Me.rbEvery60.Size = New System.Drawing.Size(250, 19)
        Me.rbEvery60.TabIndex = 798
        Me.rbEvery60.Text = "Ricerca periodica del Fix ogni 60 secondi"
        Me.rbEvery60.UseVisualStyleBackColor = True
        Me.rbEvery60.Visible = False
        '
        'chkToggle23
        '
        Me.chkToggle23.AutoSize = True
        Me.chkToggle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkToggle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkToggle23.Location = New System.Drawing.Point(327, 21)
        Me.chkToggle23.Margin = New System.Windows.Forms.Padding(4)
        Me.chkToggle23.Name = "chkToggle23"
        Me.chkToggle23.Size = New System.Drawing.Size(102, 30)
        Me.chkToggle23.TabIndex = 181
        Me.chkToggle23.Text = "Abilta/Disabilita" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "con Pulsanti 2-3"
        Me.chkToggle23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkToggle23.UseVisualStyleBackColor = True
        '
        'lblchk3
        '
        Me.lblchk3.AutoSize = True
        Me.lblchk3.BackColor = System.Drawing.Color.Transparent
        Me.lblchk3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchk3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblchk3.Location = New System.Drawing.Point(144, 400)
        Me.lblchk3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblchk3.Name = "lblchk3"
        Me.lblchk3.Size = New System.Drawing.Size(346, 13)
        Me.lblchk3.TabIndex = 149
        Me.lblchk3.Text = "Finestra validità CACHE eventi non trasmessi [minuti,tipico=30]"
        Me.lblchk3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label220.Location = New System.Drawing.Point(328, 9)
        Me.Label220.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(45, 13)
        Me.Label220.TabIndex = 791
        Me.Label220.Text = "Codice"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label96.Location = New System.Drawing.Point(144, 170)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(57, 13)
        Me.Label96.TabIndex = 125
        Me.Label96.Text = "IP o DNS"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(144, 147)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 175
        Me.Label11.Text = "Server Remoto"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label168.Location = New System.Drawing.Point(144, 55)
        Me.Label168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(61, 13)
        Me.Label168.TabIndex = 173
        Me.Label168.Text = "Password"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label178.Location = New System.Drawing.Point(144, 32)
        Me.Label178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(70, 13)
        Me.Label178.TabIndex = 171
        Me.Label178.Text = "User Name"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(144, 78)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(31, 13)
        Me.Label90.TabIndex = 119
        Me.Label90.Text = "APN"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblchk2
        '
        Me.lblchk2.AutoSize = True
        Me.lblchk2.BackColor = System.Drawing.Color.Transparent
        Me.lblchk2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchk2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblchk2.Location = New System.Drawing.Point(144, 377)
        Me.lblchk2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblchk2.Name = "lblchk2"
        Me.lblchk2.Size = New System.Drawing.Size(311, 13)
        Me.lblchk2.TabIndex = 143
        Me.lblchk2.Text = "Intervallo check ripristino collegamento [minuti, tipico=1]"
        Me.lblchk2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.Panel20)
        Me.Panel17.Controls.Add(Me.Label62)
    End Sub
#End Region

End Class
