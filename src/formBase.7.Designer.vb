Partial Class formBase
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBase))
        Me.btnSleepOFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSleepOFF.Location = New System.Drawing.Point(9, 98)
        Me.btnSleepOFF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSleepOFF.Name = "btnSleepOFF"
        Me.btnSleepOFF.Size = New System.Drawing.Size(87, 22)
        Me.btnSleepOFF.TabIndex = 800
        Me.btnSleepOFF.Text = "SLEEP OFF"
        Me.btnSleepOFF.UseVisualStyleBackColor = False
        '
        'btnCloseServer
        '
        Me.btnCloseServer.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCloseServer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCloseServer.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCloseServer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCloseServer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCloseServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseServer.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseServer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCloseServer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCloseServer.Location = New System.Drawing.Point(130, 123)
        Me.btnCloseServer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCloseServer.Name = "btnCloseServer"
        Me.btnCloseServer.Size = New System.Drawing.Size(95, 22)
        Me.btnCloseServer.TabIndex = 802
        Me.btnCloseServer.Text = "CLOSE"
        Me.btnCloseServer.UseVisualStyleBackColor = False
        '
        'btnSleepON
        '
        Me.btnSleepON.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSleepON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSleepON.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnSleepON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnSleepON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnSleepON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSleepON.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSleepON.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnSleepON.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSleepON.Location = New System.Drawing.Point(9, 72)
        Me.btnSleepON.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSleepON.Name = "btnSleepON"
        Me.btnSleepON.Size = New System.Drawing.Size(87, 22)
        Me.btnSleepON.TabIndex = 799
        Me.btnSleepON.Text = "SLEEP ON"
        Me.btnSleepON.UseVisualStyleBackColor = False
        '
        'btnCriptaFile
        '
        Me.btnCriptaFile.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCriptaFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCriptaFile.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCriptaFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCriptaFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnCriptaFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCriptaFile.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCriptaFile.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCriptaFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCriptaFile.Location = New System.Drawing.Point(130, 47)
        Me.btnCriptaFile.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCriptaFile.Name = "btnCriptaFile"
        Me.btnCriptaFile.Size = New System.Drawing.Size(95, 22)
        Me.btnCriptaFile.TabIndex = 807
        Me.btnCriptaFile.Text = "Cripta"
        Me.btnCriptaFile.UseVisualStyleBackColor = False
        '
        'btnLoopOFF
        '
        Me.btnLoopOFF.BackColor = System.Drawing.Color.Gainsboro
        Me.btnLoopOFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLoopOFF.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnLoopOFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnLoopOFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnLoopOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoopOFF.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoopOFF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnLoopOFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoopOFF.Location = New System.Drawing.Point(9, 47)
        Me.btnLoopOFF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnLoopOFF.Name = "btnLoopOFF"
        Me.btnLoopOFF.Size = New System.Drawing.Size(87, 22)
        Me.btnLoopOFF.TabIndex = 798
        Me.btnLoopOFF.Text = "LOOP OFF"
        Me.btnLoopOFF.UseVisualStyleBackColor = False
        '
        'btnResetModem
        '
        Me.btnResetModem.BackColor = System.Drawing.Color.Gainsboro
        Me.btnResetModem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnResetModem.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnResetModem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnResetModem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnResetModem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResetModem.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResetModem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnResetModem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResetModem.Location = New System.Drawing.Point(130, 21)
        Me.btnResetModem.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnResetModem.Name = "btnResetModem"
        Me.btnResetModem.Size = New System.Drawing.Size(95, 22)
        Me.btnResetModem.TabIndex = 804
        Me.btnResetModem.Text = "RESET MODEM"
        Me.btnResetModem.UseVisualStyleBackColor = False
        '
        'btnTranspOFF
        '
        Me.btnTranspOFF.BackColor = System.Drawing.Color.Gainsboro
        Me.btnTranspOFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTranspOFF.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnTranspOFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnTranspOFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnTranspOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTranspOFF.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTranspOFF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTranspOFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTranspOFF.Location = New System.Drawing.Point(130, 98)
        Me.btnTranspOFF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTranspOFF.Name = "btnTranspOFF"
        Me.btnTranspOFF.Size = New System.Drawing.Size(95, 22)
        Me.btnTranspOFF.TabIndex = 803
        Me.btnTranspOFF.Text = "TRANSP. OFF"
        Me.btnTranspOFF.UseVisualStyleBackColor = False
        '
        'btnTranspON
        '
        Me.btnTranspON.BackColor = System.Drawing.Color.Gainsboro
        Me.btnTranspON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTranspON.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnTranspON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnTranspON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnTranspON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTranspON.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTranspON.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnTranspON.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTranspON.Location = New System.Drawing.Point(130, 72)
        Me.btnTranspON.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTranspON.Name = "btnTranspON"
        Me.btnTranspON.Size = New System.Drawing.Size(95, 22)
        Me.btnTranspON.TabIndex = 796
        Me.btnTranspON.Text = "TRANSP. ON"
        Me.btnTranspON.UseVisualStyleBackColor = False
        '
        'txtDevice
        '
        Me.txtDevice.BackColor = System.Drawing.Color.White
        Me.txtDevice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDevice.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtDevice.Location = New System.Drawing.Point(21, 219)
        Me.txtDevice.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtDevice.Name = "txtDevice"
        Me.txtDevice.ReadOnly = True
        Me.txtDevice.Size = New System.Drawing.Size(237, 21)
        Me.txtDevice.TabIndex = 820
        Me.txtDevice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label29.Location = New System.Drawing.Point(18, 208)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 13)
        Me.Label29.TabIndex = 819
        Me.Label29.Text = "Dispositivo"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.btnCheckLed)
        Me.GroupBox14.Controls.Add(Me.chkFlickNormal)
        Me.GroupBox14.Controls.Add(Me.chkLampOn)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox14.Location = New System.Drawing.Point(24, 81)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(272, 123)
        Me.GroupBox14.TabIndex = 791
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Segnalazioni a Led"
        '
        'btnCheckLed
        '
        Me.btnCheckLed.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckLed.BackgroundImage = CType(resources.GetObject("btnCheckLed.BackgroundImage"), System.Drawing.Image)
        Me.btnCheckLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCheckLed.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCheckLed.FlatAppearance.BorderSize = 0
        Me.btnCheckLed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnCheckLed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCheckLed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckLed.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckLed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCheckLed.Location = New System.Drawing.Point(240, 14)
        Me.btnCheckLed.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnCheckLed.Name = "btnCheckLed"
        Me.btnCheckLed.Size = New System.Drawing.Size(25, 26)
        Me.btnCheckLed.TabIndex = 850
        Me.ToolTip1.SetToolTip(Me.btnCheckLed, "Test")
        Me.btnCheckLed.UseVisualStyleBackColor = False
        '
        'chkFlickNormal
        '
        Me.chkFlickNormal.AutoSize = True
        Me.chkFlickNormal.Checked = True
        Me.chkFlickNormal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFlickNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlickNormal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkFlickNormal.Location = New System.Drawing.Point(10, 19)
        Me.chkFlickNormal.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlickNormal.Name = "chkFlickNormal"
        Me.chkFlickNormal.Size = New System.Drawing.Size(208, 64)
        Me.chkFlickNormal.TabIndex = 3
        Me.chkFlickNormal.Text = " Breve lampeggio ogni 2 secondi:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    - verde con batteria carica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    - giallo con batteria al 30%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    - rosso con batteria 15%"
        Me.chkFlickNormal.UseVisualStyleBackColor = True
        '
        'chkLampOn
        '
        Me.chkLampOn.AutoSize = True
        Me.chkLampOn.Checked = True
        Me.chkLampOn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLampOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLampOn.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkLampOn.Location = New System.Drawing.Point(10, 82)
        Me.chkLampOn.Margin = New System.Windows.Forms.Padding(4)
        Me.chkLampOn.Name = "chkLampOn"
        Me.chkLampOn.Size = New System.Drawing.Size(235, 34)
        Me.chkLampOn.TabIndex = 4
        Me.chkLampOn.Text = "Lampeggio Rosso più intenso durante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tutto il tempo di Preallarme attivo"
        Me.chkLampOn.UseVisualStyleBackColor = True
        '
        'pnlLswTest
        '
        Me.pnlLswTest.Controls.Add(Me.txtPartial)
        Me.pnlLswTest.Controls.Add(Me.txtMaxItem)
        Me.pnlLswTest.Controls.Add(Me.Label81)
        Me.pnlLswTest.Controls.Add(Me.Label82)
        Me.pnlLswTest.Controls.Add(Me.Label77)
        Me.pnlLswTest.Controls.Add(Me.Button1)
        Me.pnlLswTest.Controls.Add(Me.txtInterval)
        Me.pnlLswTest.Location = New System.Drawing.Point(12, 8)
        Me.pnlLswTest.Name = "pnlLswTest"
        Me.pnlLswTest.Size = New System.Drawing.Size(374, 28)
        Me.pnlLswTest.TabIndex = 787
        Me.pnlLswTest.Visible = False
        '
        'txtPartial
        '
        Me.txtPartial.Location = New System.Drawing.Point(116, 4)
        Me.txtPartial.Name = "txtPartial"
        Me.txtPartial.Size = New System.Drawing.Size(47, 21)
        Me.txtPartial.TabIndex = 795
        Me.txtPartial.Text = "100"
        '
        'txtMaxItem
        '
        Me.txtMaxItem.Location = New System.Drawing.Point(33, 4)
        Me.txtMaxItem.Name = "txtMaxItem"
        Me.txtMaxItem.Size = New System.Drawing.Size(54, 21)
        Me.txtMaxItem.TabIndex = 788
        Me.txtMaxItem.Text = "100"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(8, 8)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 15)
        Me.Label81.TabIndex = 794
        Me.Label81.Text = "Tot"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(93, 8)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(26, 15)
        Me.Label82.TabIndex = 796
        Me.Label82.Text = "Par"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(168, 9)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(46, 15)
        Me.Label77.TabIndex = 788
        Me.Label77.Text = "Interval"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(283, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 25)
        Me.Button1.TabIndex = 788
        Me.Button1.Text = "Start Test"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtInterval
        '
        Me.txtInterval.Location = New System.Drawing.Point(219, 4)
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(59, 21)
        Me.txtInterval.TabIndex = 793
        Me.txtInterval.Text = "1000"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 300
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBox2.Location = New System.Drawing.Point(53, -11)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(156, 22)
        Me.TextBox2.TabIndex = 130
        Me.TextBox2.Tag = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox2, "0 ... 65535 (Mono Cripto)")
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TextBox4.Location = New System.Drawing.Point(53, -11)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox4.MaxLength = 5
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(156, 22)
        Me.TextBox4.TabIndex = 132
        Me.TextBox4.Tag = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox4, "0 ... 65535 (Mono Base max. 63)")
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(58, 54)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 20)
        Me.Button2.TabIndex = 559
        Me.Button2.Text = "Prova Wr DB"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'lblValError
        '
        Me.lblValError.AutoSize = True
        Me.lblValError.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValError.ForeColor = System.Drawing.Color.Red
        Me.lblValError.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblValError.Location = New System.Drawing.Point(184, 50)
        Me.lblValError.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblValError.Name = "lblValError"
        Me.lblValError.Size = New System.Drawing.Size(83, 32)
        Me.lblValError.TabIndex = 557
        Me.lblValError.Text = "Correggere i" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " valori errati!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblValError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblValError.Visible = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(17, 53)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(166, 24)
        Me.RadioButton5.TabIndex = 147
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Note Alte e Basse"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(17, 24)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(118, 24)
        Me.RadioButton6.TabIndex = 146
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Note Basse"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(17, -5)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(99, 24)
        Me.RadioButton7.TabIndex = 145
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Note Alte"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'TimerTest
        '
        Me.TimerTest.Interval = 1000
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.Location = New System.Drawing.Point(749, 148)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(49, 19)
        Me.CheckBox16.TabIndex = 179
        Me.CheckBox16.Text = "OFF"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.Location = New System.Drawing.Point(749, 204)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(49, 19)
        Me.CheckBox25.TabIndex = 197
        Me.CheckBox25.Text = "OFF"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.Location = New System.Drawing.Point(749, 232)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(49, 19)
        Me.CheckBox33.TabIndex = 206
        Me.CheckBox33.Text = "OFF"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.LightCyan
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Panel2)
        Me.Panel7.Controls.Add(Me.btnDB)
        Me.Panel7.Controls.Add(Me.btnCancel)
        Me.Panel7.Location = New System.Drawing.Point(4, 26)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(181, 48)
        Me.Panel7.TabIndex = 788
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.LightCyan
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.btnClose)
        Me.Panel8.ForeColor = System.Drawing.Color.LightCyan
        Me.Panel8.Location = New System.Drawing.Point(930, 26)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(54, 48)
        Me.Panel8.TabIndex = 789
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.chkMOVEOFF2)
        Me.Panel19.Controls.Add(Me.pnlLswTest)
        Me.Panel19.Controls.Add(Me.chkMOVEOFF1)
        Me.Panel19.Controls.Add(Me.Label199)
        Me.Panel19.Controls.Add(Me.txtDevice)
        Me.Panel19.Controls.Add(Me.txtCHECK)
        Me.Panel19.Controls.Add(Me.Button2)
        Me.Panel19.Controls.Add(Me.lblValError)
        Me.Panel19.Controls.Add(Me.GroupBox12)
        Me.Panel19.Controls.Add(Me.btnConfirm)
        Me.Panel19.Controls.Add(Me.Label29)
        Me.Panel19.Controls.Add(Me.GroupBox14)
        Me.Panel19.Location = New System.Drawing.Point(1061, 46)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(440, 530)
        Me.Panel19.TabIndex = 792
        '
        'lblFirma
        '
        Me.lblFirma.BackColor = System.Drawing.Color.Black
        Me.lblFirma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirma.ForeColor = System.Drawing.Color.White
        Me.lblFirma.Location = New System.Drawing.Point(331, 2)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(452, 19)
        Me.lblFirma.TabIndex = 794
        Me.lblFirma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFirma.Visible = False
        '
        'lswMyEv
        '
        Me.lswMyEv.FullRowSelect = True
        Me.lswMyEv.Location = New System.Drawing.Point(16, 225)
        Me.lswMyEv.Name = "lswMyEv"
        Me.lswMyEv.Size = New System.Drawing.Size(106, 86)
        Me.lswMyEv.TabIndex = 803
        Me.lswMyEv.UseCompatibleStateImageBehavior = False
        '
        'formBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(987, 579)
        Me.Controls.Add(Me.lblFirma)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "formBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programmazione Pocket AePkt-GPRS v.2.8"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.pictureOff_Local, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureOn_Local, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.pnlParametri1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAvvisi.ResumeLayout(False)
        Me.gbAvvisi.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pnlEvents.ResumeLayout(False)
        Me.pnlEvents.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.pnlMap.ResumeLayout(False)
        Me.pnlMap.PerformLayout()
        Me.PanelUpload.ResumeLayout(False)
        Me.PanelUpload.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.pnlTEST.ResumeLayout(False)
        Me.pnlTEST.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.Param2.ResumeLayout(False)
        Me.pnlProduct1.ResumeLayout(False)
        Me.pnlProduct1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.gbInp7.ResumeLayout(False)
        Me.gbInp7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.gbInp1.ResumeLayout(False)
        Me.gbInp1.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.pnlLswTest.ResumeLayout(False)
        Me.pnlLswTest.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
