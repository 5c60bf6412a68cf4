Partial Class formBase
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBase))
        Me.Panel2.Location = New System.Drawing.Point(4, 7)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(29, 34)
        Me.Panel2.TabIndex = 32
        '
        'pictureOff_Local
        '
        Me.pictureOff_Local.Image = CType(resources.GetObject("pictureOff_Local.Image"), System.Drawing.Image)
        Me.pictureOff_Local.Location = New System.Drawing.Point(4, 5)
        Me.pictureOff_Local.Margin = New System.Windows.Forms.Padding(4, 1, 4, 1)
        Me.pictureOff_Local.Name = "pictureOff_Local"
        Me.pictureOff_Local.Size = New System.Drawing.Size(19, 23)
        Me.pictureOff_Local.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureOff_Local.TabIndex = 31
        Me.pictureOff_Local.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pictureOff_Local, "COM CHIUSA")
        '
        'pictureOn_Local
        '
        Me.pictureOn_Local.Image = CType(resources.GetObject("pictureOn_Local.Image"), System.Drawing.Image)
        Me.pictureOn_Local.Location = New System.Drawing.Point(4, 5)
        Me.pictureOn_Local.Margin = New System.Windows.Forms.Padding(4, 1, 4, 1)
        Me.pictureOn_Local.Name = "pictureOn_Local"
        Me.pictureOn_Local.Size = New System.Drawing.Size(19, 23)
        Me.pictureOn_Local.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureOn_Local.TabIndex = 30
        Me.pictureOn_Local.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pictureOn_Local, "COM APERTA")
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(4, 78)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(980, 498)
        Me.TabControl1.TabIndex = 384
        Me.TabControl1.Tag = ""
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage3.Controls.Add(Me.pnlParametri1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(972, 468)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = " Controlli "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'pnlParametri1
        '
        Me.pnlParametri1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlParametri1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.pnlParametri1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlParametri1.Controls.Add(Me.GroupBox6)
        Me.pnlParametri1.Controls.Add(Me.GroupBox1)
        Me.pnlParametri1.Controls.Add(Me.GroupBox2)
        Me.pnlParametri1.Controls.Add(Me.gbAvvisi)
        Me.pnlParametri1.Controls.Add(Me.GroupBox16)
        Me.pnlParametri1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pnlParametri1.Location = New System.Drawing.Point(6, 2)
        Me.pnlParametri1.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlParametri1.Name = "pnlParametri1"
        Me.pnlParametri1.Size = New System.Drawing.Size(960, 462)
        Me.pnlParametri1.TabIndex = 785
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label128)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.txtIngresso)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.txtUscita)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.txtReactMove)
        Me.GroupBox6.Controls.Add(Me.Label237)
        Me.GroupBox6.Controls.Add(Me.chkOption4)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(583, 182)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(366, 113)
        Me.GroupBox6.TabIndex = 796
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Controllo Stazionamento"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label128.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label128.Location = New System.Drawing.Point(172, 90)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(139, 15)
        Me.Label128.TabIndex = 799
        Me.Label128.Text = "[I tempi sono in secondi]"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.Location = New System.Drawing.Point(172, 67)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(92, 15)
        Me.Label46.TabIndex = 849
        Me.Label46.Text = "Ritardo Allarme"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIngresso
        '
        Me.txtIngresso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIngresso.ForeColor = System.Drawing.Color.Black
        Me.txtIngresso.Location = New System.Drawing.Point(309, 65)
        Me.txtIngresso.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIngresso.Name = "txtIngresso"
        Me.txtIngresso.Size = New System.Drawing.Size(47, 21)
        Me.txtIngresso.TabIndex = 848
        Me.txtIngresso.Tag = "0"
        Me.txtIngresso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIngresso, "Tempo Ingresso: 0..30 secondi")
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Location = New System.Drawing.Point(172, 44)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(108, 15)
        Me.Label45.TabIndex = 847
        Me.Label45.Text = "Ritardo Attivazione"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUscita
        '
        Me.txtUscita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUscita.ForeColor = System.Drawing.Color.Black
        Me.txtUscita.Location = New System.Drawing.Point(309, 42)
        Me.txtUscita.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUscita.Name = "txtUscita"
        Me.txtUscita.Size = New System.Drawing.Size(47, 21)
        Me.txtUscita.TabIndex = 846
        Me.txtUscita.Tag = "0"
        Me.txtUscita.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtUscita, "Tempo di Uscita: 5..30 secondi")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(172, 21)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 15)
        Me.Label4.TabIndex = 798
        Me.Label4.Text = "Sensibilità"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtReactMove
        '
        Me.txtReactMove.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReactMove.ForeColor = System.Drawing.Color.Black
        Me.txtReactMove.Location = New System.Drawing.Point(309, 19)
        Me.txtReactMove.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtReactMove.Name = "txtReactMove"
        Me.txtReactMove.Size = New System.Drawing.Size(47, 21)
        Me.txtReactMove.TabIndex = 797
        Me.txtReactMove.Tag = "0"
        Me.txtReactMove.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtReactMove, "1= massima; 30=minima")
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label237.Location = New System.Drawing.Point(7, 46)
        Me.Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(152, 63)
        Me.Label237.TabIndex = 795
        Me.Label237.Text = "Il Controllo Stazionamento si attiva o disattiva premendo il Tasto 1 per almeno 2" & _
    " sec."
        '
        'chkOption4
        '
        Me.chkOption4.AutoSize = True
        Me.chkOption4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOption4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkOption4.Location = New System.Drawing.Point(7, 22)
        Me.chkOption4.Name = "chkOption4"
        Me.chkOption4.Size = New System.Drawing.Size(69, 19)
        Me.chkOption4.TabIndex = 794
        Me.chkOption4.Text = "Abilitato"
        Me.chkOption4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.rbDown)
        Me.GroupBox1.Controls.Add(Me.rbVer)
        Me.GroupBox1.Controls.Add(Me.rbHor)
        Me.GroupBox1.Controls.Add(Me.Label238)
        Me.GroupBox1.Controls.Add(Me.PictureBox16)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.PictureBox15)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(583, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(366, 177)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Posizione di Lavoro"
        '
        'rbDown
        '
        Me.rbDown.AutoSize = True
        Me.rbDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDown.Location = New System.Drawing.Point(278, 24)
        Me.rbDown.Margin = New System.Windows.Forms.Padding(4)
        Me.rbDown.Name = "rbDown"
        Me.rbDown.Size = New System.Drawing.Size(14, 13)
        Me.rbDown.TabIndex = 135
        Me.rbDown.TabStop = True
        Me.rbDown.UseVisualStyleBackColor = True
        '
        'rbVer
        '
        Me.rbVer.AutoSize = True
        Me.rbVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVer.Location = New System.Drawing.Point(42, 24)
        Me.rbVer.Margin = New System.Windows.Forms.Padding(4)
        Me.rbVer.Name = "rbVer"
        Me.rbVer.Size = New System.Drawing.Size(14, 13)
        Me.rbVer.TabIndex = 132
        Me.rbVer.TabStop = True
        Me.rbVer.UseVisualStyleBackColor = True
        '
        'rbHor
        '
        Me.rbHor.AutoSize = True
        Me.rbHor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHor.Location = New System.Drawing.Point(153, 24)
        Me.rbHor.Margin = New System.Windows.Forms.Padding(4)
        Me.rbHor.Name = "rbHor"
        Me.rbHor.Size = New System.Drawing.Size(14, 13)
        Me.rbHor.TabIndex = 134
        Me.rbHor.TabStop = True
        Me.rbHor.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label238.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label238.Location = New System.Drawing.Point(21, 126)
        Me.Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(327, 48)
        Me.Label238.TabIndex = 849
        Me.Label238.Text = "La posizione normale di lavoro viene utilizzata dal controllo ""Uomo a Terra"" come " & _
    "riferimento per l'inclinazione ammessa"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox16.Location = New System.Drawing.Point(239, 49)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(98, 64)
        Me.PictureBox16.TabIndex = 133
        Me.PictureBox16.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox14.Location = New System.Drawing.Point(3, 33)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(99, 106)
        Me.PictureBox14.TabIndex = 0
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox15.Location = New System.Drawing.Point(99, 37)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(123, 88)
        Me.PictureBox15.TabIndex = 1
        Me.PictureBox15.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.chkStopControl)
        Me.GroupBox2.Controls.Add(Me.chkEnabDisab)
        Me.GroupBox2.Controls.Add(Me.rbNoControl)
        Me.GroupBox2.Controls.Add(Me.rbManLock)
        Me.GroupBox2.Controls.Add(Me.rbManGround)
        Me.GroupBox2.Controls.Add(Me.Label127)
        Me.GroupBox2.Controls.Add(Me.Label126)
        Me.GroupBox2.Controls.Add(Me.Label124)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtTimeLock)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtAngle)
        Me.GroupBox2.Controls.Add(Me.txtTimeInclination)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.btnInfoMove)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 1)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(569, 177)
        Me.GroupBox2.TabIndex = 135
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Controlli di movimento"
        '
        'chkStopControl
        '
        Me.chkStopControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStopControl.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkStopControl.Location = New System.Drawing.Point(216, 46)
        Me.chkStopControl.Margin = New System.Windows.Forms.Padding(4)
        Me.chkStopControl.Name = "chkStopControl"
        Me.chkStopControl.Size = New System.Drawing.Size(346, 35)
        Me.chkStopControl.TabIndex = 860
        Me.chkStopControl.Text = "Disattiva i Controlli quando viene collegato il" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "caricabatteria"
        Me.chkStopControl.UseVisualStyleBackColor = True
        '
        'chkEnabDisab
        '
        Me.chkEnabDisab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnabDisab.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkEnabDisab.Location = New System.Drawing.Point(216, 11)
        Me.chkEnabDisab.Margin = New System.Windows.Forms.Padding(4)
        Me.chkEnabDisab.Name = "chkEnabDisab"
        Me.chkEnabDisab.Size = New System.Drawing.Size(346, 35)
        Me.chkEnabDisab.TabIndex = 386
        Me.chkEnabDisab.Text = "Consenti Attivazione / Disattivazione Controlli mediante" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la pressione co" & _
    "ntemporanea dei Tasti 1 e 4"
        Me.chkEnabDisab.UseVisualStyleBackColor = True
        '
        'rbNoControl
        '
        Me.rbNoControl.AutoSize = True
        Me.rbNoControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbNoControl.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbNoControl.Location = New System.Drawing.Point(10, 67)
        Me.rbNoControl.Name = "rbNoControl"
        Me.rbNoControl.Size = New System.Drawing.Size(119, 19)
        Me.rbNoControl.TabIndex = 861
        Me.rbNoControl.TabStop = True
        Me.rbNoControl.Text = "Nessun Controllo"
        Me.rbNoControl.UseVisualStyleBackColor = True
        '
        'rbManLock
        '
        Me.rbManLock.AutoSize = True
        Me.rbManLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbManLock.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbManLock.Location = New System.Drawing.Point(10, 44)
        Me.rbManLock.Name = "rbManLock"
        Me.rbManLock.Size = New System.Drawing.Size(175, 19)
        Me.rbManLock.TabIndex = 848
        Me.rbManLock.TabStop = True
        Me.rbManLock.Text = "Allarme se Uomo Immobile"
        Me.rbManLock.UseVisualStyleBackColor = True
        '
        'rbManGround
        '
        Me.rbManGround.AutoSize = True
        Me.rbManGround.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbManGround.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbManGround.Location = New System.Drawing.Point(10, 21)
        Me.rbManGround.Name = "rbManGround"
        Me.rbManGround.Size = New System.Drawing.Size(162, 19)
        Me.rbManGround.TabIndex = 847
        Me.rbManGround.TabStop = True
        Me.rbManGround.Text = "Allarme se Uomo a Terra"
        Me.rbManGround.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label127.Location = New System.Drawing.Point(256, 148)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(44, 13)
        Me.Label127.TabIndex = 844
        Me.Label127.Text = "secondi"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label126.Location = New System.Drawing.Point(256, 124)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(44, 13)
        Me.Label126.TabIndex = 843
        Me.Label126.Text = "secondi"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label124.Location = New System.Drawing.Point(256, 98)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(30, 13)
        Me.Label124.TabIndex = 842
        Me.Label124.Text = "gradi"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(7, 146)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(166, 15)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "Tempo Immobilità consentita"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTimeLock
        '
        Me.txtTimeLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeLock.ForeColor = System.Drawing.Color.Black
        Me.txtTimeLock.Location = New System.Drawing.Point(210, 143)
        Me.txtTimeLock.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTimeLock.Name = "txtTimeLock"
        Me.txtTimeLock.Size = New System.Drawing.Size(44, 21)
        Me.txtTimeLock.TabIndex = 129
        Me.txtTimeLock.Tag = "0"
        Me.txtTimeLock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeLock, "60 ... 3600")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Location = New System.Drawing.Point(7, 96)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(185, 15)
        Me.Label18.TabIndex = 115
        Me.Label18.Text = "Massima Inclinazione ammessa"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAngle
        '
        Me.txtAngle.BackColor = System.Drawing.Color.White
        Me.txtAngle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAngle.ForeColor = System.Drawing.Color.Black
        Me.txtAngle.Location = New System.Drawing.Point(210, 92)
        Me.txtAngle.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtAngle.Name = "txtAngle"
        Me.txtAngle.Size = New System.Drawing.Size(44, 21)
        Me.txtAngle.TabIndex = 113
        Me.txtAngle.Tag = "0"
        Me.txtAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtAngle, "0 ... 90° a passi di 15°")
        '
        'txtTimeInclination
        '
        Me.txtTimeInclination.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeInclination.ForeColor = System.Drawing.Color.Black
        Me.txtTimeInclination.Location = New System.Drawing.Point(210, 117)
        Me.txtTimeInclination.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTimeInclination.Name = "txtTimeInclination"
        Me.txtTimeInclination.Size = New System.Drawing.Size(44, 21)
        Me.txtTimeInclination.TabIndex = 122
        Me.txtTimeInclination.Tag = "0"
        Me.txtTimeInclination.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeInclination, "5 ... 3600")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(7, 121)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(174, 15)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "Tempo Inclinazione consentita"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnInfoMove
        '
        Me.btnInfoMove.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoMove.BackgroundImage = CType(resources.GetObject("btnInfoMove.BackgroundImage"), System.Drawing.Image)
        Me.btnInfoMove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInfoMove.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnInfoMove.FlatAppearance.BorderSize = 0
        Me.btnInfoMove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnInfoMove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoMove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInfoMove.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfoMove.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnInfoMove.Location = New System.Drawing.Point(503, 87)
        Me.btnInfoMove.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnInfoMove.Name = "btnInfoMove"
        Me.btnInfoMove.Size = New System.Drawing.Size(25, 26)
        Me.btnInfoMove.TabIndex = 841
        Me.btnInfoMove.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(329, 61)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(186, 110)
        Me.PictureBox2.TabIndex = 387
        Me.PictureBox2.TabStop = False
        '
        'gbAvvisi
        '
        Me.gbAvvisi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAvvisi.Controls.Add(Me.Label34)
        Me.gbAvvisi.Controls.Add(Me.chkBeepSwitch)
        Me.gbAvvisi.Controls.Add(Me.chkPositionBeep)
        Me.gbAvvisi.Controls.Add(Me.Label80)
        Me.gbAvvisi.Controls.Add(Me.Label14)
        Me.gbAvvisi.Controls.Add(Me.chkFlickFlick)
        Me.gbAvvisi.Controls.Add(Me.btnVibra)
        Me.gbAvvisi.Controls.Add(Me.btnBuzzer)
        Me.gbAvvisi.Controls.Add(Me.chkVibraCall)
        Me.gbAvvisi.Controls.Add(Me.txtNumberBeep)
        Me.gbAvvisi.Controls.Add(Me.Label16)
        Me.gbAvvisi.Controls.Add(Me.chkToutVibra)
        Me.gbAvvisi.Controls.Add(Me.txtFreqNota)
        Me.gbAvvisi.Controls.Add(Me.txtIntensita)
        Me.gbAvvisi.Controls.Add(Me.Label151)
        Me.gbAvvisi.Controls.Add(Me.Label107)
        Me.gbAvvisi.Controls.Add(Me.chkWithBeep)
        Me.gbAvvisi.Controls.Add(Me.chkToutBuzzer)
        Me.gbAvvisi.Controls.Add(Me.txtVolume)
        Me.gbAvvisi.Controls.Add(Me.PictureBox4)
        Me.gbAvvisi.Controls.Add(Me.PictureBox5)
        Me.gbAvvisi.Controls.Add(Me.Label152)
        Me.gbAvvisi.Controls.Add(Me.Label15)
        Me.gbAvvisi.Controls.Add(Me.txtTimeVibra)
        Me.gbAvvisi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAvvisi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gbAvvisi.Location = New System.Drawing.Point(8, 297)
        Me.gbAvvisi.Margin = New System.Windows.Forms.Padding(4)
        Me.gbAvvisi.Name = "gbAvvisi"
        Me.gbAvvisi.Padding = New System.Windows.Forms.Padding(4)
        Me.gbAvvisi.Size = New System.Drawing.Size(941, 158)
        Me.gbAvvisi.TabIndex = 136
        Me.gbAvvisi.TabStop = False
        Me.gbAvvisi.Text = "Avvisi all'Utente"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label34.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Location = New System.Drawing.Point(382, 95)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 15)
        Me.Label34.TabIndex = 855
        Me.Label34.Text = "Led"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBeepSwitch
        '
        Me.chkBeepSwitch.AutoSize = True
        Me.chkBeepSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBeepSwitch.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkBeepSwitch.Location = New System.Drawing.Point(36, 45)
        Me.chkBeepSwitch.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBeepSwitch.Name = "chkBeepSwitch"
        Me.chkBeepSwitch.Size = New System.Drawing.Size(228, 19)
        Me.chkBeepSwitch.TabIndex = 854
        Me.chkBeepSwitch.Text = "Conferma Validità Pressione Pulsanti"
        Me.chkBeepSwitch.UseVisualStyleBackColor = True
        '
        'chkPositionBeep
        '
        Me.chkPositionBeep.AutoSize = True
        Me.chkPositionBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPositionBeep.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkPositionBeep.Location = New System.Drawing.Point(36, 83)
        Me.chkPositionBeep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPositionBeep.Name = "chkPositionBeep"
        Me.chkPositionBeep.Size = New System.Drawing.Size(252, 19)
        Me.chkPositionBeep.TabIndex = 853
        Me.chkPositionBeep.Text = "Allarme imminente di Posizione Anomala"
        Me.chkPositionBeep.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label80.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label80.Location = New System.Drawing.Point(382, 24)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(79, 15)
        Me.Label80.TabIndex = 851
        Me.Label80.Text = "Con Vibracall"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(33, 24)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 15)
        Me.Label14.TabIndex = 850
        Me.Label14.Text = "Con Buzzer"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkFlickFlick
        '
        Me.chkFlickFlick.AutoSize = True
        Me.chkFlickFlick.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlickFlick.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkFlickFlick.Location = New System.Drawing.Point(384, 112)
        Me.chkFlickFlick.Margin = New System.Windows.Forms.Padding(4)
        Me.chkFlickFlick.Name = "chkFlickFlick"
        Me.chkFlickFlick.Size = New System.Drawing.Size(212, 34)
        Me.chkFlickFlick.TabIndex = 5
        Me.chkFlickFlick.Text = "Breve lampeggio verde dopo la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pressione di un qualsiasi pulsante"
        Me.chkFlickFlick.UseVisualStyleBackColor = True
        '
        'btnVibra
        '
        Me.btnVibra.BackColor = System.Drawing.Color.Transparent
        Me.btnVibra.BackgroundImage = CType(resources.GetObject("btnVibra.BackgroundImage"), System.Drawing.Image)
        Me.btnVibra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVibra.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnVibra.FlatAppearance.BorderSize = 0
        Me.btnVibra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnVibra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVibra.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVibra.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVibra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnVibra.Location = New System.Drawing.Point(893, 107)
        Me.btnVibra.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnVibra.Name = "btnVibra"
        Me.btnVibra.Size = New System.Drawing.Size(25, 26)
        Me.btnVibra.TabIndex = 848
        Me.ToolTip1.SetToolTip(Me.btnVibra, "Test")
        Me.btnVibra.UseVisualStyleBackColor = False
        '
        'btnBuzzer
        '
        Me.btnBuzzer.BackColor = System.Drawing.Color.Transparent
        Me.btnBuzzer.BackgroundImage = CType(resources.GetObject("btnBuzzer.BackgroundImage"), System.Drawing.Image)
        Me.btnBuzzer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBuzzer.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnBuzzer.FlatAppearance.BorderSize = 0
        Me.btnBuzzer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnBuzzer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBuzzer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBuzzer.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuzzer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnBuzzer.Location = New System.Drawing.Point(891, 35)
        Me.btnBuzzer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnBuzzer.Name = "btnBuzzer"
        Me.btnBuzzer.Size = New System.Drawing.Size(25, 26)
        Me.btnBuzzer.TabIndex = 849
        Me.ToolTip1.SetToolTip(Me.btnBuzzer, "Test")
        Me.btnBuzzer.UseVisualStyleBackColor = False
        '
        'chkVibraCall
        '
        Me.chkVibraCall.AutoSize = True
        Me.chkVibraCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVibraCall.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkVibraCall.Location = New System.Drawing.Point(384, 64)
        Me.chkVibraCall.Margin = New System.Windows.Forms.Padding(4)
        Me.chkVibraCall.Name = "chkVibraCall"
        Me.chkVibraCall.Size = New System.Drawing.Size(157, 19)
        Me.chkVibraCall.TabIndex = 811
        Me.chkVibraCall.Text = "Conferma Trasmissione"
        Me.chkVibraCall.UseVisualStyleBackColor = True
        '
        'txtNumberBeep
        '
        Me.txtNumberBeep.BackColor = System.Drawing.Color.White
        Me.txtNumberBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumberBeep.ForeColor = System.Drawing.Color.Black
        Me.txtNumberBeep.Location = New System.Drawing.Point(266, 122)
        Me.txtNumberBeep.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNumberBeep.Name = "txtNumberBeep"
        Me.txtNumberBeep.Size = New System.Drawing.Size(42, 20)
        Me.txtNumberBeep.TabIndex = 189
        Me.txtNumberBeep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNumberBeep, "0 .. 10")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Location = New System.Drawing.Point(33, 128)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(194, 13)
        Me.Label16.TabIndex = 190
        Me.Label16.Text = "Numero Beep di conferma Trasmissione"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkToutVibra
        '
        Me.chkToutVibra.AutoSize = True
        Me.chkToutVibra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkToutVibra.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkToutVibra.Location = New System.Drawing.Point(384, 45)
        Me.chkToutVibra.Margin = New System.Windows.Forms.Padding(4)
        Me.chkToutVibra.Name = "chkToutVibra"
        Me.chkToutVibra.Size = New System.Drawing.Size(192, 19)
        Me.chkToutVibra.TabIndex = 810
        Me.chkToutVibra.Text = "Timer di Controllo in scadenza"
        Me.chkToutVibra.UseVisualStyleBackColor = True
        '
        'txtFreqNota
        '
        Me.txtFreqNota.BackColor = System.Drawing.Color.White
        Me.txtFreqNota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreqNota.ForeColor = System.Drawing.Color.Black
        Me.txtFreqNota.Location = New System.Drawing.Point(837, 50)
        Me.txtFreqNota.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFreqNota.MaxLength = 5
        Me.txtFreqNota.Name = "txtFreqNota"
        Me.txtFreqNota.Size = New System.Drawing.Size(48, 21)
        Me.txtFreqNota.TabIndex = 813
        Me.txtFreqNota.Tag = "0"
        Me.txtFreqNota.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFreqNota, "400 .. 4400 Hz (step 400 Hz)")
        '
        'txtIntensita
        '
        Me.txtIntensita.BackColor = System.Drawing.Color.White
        Me.txtIntensita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntensita.ForeColor = System.Drawing.Color.Black
        Me.txtIntensita.Location = New System.Drawing.Point(837, 100)
        Me.txtIntensita.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIntensita.Name = "txtIntensita"
        Me.txtIntensita.Size = New System.Drawing.Size(48, 21)
        Me.txtIntensita.TabIndex = 148
        Me.txtIntensita.Tag = "0"
        Me.txtIntensita.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIntensita, "0 .. 5 (5=max)")
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label151.Location = New System.Drawing.Point(720, 102)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(103, 15)
        Me.Label151.TabIndex = 147
        Me.Label151.Text = "Intensità Vibracall"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label107.Location = New System.Drawing.Point(720, 59)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(57, 15)
        Me.Label107.TabIndex = 812
        Me.Label107.Text = "Nota [Hz]"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkWithBeep
        '
        Me.chkWithBeep.AutoSize = True
        Me.chkWithBeep.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWithBeep.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkWithBeep.Location = New System.Drawing.Point(36, 102)
        Me.chkWithBeep.Margin = New System.Windows.Forms.Padding(4)
        Me.chkWithBeep.Name = "chkWithBeep"
        Me.chkWithBeep.Size = New System.Drawing.Size(157, 19)
        Me.chkWithBeep.TabIndex = 146
        Me.chkWithBeep.Text = "Conferma Trasmissione"
        Me.chkWithBeep.UseVisualStyleBackColor = True
        '
        'chkToutBuzzer
        '
        Me.chkToutBuzzer.AutoSize = True
        Me.chkToutBuzzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkToutBuzzer.ForeColor = System.Drawing.Color.MidnightBlue
        Me.chkToutBuzzer.Location = New System.Drawing.Point(36, 64)
        Me.chkToutBuzzer.Margin = New System.Windows.Forms.Padding(4)
        Me.chkToutBuzzer.Name = "chkToutBuzzer"
        Me.chkToutBuzzer.Size = New System.Drawing.Size(192, 19)
        Me.chkToutBuzzer.TabIndex = 143
        Me.chkToutBuzzer.Text = "Timer di Controllo in scadenza"
        Me.chkToutBuzzer.UseVisualStyleBackColor = True
        '
        'txtVolume
        '
        Me.txtVolume.BackColor = System.Drawing.Color.White
        Me.txtVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolume.ForeColor = System.Drawing.Color.Black
        Me.txtVolume.Location = New System.Drawing.Point(837, 25)
        Me.txtVolume.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(48, 21)
        Me.txtVolume.TabIndex = 150
        Me.txtVolume.Tag = "0"
        Me.txtVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtVolume, "0 ... 5 (5=max)")
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(643, 89)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(70, 66)
        Me.PictureBox4.TabIndex = 141
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.Location = New System.Drawing.Point(640, 18)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(80, 61)
        Me.PictureBox5.TabIndex = 142
        Me.PictureBox5.TabStop = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label152.Location = New System.Drawing.Point(720, 31)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(90, 15)
        Me.Label152.TabIndex = 149
        Me.Label152.Text = "Volume Buzzer"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(720, 129)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 15)
        Me.Label15.TabIndex = 138
        Me.Label15.Text = "Durata [ms]"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTimeVibra
        '
        Me.txtTimeVibra.BackColor = System.Drawing.Color.White
        Me.txtTimeVibra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeVibra.ForeColor = System.Drawing.Color.Black
        Me.txtTimeVibra.Location = New System.Drawing.Point(837, 126)
        Me.txtTimeVibra.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTimeVibra.Name = "txtTimeVibra"
        Me.txtTimeVibra.Size = New System.Drawing.Size(48, 21)
        Me.txtTimeVibra.TabIndex = 137
        Me.txtTimeVibra.Tag = "0"
        Me.txtTimeVibra.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTimeVibra, "0 .. 4000 ms (step di 100 ms)")
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label25)
        Me.GroupBox16.Controls.Add(Me.txtPreAlarm)
        Me.GroupBox16.Controls.Add(Me.rbVivo)
        Me.GroupBox16.Controls.Add(Me.rbIndipendente)
        Me.GroupBox16.Controls.Add(Me.Label123)
        Me.GroupBox16.Controls.Add(Me.rbPreAll)
        Me.GroupBox16.Controls.Add(Me.Label150)
        Me.GroupBox16.Controls.Add(Me.txtAllerta)
        Me.GroupBox16.Controls.Add(Me.PictureBox3)
        Me.GroupBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox16.Location = New System.Drawing.Point(8, 182)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(569, 113)
        Me.GroupBox16.TabIndex = 788
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Timer e Tasto 1"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Location = New System.Drawing.Point(509, 92)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 13)
        Me.Label25.TabIndex = 849
        Me.Label25.Text = "secondi"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPreAlarm
        '
        Me.txtPreAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreAlarm.ForeColor = System.Drawing.Color.Black
        Me.txtPreAlarm.Location = New System.Drawing.Point(19, 88)
        Me.txtPreAlarm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPreAlarm.Name = "txtPreAlarm"
        Me.txtPreAlarm.Size = New System.Drawing.Size(56, 21)
        Me.txtPreAlarm.TabIndex = 120
        Me.txtPreAlarm.Tag = "0"
        Me.txtPreAlarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPreAlarm, "0 ... 1440")
        '
        'rbVivo
        '
        Me.rbVivo.AutoSize = True
        Me.rbVivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVivo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbVivo.Location = New System.Drawing.Point(89, 61)
        Me.rbVivo.Margin = New System.Windows.Forms.Padding(4)
        Me.rbVivo.Name = "rbVivo"
        Me.rbVivo.Size = New System.Drawing.Size(451, 19)
        Me.rbVivo.TabIndex = 133
        Me.rbVivo.TabStop = True
        Me.rbVivo.Text = "Timer controllo Esistenza in Vita. Tasto 1 per ricarica Timer al valore nominale."
        Me.rbVivo.UseVisualStyleBackColor = True
        '
        'rbIndipendente
        '
        Me.rbIndipendente.AutoSize = True
        Me.rbIndipendente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbIndipendente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbIndipendente.Location = New System.Drawing.Point(89, 19)
        Me.rbIndipendente.Margin = New System.Windows.Forms.Padding(4)
        Me.rbIndipendente.Name = "rbIndipendente"
        Me.rbIndipendente.Size = New System.Drawing.Size(397, 19)
        Me.rbIndipendente.TabIndex = 791
        Me.rbIndipendente.TabStop = True
        Me.rbIndipendente.Text = "Timer assente.  Tasto 1 disponibile per il controllo di Stazionamento."
        Me.rbIndipendente.UseVisualStyleBackColor = True
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label123.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label123.Location = New System.Drawing.Point(79, 92)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(34, 13)
        Me.Label123.TabIndex = 845
        Me.Label123.Text = "minuti"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbPreAll
        '
        Me.rbPreAll.AutoSize = True
        Me.rbPreAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPreAll.ForeColor = System.Drawing.Color.MidnightBlue
        Me.rbPreAll.Location = New System.Drawing.Point(89, 40)
        Me.rbPreAll.Margin = New System.Windows.Forms.Padding(4)
        Me.rbPreAll.Name = "rbPreAll"
        Me.rbPreAll.Size = New System.Drawing.Size(396, 19)
        Me.rbPreAll.TabIndex = 132
        Me.rbPreAll.TabStop = True
        Me.rbPreAll.Text = "Timer controllo Stato di Preallarme. Tasto 1 per Start/Stop del Timer."
        Me.rbPreAll.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label150.Location = New System.Drawing.Point(149, 90)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(292, 15)
        Me.Label150.TabIndex = 144
        Me.Label150.Text = "Tempo di Preavviso prima della Scadenza del Timer"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAllerta
        '
        Me.txtAllerta.BackColor = System.Drawing.Color.White
        Me.txtAllerta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAllerta.ForeColor = System.Drawing.Color.Black
        Me.txtAllerta.Location = New System.Drawing.Point(458, 88)
        Me.txtAllerta.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtAllerta.Name = "txtAllerta"
        Me.txtAllerta.Size = New System.Drawing.Size(48, 21)
        Me.txtAllerta.TabIndex = 145
        Me.txtAllerta.Tag = "0"
        Me.txtAllerta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtAllerta, "0 .. 240")
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Location = New System.Drawing.Point(2, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(74, 71)
        Me.PictureBox3.TabIndex = 122
        Me.PictureBox3.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Size = New System.Drawing.Size(972, 468)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = " Log & Service "
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(107, Byte), Integer))
        Me.Panel5.Controls.Add(Me.pnlEvents)
        Me.Panel5.Controls.Add(Me.ProgressBar2)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.lswMyEv)
        Me.Panel5.Controls.Add(Me.Panel16)
        Me.Panel5.Controls.Add(Me.pnlMap)
        Me.Panel5.Controls.Add(Me.lswLog)
        Me.Panel5.Controls.Add(Me.lblNumber)
        Me.Panel5.Controls.Add(Me.PanelUpload)
        Me.Panel5.Controls.Add(Me.lblCode)
        Me.Panel5.Controls.Add(Me.lblTime)
        Me.Panel5.Controls.Add(Me.lblYesNo)
    End Sub

End Class
