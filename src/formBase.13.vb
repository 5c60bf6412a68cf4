Partial Public Class formBase
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBase))
        Me.Panel5.Controls.Add(Me.lblLNG)
        Me.Panel5.Controls.Add(Me.lblInfo)
        Me.Panel5.Location = New System.Drawing.Point(4, 4)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(966, 464)
        Me.Panel5.TabIndex = 551
        '
        'pnlEvents
        '
        Me.pnlEvents.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.pnlEvents.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlEvents.Controls.Add(Me.Button7)
        Me.pnlEvents.Controls.Add(Me.btnReadEvents)
        Me.pnlEvents.Controls.Add(Me.Label232)
        Me.pnlEvents.Controls.Add(Me.txtNumEvents)
        Me.pnlEvents.Controls.Add(Me.Label166)
        Me.pnlEvents.Location = New System.Drawing.Point(582, 4)
        Me.pnlEvents.Name = "pnlEvents"
        Me.pnlEvents.Size = New System.Drawing.Size(178, 110)
        Me.pnlEvents.TabIndex = 800
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = CType(resources.GetObject("Button7.BackgroundImage"), System.Drawing.Image)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Button7.Location = New System.Drawing.Point(146, 1)
        Me.Button7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(25, 26)
        Me.Button7.TabIndex = 863
        Me.ToolTip1.SetToolTip(Me.Button7, "Infromazioni sugli APN")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'btnReadEvents
        '
        Me.btnReadEvents.BackColor = System.Drawing.Color.Gainsboro
        Me.btnReadEvents.BackgroundImage = CType(resources.GetObject("btnReadEvents.BackgroundImage"), System.Drawing.Image)
        Me.btnReadEvents.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReadEvents.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnReadEvents.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnReadEvents.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnReadEvents.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadEvents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadEvents.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnReadEvents.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReadEvents.Location = New System.Drawing.Point(7, 27)
        Me.btnReadEvents.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnReadEvents.Name = "btnReadEvents"
        Me.btnReadEvents.Size = New System.Drawing.Size(90, 56)
        Me.btnReadEvents.TabIndex = 820
        Me.ToolTip1.SetToolTip(Me.btnReadEvents, "Download memoria eventi del pocket")
        Me.btnReadEvents.UseVisualStyleBackColor = False
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Location = New System.Drawing.Point(4, 5)
        Me.Label232.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(96, 14)
        Me.Label232.TabIndex = 822
        Me.Label232.Text = "Lettura Eventi"
        '
        'txtNumEvents
        '
        Me.txtNumEvents.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumEvents.ForeColor = System.Drawing.Color.Black
        Me.txtNumEvents.Location = New System.Drawing.Point(105, 52)
        Me.txtNumEvents.MaxLength = 5
        Me.txtNumEvents.Name = "txtNumEvents"
        Me.txtNumEvents.Size = New System.Drawing.Size(61, 21)
        Me.txtNumEvents.TabIndex = 825
        Me.txtNumEvents.Tag = "1"
        Me.txtNumEvents.Text = "40"
        Me.txtNumEvents.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtNumEvents, "Numero di eventi da leggere. Max. 1016")
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(102, 38)
        Me.Label166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(60, 13)
        Me.Label166.TabIndex = 826
        Me.Label166.Text = "N° eventi"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.LightCyan
        Me.ProgressBar2.Location = New System.Drawing.Point(55, 304)
        Me.ProgressBar2.Maximum = 150
        Me.ProgressBar2.Minimum = 1
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(858, 20)
        Me.ProgressBar2.TabIndex = 825
        Me.ProgressBar2.Value = 1
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.BindingNavigator1)
        Me.Panel6.Controls.Add(Me.rbEv)
        Me.Panel6.Controls.Add(Me.btnGetTrace)
        Me.Panel6.Controls.Add(Me.txtVersione)
        Me.Panel6.Controls.Add(Me.lbl7)
        Me.Panel6.Controls.Add(Me.rbLog)
        Me.Panel6.Controls.Add(Me.chkLock)
        Me.Panel6.Location = New System.Drawing.Point(6, 117)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(954, 41)
        Me.Panel6.TabIndex = 827
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BackColor = System.Drawing.Color.Transparent
        Me.BindingNavigator1.CountItem = Me.bnCntItem
        Me.BindingNavigator1.CountItemFormat = "{0000}"
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorSeparator, Me.ToolStripLabel2, Me.bnpItem, Me.ToolStripLabel3, Me.bnCntItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel4, Me.tstTxt})
        Me.BindingNavigator1.Location = New System.Drawing.Point(4, 6)
        Me.BindingNavigator1.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(459, 27)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'bnCntItem
        '
        Me.bnCntItem.AutoSize = False
        Me.bnCntItem.Name = "bnCntItem"
        Me.bnCntItem.Size = New System.Drawing.Size(46, 28)
        Me.bnCntItem.Text = "{0000}"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.AutoSize = False
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.DoubleClickEnabled = True
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveFirstItem.Text = "0"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Vai all'inizio"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.AutoSize = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(44, 28)
        Me.ToolStripLabel2.Text = " Linea:"
        '
        'bnpItem
        '
        Me.bnpItem.AccessibleName = "Posizione"
        Me.bnpItem.AutoSize = False
        Me.bnpItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bnpItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnpItem.Name = "bnpItem"
        Me.bnpItem.ReadOnly = True
        Me.bnpItem.Size = New System.Drawing.Size(54, 22)
        Me.bnpItem.Text = "0"
        Me.bnpItem.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.AutoSize = False
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(50, 28)
        Me.ToolStripLabel3.Text = " Totale:"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.AutoSize = False
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.DoubleClickEnabled = True
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Vai all'ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(32, 24)
        Me.ToolStripLabel4.Text = "Info:"
        '
        'tstTxt
        '
        Me.tstTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tstTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tstTxt.Name = "tstTxt"
        Me.tstTxt.ReadOnly = True
        Me.tstTxt.Size = New System.Drawing.Size(126, 27)
        Me.tstTxt.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbEv
        '
        Me.rbEv.AutoSize = True
        Me.rbEv.Checked = True
        Me.rbEv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbEv.Location = New System.Drawing.Point(659, 3)
        Me.rbEv.Name = "rbEv"
        Me.rbEv.Size = New System.Drawing.Size(95, 17)
        Me.rbEv.TabIndex = 823
        Me.rbEv.TabStop = True
        Me.rbEv.Text = "Finestra Eventi"
        Me.rbEv.UseVisualStyleBackColor = True
        Me.rbEv.Visible = False
        '
        'btnGetTrace
        '
        Me.btnGetTrace.BackColor = System.Drawing.Color.NavajoWhite
        Me.btnGetTrace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnGetTrace.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnGetTrace.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnGetTrace.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnGetTrace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetTrace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetTrace.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnGetTrace.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGetTrace.Location = New System.Drawing.Point(851, 8)
        Me.btnGetTrace.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnGetTrace.Name = "btnGetTrace"
        Me.btnGetTrace.Size = New System.Drawing.Size(90, 23)
        Me.btnGetTrace.TabIndex = 824
        Me.btnGetTrace.Text = "Ricarica Track per Google Map"
        Me.btnGetTrace.UseVisualStyleBackColor = False
        '
        'txtVersione
        '
        Me.txtVersione.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtVersione.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVersione.Location = New System.Drawing.Point(550, 11)
        Me.txtVersione.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVersione.Name = "txtVersione"
        Me.txtVersione.ReadOnly = True
        Me.txtVersione.Size = New System.Drawing.Size(88, 22)
        Me.txtVersione.TabIndex = 814
        Me.txtVersione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.BackColor = System.Drawing.Color.Transparent
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.Black
        Me.lbl7.Location = New System.Drawing.Point(478, 4)
        Me.lbl7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(59, 30)
        Me.lbl7.TabIndex = 813
        Me.lbl7.Text = "Versione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Firmware"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbLog
        '
        Me.rbLog.AutoSize = True
        Me.rbLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLog.Location = New System.Drawing.Point(659, 21)
        Me.rbLog.Name = "rbLog"
        Me.rbLog.Size = New System.Drawing.Size(83, 17)
        Me.rbLog.TabIndex = 822
        Me.rbLog.Text = "Finestra Log"
        Me.rbLog.UseVisualStyleBackColor = True
        Me.rbLog.Visible = False
        '
        'chkLock
        '
        Me.chkLock.AutoSize = True
        Me.chkLock.Location = New System.Drawing.Point(761, 12)
        Me.chkLock.Name = "chkLock"
        Me.chkLock.Size = New System.Drawing.Size(80, 18)
        Me.chkLock.TabIndex = 792
        Me.chkLock.Text = "No Scroll"
        Me.chkLock.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label6)
        Me.Panel16.Controls.Add(Me.txtNote)
        Me.Panel16.Location = New System.Drawing.Point(6, 4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(186, 110)
        Me.Panel16.TabIndex = 793
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 5)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 14)
        Me.Label6.TabIndex = 823
        Me.Label6.Text = "Note di Servizio"
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNote.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtNote.Location = New System.Drawing.Point(8, 23)
        Me.txtNote.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNote.MaxLength = 63
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtNote.Size = New System.Drawing.Size(169, 80)
        Me.txtNote.TabIndex = 149
        Me.txtNote.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnlMap
        '
        Me.pnlMap.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.pnlMap.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMap.Controls.Add(Me.Button5)
        Me.pnlMap.Controls.Add(Me.txtLast)
        Me.pnlMap.Controls.Add(Me.chkCells)
        Me.pnlMap.Controls.Add(Me.Label61)
        Me.pnlMap.Controls.Add(Me.txtFirst)
        Me.pnlMap.Controls.Add(Me.Label35)
        Me.pnlMap.Controls.Add(Me.Label233)
        Me.pnlMap.Controls.Add(Me.btnMap)
        Me.pnlMap.Location = New System.Drawing.Point(764, 4)
        Me.pnlMap.Name = "pnlMap"
        Me.pnlMap.Size = New System.Drawing.Size(196, 110)
        Me.pnlMap.TabIndex = 799
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Button5.Location = New System.Drawing.Point(163, 1)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 26)
        Me.Button5.TabIndex = 861
        Me.Button5.UseVisualStyleBackColor = False
        '
        'txtLast
        '
        Me.txtLast.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLast.ForeColor = System.Drawing.Color.Black
        Me.txtLast.Location = New System.Drawing.Point(137, 57)
        Me.txtLast.MaxLength = 5
        Me.txtLast.Name = "txtLast"
        Me.txtLast.Size = New System.Drawing.Size(47, 21)
        Me.txtLast.TabIndex = 830
        Me.txtLast.Tag = "1"
        Me.txtLast.Text = "40"
        Me.txtLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtLast, "Ultimo Evento da Mostrare")
        '
        'chkCells
        '
        Me.chkCells.AutoSize = True
        Me.chkCells.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCells.Location = New System.Drawing.Point(8, 86)
        Me.chkCells.Name = "chkCells"
        Me.chkCells.Size = New System.Drawing.Size(165, 17)
        Me.chkCells.TabIndex = 831
        Me.chkCells.Text = "Includi tracce ""Gps=NO"""
        Me.ToolTip1.SetToolTip(Me.chkCells, "Posizione delle celle GSM")
        Me.chkCells.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(108, 61)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(19, 13)
        Me.Label61.TabIndex = 829
        Me.Label61.Text = "a:"
        '
        'txtFirst
        '
        Me.txtFirst.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirst.ForeColor = System.Drawing.Color.Black
        Me.txtFirst.Location = New System.Drawing.Point(137, 34)
        Me.txtFirst.MaxLength = 5
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.Size = New System.Drawing.Size(47, 21)
        Me.txtFirst.TabIndex = 828
        Me.txtFirst.Tag = "1"
        Me.txtFirst.Text = "1"
        Me.txtFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFirst, "Primo Evento da Mostrare")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(101, 39)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(26, 13)
        Me.Label35.TabIndex = 827
        Me.Label35.Text = "da:"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.Location = New System.Drawing.Point(5, 5)
        Me.Label233.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(62, 14)
        Me.Label233.TabIndex = 823
        Me.Label233.Text = "Percorso"
        '
        'btnMap
        '
        Me.btnMap.BackColor = System.Drawing.Color.OliveDrab
        Me.btnMap.BackgroundImage = CType(resources.GetObject("btnMap.BackgroundImage"), System.Drawing.Image)
        Me.btnMap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMap.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnMap.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnMap.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMap.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnMap.Location = New System.Drawing.Point(8, 27)
        Me.btnMap.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnMap.Name = "btnMap"
        Me.btnMap.Size = New System.Drawing.Size(90, 56)
        Me.btnMap.TabIndex = 821
        Me.btnMap.Text = "MAP"
        Me.ToolTip1.SetToolTip(Me.btnMap, "Attiva Google Map")
        Me.btnMap.UseVisualStyleBackColor = False
        '
        'lswLog
        '
        Me.lswLog.Location = New System.Drawing.Point(6, 162)
        Me.lswLog.Name = "lswLog"
        Me.lswLog.Size = New System.Drawing.Size(954, 298)
        Me.lswLog.TabIndex = 798
        Me.lswLog.UseCompatibleStateImageBehavior = False
        '
        'lblNumber
        '
        Me.lblNumber.AutoSize = True
        Me.lblNumber.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblNumber.Location = New System.Drawing.Point(21, 405)
        Me.lblNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(47, 14)
        Me.lblNumber.TabIndex = 826
        Me.lblNumber.Text = "10000"
        Me.lblNumber.Visible = False
        '
        'PanelUpload
        '
        Me.PanelUpload.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.PanelUpload.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelUpload.Controls.Add(Me.Button4)
        Me.PanelUpload.Controls.Add(Me.txtApp)
        Me.PanelUpload.Controls.Add(Me.btnStartUpLoad)
        Me.PanelUpload.Controls.Add(Me.Label59)
        Me.PanelUpload.Controls.Add(Me.lblBlock)
        Me.PanelUpload.Controls.Add(Me.Label22)
        Me.PanelUpload.Controls.Add(Me.ProgressBar1)
        Me.PanelUpload.Controls.Add(Me.Label63)
        Me.PanelUpload.Controls.Add(Me.btnGetApp)
        Me.PanelUpload.Location = New System.Drawing.Point(195, 4)
        Me.PanelUpload.Name = "PanelUpload"
        Me.PanelUpload.Size = New System.Drawing.Size(383, 110)
        Me.PanelUpload.TabIndex = 795
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Button4.Location = New System.Drawing.Point(351, 1)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 26)
        Me.Button4.TabIndex = 860
        Me.Button4.UseVisualStyleBackColor = False
        '
        'txtApp
        '
        Me.txtApp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApp.Location = New System.Drawing.Point(66, 53)
        Me.txtApp.Name = "txtApp"
        Me.txtApp.ReadOnly = True
        Me.txtApp.Size = New System.Drawing.Size(308, 21)
        Me.txtApp.TabIndex = 859
        Me.txtApp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnStartUpLoad
        '
        Me.btnStartUpLoad.BackColor = System.Drawing.Color.Transparent
        Me.btnStartUpLoad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnStartUpLoad.Enabled = False
        Me.btnStartUpLoad.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnStartUpLoad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnStartUpLoad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnStartUpLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartUpLoad.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartUpLoad.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnStartUpLoad.Image = CType(resources.GetObject("btnStartUpLoad.Image"), System.Drawing.Image)
        Me.btnStartUpLoad.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnStartUpLoad.Location = New System.Drawing.Point(4, 54)
        Me.btnStartUpLoad.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnStartUpLoad.Name = "btnStartUpLoad"
        Me.btnStartUpLoad.Size = New System.Drawing.Size(55, 48)
        Me.btnStartUpLoad.TabIndex = 859
        Me.btnStartUpLoad.Text = "Upload"
        Me.btnStartUpLoad.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnStartUpLoad, "Avvia Upload quando il pocket è pronto")
        Me.btnStartUpLoad.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(63, 36)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(27, 15)
        Me.Label59.TabIndex = 857
        Me.Label59.Text = "File"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBlock
        '
        Me.lblBlock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBlock.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlock.Location = New System.Drawing.Point(66, 81)
        Me.lblBlock.Name = "lblBlock"
        Me.lblBlock.Size = New System.Drawing.Size(28, 21)
        Me.lblBlock.TabIndex = 796
        Me.lblBlock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBlock.Visible = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(151, 4)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(186, 45)
        Me.Label22.TabIndex = 856
        Me.Label22.Text = "Funzione disponibile dalle versioni firmware V05.02 e successive"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(102, 81)
        Me.ProgressBar1.Maximum = 78
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(272, 21)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 855
        Me.ProgressBar1.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(63, 2)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 28)
        Me.Label63.TabIndex = 795
        Me.Label63.Text = "Upload " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Firmware"
        '
        'btnGetApp
        '
        Me.btnGetApp.BackColor = System.Drawing.Color.Transparent
        Me.btnGetApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnGetApp.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.btnGetApp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnGetApp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnGetApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetApp.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetApp.Image = CType(resources.GetObject("btnGetApp.Image"), System.Drawing.Image)
        Me.btnGetApp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGetApp.Location = New System.Drawing.Point(4, 3)
        Me.btnGetApp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnGetApp.Name = "btnGetApp"
        Me.btnGetApp.Size = New System.Drawing.Size(55, 48)
        Me.btnGetApp.TabIndex = 789
        Me.btnGetApp.Text = "File"
        Me.btnGetApp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnGetApp, "Carica File Firmware")
        Me.btnGetApp.UseVisualStyleBackColor = False
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblCode.Location = New System.Drawing.Point(21, 289)
        Me.lblCode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(69, 14)
        Me.lblCode.TabIndex = 791
        Me.lblCode.Text = "-ABCDEF1"
        Me.lblCode.Visible = False
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblTime.Location = New System.Drawing.Point(21, 383)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(163, 14)
        Me.lblTime.TabIndex = 790
        Me.lblTime.Text = " 30/10/13        21:33:00 "
        Me.lblTime.Visible = False
        '
        'lblYesNo
        '
        Me.lblYesNo.AutoSize = True
        Me.lblYesNo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblYesNo.Location = New System.Drawing.Point(27, 313)
        Me.lblYesNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblYesNo.Name = "lblYesNo"
        Me.lblYesNo.Size = New System.Drawing.Size(39, 14)
        Me.lblYesNo.TabIndex = 800
        Me.lblYesNo.Text = "--YES"
        Me.lblYesNo.Visible = False
        '
        'lblLNG
        '
        Me.lblLNG.AutoSize = True
        Me.lblLNG.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblLNG.Location = New System.Drawing.Point(29, 337)
        Me.lblLNG.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLNG.Name = "lblLNG"
        Me.lblLNG.Size = New System.Drawing.Size(89, 14)
        Me.lblLNG.TabIndex = 801
        Me.lblLNG.Text = "--29,432000 "
        Me.lblLNG.Visible = False
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblInfo.Location = New System.Drawing.Point(21, 362)
        Me.lblInfo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(156, 14)
        Me.lblInfo.TabIndex = 802
        Me.lblInfo.Text = "Permanenza     Allarme "
        Me.lblInfo.Visible = False
        '
        'TabPage10
        '
        Me.TabPage10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage10.Controls.Add(Me.TabControl2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 26)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(972, 468)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = " PRODUZIONE "
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.Param2)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Location = New System.Drawing.Point(8, 4)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(962, 461)
        Me.TabControl2.TabIndex = 787
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.pnlTEST)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Size = New System.Drawing.Size(954, 431)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = " PARAMETRI DI PRODUZIONE"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'pnlTEST
        '
        Me.pnlTEST.BackColor = System.Drawing.Color.White
        Me.pnlTEST.Controls.Add(Me.Label92)
        Me.pnlTEST.Controls.Add(Me.txtSetMIC)
        Me.pnlTEST.Controls.Add(Me.Label97)
        Me.pnlTEST.Controls.Add(Me.Label69)
        Me.pnlTEST.Controls.Add(Me.GroupBox24)
        Me.pnlTEST.Controls.Add(Me.txtFiltraMovimento)
        Me.pnlTEST.Controls.Add(Me.GroupBox15)
        Me.pnlTEST.Controls.Add(Me.Label47)
        Me.pnlTEST.Controls.Add(Me.txtSerialProduct)
        Me.pnlTEST.Controls.Add(Me.Label116)
        Me.pnlTEST.Controls.Add(Me.Label1)
        Me.pnlTEST.Controls.Add(Me.txtRetryCacheVeloce)
        Me.pnlTEST.Controls.Add(Me.txtIdProduct)
        Me.pnlTEST.Controls.Add(Me.Label42)
        Me.pnlTEST.Controls.Add(Me.txtHwVersion)
        Me.pnlTEST.Controls.Add(Me.txtDataProduct)
        Me.pnlTEST.Controls.Add(Me.txtReset)
        Me.pnlTEST.Controls.Add(Me.Label117)
        Me.pnlTEST.Controls.Add(Me.Label155)
        Me.pnlTEST.Controls.Add(Me.txtFwVersion)
        Me.pnlTEST.Controls.Add(Me.Label153)
        Me.pnlTEST.Controls.Add(Me.txtRelease)
        Me.pnlTEST.Controls.Add(Me.Label154)
        Me.pnlTEST.Controls.Add(Me.Label125)
        Me.pnlTEST.Controls.Add(Me.txtInputNumber)
        Me.pnlTEST.Location = New System.Drawing.Point(8, 4)
        Me.pnlTEST.Name = "pnlTEST"
        Me.pnlTEST.Size = New System.Drawing.Size(937, 427)
        Me.pnlTEST.TabIndex = 0
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(568, 72)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(132, 13)
        Me.Label92.TabIndex = 858
        Me.Label92.Text = "[Default:  AT+CMIC=0,10 ]"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSetMIC
        '
        Me.txtSetMIC.BackColor = System.Drawing.Color.White
        Me.txtSetMIC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetMIC.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSetMIC.Location = New System.Drawing.Point(714, 66)
        Me.txtSetMIC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSetMIC.MaxLength = 28
        Me.txtSetMIC.Name = "txtSetMIC"
        Me.txtSetMIC.Size = New System.Drawing.Size(188, 22)
        Me.txtSetMIC.TabIndex = 856
        Me.txtSetMIC.Text = "AT+CMIC=0,10"
        Me.txtSetMIC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label97.Location = New System.Drawing.Point(381, 11)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(242, 16)
        Me.Label97.TabIndex = 147
        Me.Label97.Text = "N° retry Check CACHE veloce [tipico=4]"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(381, 69)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(171, 16)
        Me.Label69.TabIndex = 857
        Me.Label69.Text = "Stringa di Set del Microfono"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.LightCyan
        Me.GroupBox24.Controls.Add(Me.btnConfirmIMEI)
        Me.GroupBox24.Controls.Add(Me.txtImeiModem)
        Me.GroupBox24.Controls.Add(Me.Label214)
        Me.GroupBox24.Controls.Add(Me.txtIMEIMD5)
        Me.GroupBox24.Controls.Add(Me.Label215)
        Me.GroupBox24.Controls.Add(Me.btnReadImei)
        Me.GroupBox24.Location = New System.Drawing.Point(17, 205)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(322, 159)
        Me.GroupBox24.TabIndex = 820
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "VALIDA IMEI"
        '
        'btnConfirmIMEI
        '
        Me.btnConfirmIMEI.BackColor = System.Drawing.Color.PowderBlue
        Me.btnConfirmIMEI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnConfirmIMEI.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnConfirmIMEI.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnConfirmIMEI.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnConfirmIMEI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirmIMEI.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirmIMEI.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnConfirmIMEI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConfirmIMEI.Location = New System.Drawing.Point(10, 89)
        Me.btnConfirmIMEI.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnConfirmIMEI.Name = "btnConfirmIMEI"
        Me.btnConfirmIMEI.Size = New System.Drawing.Size(108, 26)
        Me.btnConfirmIMEI.TabIndex = 807
        Me.btnConfirmIMEI.Text = "Conferma IMEI"
        Me.btnConfirmIMEI.UseVisualStyleBackColor = False
        '
        'txtImeiModem
        '
        Me.txtImeiModem.Enabled = False
        Me.txtImeiModem.Location = New System.Drawing.Point(56, 59)
        Me.txtImeiModem.MaxLength = 16
        Me.txtImeiModem.Name = "txtImeiModem"
        Me.txtImeiModem.Size = New System.Drawing.Size(237, 22)
        Me.txtImeiModem.TabIndex = 806
        Me.txtImeiModem.Text = "000000000000000"
        Me.txtImeiModem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label214.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label214.Location = New System.Drawing.Point(7, 63)
        Me.Label214.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(32, 13)
        Me.Label214.TabIndex = 553
        Me.Label214.Text = "IMEI:"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIMEIMD5
        '
        Me.txtIMEIMD5.BackColor = System.Drawing.Color.White
        Me.txtIMEIMD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIMEIMD5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtIMEIMD5.Location = New System.Drawing.Point(68, 122)
        Me.txtIMEIMD5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtIMEIMD5.MaxLength = 33
        Me.txtIMEIMD5.Name = "txtIMEIMD5"
        Me.txtIMEIMD5.Size = New System.Drawing.Size(237, 21)
        Me.txtIMEIMD5.TabIndex = 210
        Me.txtIMEIMD5.Text = "c5d651d7d0dcfb7fe87a26974423f3fd"
        Me.txtIMEIMD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtIMEIMD5, "Max 32 caratteri")
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label215.Location = New System.Drawing.Point(7, 125)
        Me.Label215.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(53, 17)
        Me.Label215.TabIndex = 211
        Me.Label215.Text = "Cifrato:"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReadImei
        '
        Me.btnReadImei.BackColor = System.Drawing.Color.PowderBlue
        Me.btnReadImei.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReadImei.FlatAppearance.BorderColor = System.Drawing.Color.OrangeRed
        Me.btnReadImei.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnReadImei.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnReadImei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadImei.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadImei.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnReadImei.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReadImei.Location = New System.Drawing.Point(10, 23)
        Me.btnReadImei.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnReadImei.Name = "btnReadImei"
        Me.btnReadImei.Size = New System.Drawing.Size(108, 26)
        Me.btnReadImei.TabIndex = 552
        Me.btnReadImei.Text = "Leggi IMEI"
        Me.btnReadImei.UseVisualStyleBackColor = False
        '
        'txtFiltraMovimento
        '
        Me.txtFiltraMovimento.BackColor = System.Drawing.Color.White
        Me.txtFiltraMovimento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiltraMovimento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtFiltraMovimento.Location = New System.Drawing.Point(715, 95)
        Me.txtFiltraMovimento.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFiltraMovimento.MaxLength = 4
        Me.txtFiltraMovimento.Name = "txtFiltraMovimento"
        Me.txtFiltraMovimento.Size = New System.Drawing.Size(60, 22)
        Me.txtFiltraMovimento.TabIndex = 162
        Me.txtFiltraMovimento.Tag = "2"
        Me.txtFiltraMovimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFiltraMovimento, "1 .. 20")
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupBox15.Controls.Add(Me.btnFeedbOFF)
        Me.GroupBox15.Controls.Add(Me.lblFeedback)
        Me.GroupBox15.Controls.Add(Me.btnFeedbON)
        Me.GroupBox15.Controls.Add(Me.btnChkLed)
        Me.GroupBox15.Controls.Add(Me.btnVibraTest)
        Me.GroupBox15.Controls.Add(Me.btnChkBuzzUp)
        Me.GroupBox15.Controls.Add(Me.btnChkBuzzDown)
        Me.GroupBox15.Location = New System.Drawing.Point(384, 149)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(548, 274)
        Me.GroupBox15.TabIndex = 814
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Test Integrati"
        '
        'btnFeedbOFF
        '
        Me.btnFeedbOFF.BackColor = System.Drawing.Color.Gainsboro
        Me.btnFeedbOFF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFeedbOFF.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnFeedbOFF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnFeedbOFF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnFeedbOFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeedbOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFeedbOFF.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFeedbOFF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFeedbOFF.Location = New System.Drawing.Point(381, 58)
        Me.btnFeedbOFF.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnFeedbOFF.Name = "btnFeedbOFF"
        Me.btnFeedbOFF.Size = New System.Drawing.Size(152, 34)
        Me.btnFeedbOFF.TabIndex = 818
        Me.btnFeedbOFF.Text = "STOP FEEDBACK I/O"
        Me.btnFeedbOFF.UseVisualStyleBackColor = False
        '
        'lblFeedback
        '
        Me.lblFeedback.BackColor = System.Drawing.Color.SteelBlue
        Me.lblFeedback.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFeedback.ForeColor = System.Drawing.Color.White
        Me.lblFeedback.Location = New System.Drawing.Point(16, 99)
        Me.lblFeedback.Name = "lblFeedback"
        Me.lblFeedback.Size = New System.Drawing.Size(517, 170)
        Me.lblFeedback.TabIndex = 816
        Me.lblFeedback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFeedbON
        '
        Me.btnFeedbON.BackColor = System.Drawing.Color.Gainsboro
        Me.btnFeedbON.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFeedbON.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnFeedbON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnFeedbON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnFeedbON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeedbON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFeedbON.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnFeedbON.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFeedbON.Location = New System.Drawing.Point(381, 16)
        Me.btnFeedbON.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnFeedbON.Name = "btnFeedbON"
        Me.btnFeedbON.Size = New System.Drawing.Size(152, 34)
        Me.btnFeedbON.TabIndex = 815
        Me.btnFeedbON.Text = "START FEEDBACK I/O"
        Me.btnFeedbON.UseVisualStyleBackColor = False
        '
        'btnChkLed
        '
        Me.btnChkLed.BackColor = System.Drawing.Color.Gainsboro
        Me.btnChkLed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkLed.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnChkLed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnChkLed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnChkLed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkLed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkLed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnChkLed.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChkLed.Location = New System.Drawing.Point(16, 18)
        Me.btnChkLed.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnChkLed.Name = "btnChkLed"
        Me.btnChkLed.Size = New System.Drawing.Size(133, 32)
        Me.btnChkLed.TabIndex = 808
        Me.btnChkLed.Text = "Prova Led"
        Me.btnChkLed.UseVisualStyleBackColor = False
        '
        'btnVibraTest
        '
        Me.btnVibraTest.BackColor = System.Drawing.Color.Gainsboro
        Me.btnVibraTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVibraTest.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnVibraTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnVibraTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnVibraTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVibraTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVibraTest.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnVibraTest.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVibraTest.Location = New System.Drawing.Point(203, 18)
        Me.btnVibraTest.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnVibraTest.Name = "btnVibraTest"
        Me.btnVibraTest.Size = New System.Drawing.Size(126, 32)
        Me.btnVibraTest.TabIndex = 811
        Me.btnVibraTest.Text = "Test Vibracall"
        Me.btnVibraTest.UseVisualStyleBackColor = False
        '
        'btnChkBuzzUp
        '
        Me.btnChkBuzzUp.BackColor = System.Drawing.Color.Gainsboro
        Me.btnChkBuzzUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkBuzzUp.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnChkBuzzUp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnChkBuzzUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnChkBuzzUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkBuzzUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkBuzzUp.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnChkBuzzUp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChkBuzzUp.Location = New System.Drawing.Point(16, 58)
        Me.btnChkBuzzUp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnChkBuzzUp.Name = "btnChkBuzzUp"
        Me.btnChkBuzzUp.Size = New System.Drawing.Size(133, 34)
        Me.btnChkBuzzUp.TabIndex = 809
        Me.btnChkBuzzUp.Text = "Test Buzzer 1"
        Me.btnChkBuzzUp.UseVisualStyleBackColor = False
        '
        'btnChkBuzzDown
        '
        Me.btnChkBuzzDown.BackColor = System.Drawing.Color.Gainsboro
        Me.btnChkBuzzDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkBuzzDown.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnChkBuzzDown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnChkBuzzDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnChkBuzzDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChkBuzzDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChkBuzzDown.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnChkBuzzDown.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChkBuzzDown.Location = New System.Drawing.Point(203, 58)
        Me.btnChkBuzzDown.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnChkBuzzDown.Name = "btnChkBuzzDown"
        Me.btnChkBuzzDown.Size = New System.Drawing.Size(126, 34)
        Me.btnChkBuzzDown.TabIndex = 810
        Me.btnChkBuzzDown.Text = "Test Buzzer 2"
        Me.btnChkBuzzDown.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(14, 10)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(98, 17)
        Me.Label47.TabIndex = 112
        Me.Label47.Text = "Serial Number"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSerialProduct
        '
        Me.txtSerialProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialProduct.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSerialProduct.Location = New System.Drawing.Point(141, 8)
        Me.txtSerialProduct.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSerialProduct.MaxLength = 8
        Me.txtSerialProduct.Name = "txtSerialProduct"
        Me.txtSerialProduct.Size = New System.Drawing.Size(153, 21)
        Me.txtSerialProduct.TabIndex = 131
        Me.txtSerialProduct.Tag = "2"
        Me.txtSerialProduct.Text = "1"
        Me.txtSerialProduct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label116.Location = New System.Drawing.Point(381, 98)
        Me.Label116.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(185, 16)

    End Sub

End Class
