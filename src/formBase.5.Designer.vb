Partial Class formBase
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formBase))
        Me.Panel17.Controls.Add(Me.btnViewShape)
        Me.Panel17.Controls.Add(Me.chkGeofence)
        Me.Panel17.Controls.Add(Me.Label5)
        Me.Panel17.Controls.Add(Me.rbOption2)
        Me.Panel17.Controls.Add(Me.rbOption4)
        Me.Panel17.Controls.Add(Me.Panel12)
        Me.Panel17.Controls.Add(Me.Panel18)
        Me.Panel17.Controls.Add(Me.Panel4)
        Me.Panel17.Controls.Add(Me.rbOption3)
        Me.Panel17.Location = New System.Drawing.Point(608, 6)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(342, 417)
        Me.Panel17.TabIndex = 787
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.PaleGreen
        Me.Panel20.Controls.Add(Me.Label105)
        Me.Panel20.Location = New System.Drawing.Point(0, 60)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(338, 321)
        Me.Panel20.TabIndex = 845
        Me.Panel20.Visible = False
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(8, 8)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(325, 279)
        Me.Label105.TabIndex = 170
        Me.Label105.Text = resources.GetString("Label105.Text")
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Navy
        Me.Label62.Location = New System.Drawing.Point(8, 170)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(142, 71)
        Me.Label62.TabIndex = 824
        Me.Label62.Text = "Selezionare CERCHIO, RETTANGOLO oppure POLIGONO."
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnViewShape
        '
        Me.btnViewShape.BackColor = System.Drawing.Color.OliveDrab
        Me.btnViewShape.BackgroundImage = CType(resources.GetObject("btnViewShape.BackgroundImage"), System.Drawing.Image)
        Me.btnViewShape.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnViewShape.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnViewShape.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateGray
        Me.btnViewShape.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SandyBrown
        Me.btnViewShape.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewShape.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewShape.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnViewShape.Location = New System.Drawing.Point(6, 25)
        Me.btnViewShape.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnViewShape.Name = "btnViewShape"
        Me.btnViewShape.Size = New System.Drawing.Size(75, 51)
        Me.btnViewShape.TabIndex = 823
        Me.btnViewShape.Text = "MAP"
        Me.ToolTip1.SetToolTip(Me.btnViewShape, "Mostra e Crea Aree")
        Me.btnViewShape.UseVisualStyleBackColor = False
        '
        'chkGeofence
        '
        Me.chkGeofence.AutoSize = True
        Me.chkGeofence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGeofence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkGeofence.Location = New System.Drawing.Point(5, 2)
        Me.chkGeofence.Name = "chkGeofence"
        Me.chkGeofence.Size = New System.Drawing.Size(126, 20)
        Me.chkGeofence.TabIndex = 788
        Me.chkGeofence.Text = "Abilita Geofence"
        Me.chkGeofence.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(5, 335)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 71)
        Me.Label5.TabIndex = 789
        Me.Label5.Text = "Per costruire le forme con le utility di rete il computer deve potersi collegare " & _
            "ad Internet."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbOption2
        '
        Me.rbOption2.AutoSize = True
        Me.rbOption2.BackColor = System.Drawing.Color.Transparent
        Me.rbOption2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbOption2.ForeColor = System.Drawing.Color.Black
        Me.rbOption2.Location = New System.Drawing.Point(145, 312)
        Me.rbOption2.Name = "rbOption2"
        Me.rbOption2.Size = New System.Drawing.Size(14, 13)
        Me.rbOption2.TabIndex = 789
        Me.rbOption2.TabStop = True
        Me.rbOption2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbOption2.UseVisualStyleBackColor = False
        '
        'rbOption4
        '
        Me.rbOption4.AutoSize = True
        Me.rbOption4.BackColor = System.Drawing.Color.Transparent
        Me.rbOption4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbOption4.ForeColor = System.Drawing.Color.Black
        Me.rbOption4.Location = New System.Drawing.Point(144, 93)
        Me.rbOption4.Name = "rbOption4"
        Me.rbOption4.Size = New System.Drawing.Size(14, 13)
        Me.rbOption4.TabIndex = 797
        Me.rbOption4.TabStop = True
        Me.rbOption4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbOption4.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Lavender
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label31)
        Me.Panel12.Controls.Add(Me.txtX1Rect)
        Me.Panel12.Controls.Add(Me.Label182)
        Me.Panel12.Controls.Add(Me.txtY2Rect)
        Me.Panel12.Controls.Add(Me.txtY1Rect)
        Me.Panel12.Controls.Add(Me.Label185)
        Me.Panel12.Controls.Add(Me.Label183)
        Me.Panel12.Controls.Add(Me.Label184)
        Me.Panel12.Controls.Add(Me.txtX2Rect)
        Me.Panel12.Location = New System.Drawing.Point(161, 308)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(171, 99)
        Me.Panel12.TabIndex = 793
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(5, 3)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(83, 15)
        Me.Label31.TabIndex = 799
        Me.Label31.Text = "RETTANGOLO"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtX1Rect
        '
        Me.txtX1Rect.BackColor = System.Drawing.Color.White
        Me.txtX1Rect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX1Rect.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtX1Rect.Location = New System.Drawing.Point(81, 18)
        Me.txtX1Rect.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtX1Rect.MaxLength = 12
        Me.txtX1Rect.Name = "txtX1Rect"
        Me.txtX1Rect.Size = New System.Drawing.Size(77, 20)
        Me.txtX1Rect.TabIndex = 564
        Me.txtX1Rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtX1Rect, "Coordinate xx,yyyy")
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label182.Location = New System.Drawing.Point(5, 19)
        Me.Label182.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(42, 15)
        Me.Label182.TabIndex = 565
        Me.Label182.Text = "Lat. X1"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtY2Rect
        '
        Me.txtY2Rect.BackColor = System.Drawing.Color.White
        Me.txtY2Rect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY2Rect.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtY2Rect.Location = New System.Drawing.Point(81, 73)
        Me.txtY2Rect.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY2Rect.MaxLength = 12
        Me.txtY2Rect.Name = "txtY2Rect"
        Me.txtY2Rect.Size = New System.Drawing.Size(77, 20)
        Me.txtY2Rect.TabIndex = 570
        Me.txtY2Rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtY2Rect, "Coordinate xx,yyyy")
        '
        'txtY1Rect
        '
        Me.txtY1Rect.BackColor = System.Drawing.Color.White
        Me.txtY1Rect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY1Rect.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtY1Rect.Location = New System.Drawing.Point(81, 36)
        Me.txtY1Rect.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtY1Rect.MaxLength = 12
        Me.txtY1Rect.Name = "txtY1Rect"
        Me.txtY1Rect.Size = New System.Drawing.Size(77, 20)
        Me.txtY1Rect.TabIndex = 566
        Me.txtY1Rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtY1Rect, "Coordinate xx,yyyy")
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label185.Location = New System.Drawing.Point(5, 56)
        Me.Label185.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(42, 15)
        Me.Label185.TabIndex = 569
        Me.Label185.Text = "Lat. X2"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label183.Location = New System.Drawing.Point(4, 38)
        Me.Label183.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(44, 15)
        Me.Label183.TabIndex = 567
        Me.Label183.Text = "Lng. Y1"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label184.Location = New System.Drawing.Point(4, 75)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(44, 15)
        Me.Label184.TabIndex = 571
        Me.Label184.Text = "Lng. Y2"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtX2Rect
        '
        Me.txtX2Rect.BackColor = System.Drawing.Color.White
        Me.txtX2Rect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX2Rect.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtX2Rect.Location = New System.Drawing.Point(81, 55)
        Me.txtX2Rect.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtX2Rect.MaxLength = 12
        Me.txtX2Rect.Name = "txtX2Rect"
        Me.txtX2Rect.Size = New System.Drawing.Size(77, 20)
        Me.txtX2Rect.TabIndex = 568
        Me.txtX2Rect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtX2Rect, "Coordinate xx,yyyy")
        '
        'Panel18
        '
        Me.Panel18.AutoScroll = True
        Me.Panel18.BackColor = System.Drawing.Color.Lavender
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label28)
        Me.Panel18.Controls.Add(Me.Label24)
        Me.Panel18.Controls.Add(Me.txtPolyY12)
        Me.Panel18.Controls.Add(Me.txtCorners)
        Me.Panel18.Controls.Add(Me.txtPolyX12)
        Me.Panel18.Controls.Add(Me.txtPolyY11)
        Me.Panel18.Controls.Add(Me.txtPolyX11)
        Me.Panel18.Controls.Add(Me.txtPolyY10)
        Me.Panel18.Controls.Add(Me.txtPolyX10)
        Me.Panel18.Controls.Add(Me.txtPolyY9)
        Me.Panel18.Controls.Add(Me.txtPolyX9)
        Me.Panel18.Controls.Add(Me.txtPolyY8)
        Me.Panel18.Controls.Add(Me.txtPolyX8)
        Me.Panel18.Controls.Add(Me.txtPolyY7)
        Me.Panel18.Controls.Add(Me.txtPolyX7)
        Me.Panel18.Controls.Add(Me.txtPolyY6)
        Me.Panel18.Controls.Add(Me.txtPolyX6)
        Me.Panel18.Controls.Add(Me.txtPolyY5)
        Me.Panel18.Controls.Add(Me.txtPolyX5)
        Me.Panel18.Controls.Add(Me.txtPolyY4)
        Me.Panel18.Controls.Add(Me.txtPolyX4)
        Me.Panel18.Controls.Add(Me.txtPolyY3)
        Me.Panel18.Controls.Add(Me.txtPolyX3)
        Me.Panel18.Controls.Add(Me.txtPolyY2)
        Me.Panel18.Controls.Add(Me.txtPolyX2)
        Me.Panel18.Controls.Add(Me.txtPolyY1)
        Me.Panel18.Controls.Add(Me.txtPolyX1)
        Me.Panel18.Controls.Add(Me.Label10)
        Me.Panel18.Controls.Add(Me.Label23)
        Me.Panel18.Location = New System.Drawing.Point(161, 89)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(171, 212)
        Me.Panel18.TabIndex = 796
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(6, 20)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 15)
        Me.Label28.TabIndex = 797
        Me.Label28.Text = "N° Vertici [max. 12]"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(4, 3)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 15)
        Me.Label24.TabIndex = 798
        Me.Label24.Text = "POLIGONO"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPolyY12
        '
        Me.txtPolyY12.BackColor = System.Drawing.Color.White
        Me.txtPolyY12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY12.Location = New System.Drawing.Point(89, 272)
        Me.txtPolyY12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY12.MaxLength = 12
        Me.txtPolyY12.Name = "txtPolyY12"
        Me.txtPolyY12.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY12.TabIndex = 800
        Me.txtPolyY12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY12, "Coordinate xx,yyyy")
        '
        'txtCorners
        '
        Me.txtCorners.BackColor = System.Drawing.Color.White
        Me.txtCorners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorners.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCorners.Location = New System.Drawing.Point(117, 19)
        Me.txtCorners.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCorners.MaxLength = 12
        Me.txtCorners.Name = "txtCorners"
        Me.txtCorners.Size = New System.Drawing.Size(36, 20)
        Me.txtCorners.TabIndex = 823
        Me.txtCorners.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCorners, "0..12")
        '
        'txtPolyX12
        '
        Me.txtPolyX12.BackColor = System.Drawing.Color.White
        Me.txtPolyX12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX12.Location = New System.Drawing.Point(6, 272)
        Me.txtPolyX12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX12.MaxLength = 12
        Me.txtPolyX12.Name = "txtPolyX12"
        Me.txtPolyX12.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX12.TabIndex = 799
        Me.txtPolyX12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX12, "Coordinate xx,yyyy")
        '
        'txtPolyY11
        '
        Me.txtPolyY11.BackColor = System.Drawing.Color.White
        Me.txtPolyY11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY11.Location = New System.Drawing.Point(89, 252)
        Me.txtPolyY11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY11.MaxLength = 12
        Me.txtPolyY11.Name = "txtPolyY11"
        Me.txtPolyY11.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY11.TabIndex = 798
        Me.txtPolyY11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY11, "Coordinate xx,yyyy")
        '
        'txtPolyX11
        '
        Me.txtPolyX11.BackColor = System.Drawing.Color.White
        Me.txtPolyX11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX11.Location = New System.Drawing.Point(6, 252)
        Me.txtPolyX11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX11.MaxLength = 12
        Me.txtPolyX11.Name = "txtPolyX11"
        Me.txtPolyX11.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX11.TabIndex = 797
        Me.txtPolyX11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX11, "Coordinate xx,yyyy")
        '
        'txtPolyY10
        '
        Me.txtPolyY10.BackColor = System.Drawing.Color.White
        Me.txtPolyY10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY10.Location = New System.Drawing.Point(89, 233)
        Me.txtPolyY10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY10.MaxLength = 12
        Me.txtPolyY10.Name = "txtPolyY10"
        Me.txtPolyY10.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY10.TabIndex = 586
        Me.txtPolyY10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY10, "Coordinate xx,yyyy")
        '
        'txtPolyX10
        '
        Me.txtPolyX10.BackColor = System.Drawing.Color.White
        Me.txtPolyX10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX10.Location = New System.Drawing.Point(6, 233)
        Me.txtPolyX10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX10.MaxLength = 12
        Me.txtPolyX10.Name = "txtPolyX10"
        Me.txtPolyX10.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX10.TabIndex = 585
        Me.txtPolyX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX10, "Coordinate xx,yyyy")
        '
        'txtPolyY9
        '
        Me.txtPolyY9.BackColor = System.Drawing.Color.White
        Me.txtPolyY9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY9.Location = New System.Drawing.Point(89, 214)
        Me.txtPolyY9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY9.MaxLength = 12
        Me.txtPolyY9.Name = "txtPolyY9"
        Me.txtPolyY9.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY9.TabIndex = 584
        Me.txtPolyY9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY9, "Coordinate xx,yyyy")
        '
        'txtPolyX9
        '
        Me.txtPolyX9.BackColor = System.Drawing.Color.White
        Me.txtPolyX9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX9.Location = New System.Drawing.Point(6, 214)
        Me.txtPolyX9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX9.MaxLength = 12
        Me.txtPolyX9.Name = "txtPolyX9"
        Me.txtPolyX9.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX9.TabIndex = 583
        Me.txtPolyX9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX9, "Coordinate xx,yyyy")
        '
        'txtPolyY8
        '
        Me.txtPolyY8.BackColor = System.Drawing.Color.White
        Me.txtPolyY8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY8.Location = New System.Drawing.Point(89, 194)
        Me.txtPolyY8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY8.MaxLength = 12
        Me.txtPolyY8.Name = "txtPolyY8"
        Me.txtPolyY8.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY8.TabIndex = 582
        Me.txtPolyY8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY8, "Coordinate xx,yyyy")
        '
        'txtPolyX8
        '
        Me.txtPolyX8.BackColor = System.Drawing.Color.White
        Me.txtPolyX8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX8.Location = New System.Drawing.Point(6, 194)
        Me.txtPolyX8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX8.MaxLength = 12
        Me.txtPolyX8.Name = "txtPolyX8"
        Me.txtPolyX8.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX8.TabIndex = 581
        Me.txtPolyX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX8, "Coordinate xx,yyyy")
        '
        'txtPolyY7
        '
        Me.txtPolyY7.BackColor = System.Drawing.Color.White
        Me.txtPolyY7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY7.Location = New System.Drawing.Point(89, 175)
        Me.txtPolyY7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY7.MaxLength = 12
        Me.txtPolyY7.Name = "txtPolyY7"
        Me.txtPolyY7.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY7.TabIndex = 580
        Me.txtPolyY7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY7, "Coordinate xx,yyyy")
        '
        'txtPolyX7
        '
        Me.txtPolyX7.BackColor = System.Drawing.Color.White
        Me.txtPolyX7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX7.Location = New System.Drawing.Point(6, 175)
        Me.txtPolyX7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX7.MaxLength = 12
        Me.txtPolyX7.Name = "txtPolyX7"
        Me.txtPolyX7.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX7.TabIndex = 579
        Me.txtPolyX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX7, "Coordinate xx,yyyy")
        '
        'txtPolyY6
        '
        Me.txtPolyY6.BackColor = System.Drawing.Color.White
        Me.txtPolyY6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY6.Location = New System.Drawing.Point(89, 155)
        Me.txtPolyY6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY6.MaxLength = 12
        Me.txtPolyY6.Name = "txtPolyY6"
        Me.txtPolyY6.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY6.TabIndex = 578
        Me.txtPolyY6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY6, "Coordinate xx,yyyy")
        '
        'txtPolyX6
        '
        Me.txtPolyX6.BackColor = System.Drawing.Color.White
        Me.txtPolyX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX6.Location = New System.Drawing.Point(6, 155)
        Me.txtPolyX6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX6.MaxLength = 12
        Me.txtPolyX6.Name = "txtPolyX6"
        Me.txtPolyX6.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX6.TabIndex = 577
        Me.txtPolyX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX6, "Coordinate xx,yyyy")
        '
        'txtPolyY5
        '
        Me.txtPolyY5.BackColor = System.Drawing.Color.White
        Me.txtPolyY5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY5.Location = New System.Drawing.Point(89, 136)
        Me.txtPolyY5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY5.MaxLength = 12
        Me.txtPolyY5.Name = "txtPolyY5"
        Me.txtPolyY5.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY5.TabIndex = 576
        Me.txtPolyY5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY5, "Coordinate xx,yyyy")
        '
        'txtPolyX5
        '
        Me.txtPolyX5.BackColor = System.Drawing.Color.White
        Me.txtPolyX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX5.Location = New System.Drawing.Point(6, 136)
        Me.txtPolyX5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX5.MaxLength = 12
        Me.txtPolyX5.Name = "txtPolyX5"
        Me.txtPolyX5.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX5.TabIndex = 575
        Me.txtPolyX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX5, "Coordinate xx,yyyy")
        '
        'txtPolyY4
        '
        Me.txtPolyY4.BackColor = System.Drawing.Color.White
        Me.txtPolyY4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY4.Location = New System.Drawing.Point(89, 116)
        Me.txtPolyY4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY4.MaxLength = 12
        Me.txtPolyY4.Name = "txtPolyY4"
        Me.txtPolyY4.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY4.TabIndex = 574
        Me.txtPolyY4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY4, "Coordinate xx,yyyy")
        '
        'txtPolyX4
        '
        Me.txtPolyX4.BackColor = System.Drawing.Color.White
        Me.txtPolyX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX4.Location = New System.Drawing.Point(6, 116)
        Me.txtPolyX4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX4.MaxLength = 12
        Me.txtPolyX4.Name = "txtPolyX4"
        Me.txtPolyX4.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX4.TabIndex = 573
        Me.txtPolyX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX4, "Coordinate xx,yyyy")
        '
        'txtPolyY3
        '
        Me.txtPolyY3.BackColor = System.Drawing.Color.White
        Me.txtPolyY3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY3.Location = New System.Drawing.Point(89, 97)
        Me.txtPolyY3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY3.MaxLength = 12
        Me.txtPolyY3.Name = "txtPolyY3"
        Me.txtPolyY3.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY3.TabIndex = 572
        Me.txtPolyY3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY3, "Coordinate xx,yyyy")
        '
        'txtPolyX3
        '
        Me.txtPolyX3.BackColor = System.Drawing.Color.White
        Me.txtPolyX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX3.Location = New System.Drawing.Point(6, 97)
        Me.txtPolyX3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX3.MaxLength = 12
        Me.txtPolyX3.Name = "txtPolyX3"
        Me.txtPolyX3.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX3.TabIndex = 571
        Me.txtPolyX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX3, "Coordinate xx,yyyy")
        '
        'txtPolyY2
        '
        Me.txtPolyY2.BackColor = System.Drawing.Color.White
        Me.txtPolyY2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY2.Location = New System.Drawing.Point(89, 78)
        Me.txtPolyY2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY2.MaxLength = 12
        Me.txtPolyY2.Name = "txtPolyY2"
        Me.txtPolyY2.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY2.TabIndex = 570
        Me.txtPolyY2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY2, "Coordinate xx,yyyy")
        '
        'txtPolyX2
        '
        Me.txtPolyX2.BackColor = System.Drawing.Color.White
        Me.txtPolyX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX2.Location = New System.Drawing.Point(6, 78)
        Me.txtPolyX2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX2.MaxLength = 12
        Me.txtPolyX2.Name = "txtPolyX2"
        Me.txtPolyX2.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX2.TabIndex = 569
        Me.txtPolyX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX2, "Coordinate xx,yyyy")
        '
        'txtPolyY1
        '
        Me.txtPolyY1.BackColor = System.Drawing.Color.White
        Me.txtPolyY1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyY1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyY1.Location = New System.Drawing.Point(89, 58)
        Me.txtPolyY1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyY1.MaxLength = 12
        Me.txtPolyY1.Name = "txtPolyY1"
        Me.txtPolyY1.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyY1.TabIndex = 568
        Me.txtPolyY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyY1, "Coordinate xx,yyyy")
        '
        'txtPolyX1
        '
        Me.txtPolyX1.BackColor = System.Drawing.Color.White
        Me.txtPolyX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolyX1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPolyX1.Location = New System.Drawing.Point(6, 58)
        Me.txtPolyX1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPolyX1.MaxLength = 12
        Me.txtPolyX1.Name = "txtPolyX1"
        Me.txtPolyX1.Size = New System.Drawing.Size(76, 20)
        Me.txtPolyX1.TabIndex = 564
        Me.txtPolyX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPolyX1, "Coordinate xx,yyyy")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(4, 42)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 15)
        Me.Label10.TabIndex = 565
        Me.Label10.Text = "Latitudine"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(89, 42)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 15)
        Me.Label23.TabIndex = 567
        Me.Label23.Text = "Longitudine"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Lavender
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.txtXCircle)
        Me.Panel4.Controls.Add(Me.Label189)
        Me.Panel4.Controls.Add(Me.Label188)
        Me.Panel4.Controls.Add(Me.txtYCircle)
        Me.Panel4.Controls.Add(Me.txtRadius)
        Me.Panel4.Controls.Add(Me.Label187)
        Me.Panel4.Location = New System.Drawing.Point(161, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(171, 78)
        Me.Panel4.TabIndex = 793
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(4, 3)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 15)
        Me.Label21.TabIndex = 797
        Me.Label21.Text = "CERCHIO"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtXCircle
        '
        Me.txtXCircle.BackColor = System.Drawing.Color.White
        Me.txtXCircle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXCircle.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtXCircle.Location = New System.Drawing.Point(81, 16)
        Me.txtXCircle.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtXCircle.MaxLength = 12
        Me.txtXCircle.Name = "txtXCircle"
        Me.txtXCircle.Size = New System.Drawing.Size(77, 20)
        Me.txtXCircle.TabIndex = 573
        Me.txtXCircle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtXCircle, "Coordinate xx,yyyy")
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label189.Location = New System.Drawing.Point(5, 56)
        Me.Label189.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(60, 15)
        Me.Label189.TabIndex = 578
        Me.Label189.Text = "raggio [m]"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label188.Location = New System.Drawing.Point(5, 37)
        Me.Label188.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(62, 15)
        Me.Label188.TabIndex = 576
        Me.Label188.Text = "Lng. centro"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtYCircle
        '
        Me.txtYCircle.BackColor = System.Drawing.Color.White
        Me.txtYCircle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYCircle.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtYCircle.Location = New System.Drawing.Point(81, 34)
        Me.txtYCircle.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtYCircle.MaxLength = 12
        Me.txtYCircle.Name = "txtYCircle"
        Me.txtYCircle.Size = New System.Drawing.Size(77, 20)
        Me.txtYCircle.TabIndex = 575
        Me.txtYCircle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtYCircle, "Coordinate xx,yyyy")
        '
        'txtRadius
        '
        Me.txtRadius.BackColor = System.Drawing.Color.White
        Me.txtRadius.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRadius.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtRadius.Location = New System.Drawing.Point(81, 53)
        Me.txtRadius.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRadius.MaxLength = 12
        Me.txtRadius.Name = "txtRadius"
        Me.txtRadius.Size = New System.Drawing.Size(77, 20)
        Me.txtRadius.TabIndex = 577
        Me.txtRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label187.Location = New System.Drawing.Point(5, 19)
        Me.Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(59, 15)
        Me.Label187.TabIndex = 574
        Me.Label187.Text = "Lat. centro"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbOption3
        '
        Me.rbOption3.AutoSize = True
        Me.rbOption3.BackColor = System.Drawing.Color.Transparent
        Me.rbOption3.ForeColor = System.Drawing.Color.Black
        Me.rbOption3.Location = New System.Drawing.Point(144, 10)
        Me.rbOption3.Name = "rbOption3"
        Me.rbOption3.Size = New System.Drawing.Size(14, 13)
        Me.rbOption3.TabIndex = 579
        Me.rbOption3.TabStop = True
        Me.rbOption3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbOption3.UseVisualStyleBackColor = False
        '
        'txtMaxTrackTime
        '
        Me.txtMaxTrackTime.BackColor = System.Drawing.Color.White
        Me.txtMaxTrackTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxTrackTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtMaxTrackTime.Location = New System.Drawing.Point(532, 267)
        Me.txtMaxTrackTime.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtMaxTrackTime.MaxLength = 6
        Me.txtMaxTrackTime.Name = "txtMaxTrackTime"
        Me.txtMaxTrackTime.Size = New System.Drawing.Size(68, 21)
        Me.txtMaxTrackTime.TabIndex = 797
        Me.txtMaxTrackTime.Tag = "3"
        Me.txtMaxTrackTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtMaxTrackTime, "5 .. 480 minuti")
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkGray
        Me.Panel10.Controls.Add(Me.txtVersione2)
        Me.Panel10.Controls.Add(Me.Label64)
        Me.Panel10.Controls.Add(Me.txtCopyDataProd)
        Me.Panel10.Controls.Add(Me.lbl9)
        Me.Panel10.Controls.Add(Me.lbl8)
        Me.Panel10.Controls.Add(Me.txtSerie)
        Me.Panel10.Location = New System.Drawing.Point(4, 428)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(946, 28)
        Me.Panel10.TabIndex = 821
        '
        'txtVersione2
        '
        Me.txtVersione2.BackColor = System.Drawing.Color.White
        Me.txtVersione2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersione2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtVersione2.Location = New System.Drawing.Point(129, 4)
        Me.txtVersione2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtVersione2.Name = "txtVersione2"
        Me.txtVersione2.ReadOnly = True
        Me.txtVersione2.Size = New System.Drawing.Size(108, 21)
        Me.txtVersione2.TabIndex = 822
        Me.txtVersione2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label64.Location = New System.Drawing.Point(10, 7)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(93, 13)
        Me.Label64.TabIndex = 821
        Me.Label64.Text = "Versione Firmware"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCopyDataProd
        '
        Me.txtCopyDataProd.BackColor = System.Drawing.Color.White
        Me.txtCopyDataProd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopyDataProd.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCopyDataProd.Location = New System.Drawing.Point(772, 4)
        Me.txtCopyDataProd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCopyDataProd.Name = "txtCopyDataProd"
        Me.txtCopyDataProd.ReadOnly = True
        Me.txtCopyDataProd.Size = New System.Drawing.Size(161, 21)
        Me.txtCopyDataProd.TabIndex = 818
        Me.txtCopyDataProd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.BackColor = System.Drawing.Color.Transparent
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl9.Location = New System.Drawing.Point(670, 7)
        Me.lbl9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(85, 13)
        Me.lbl9.TabIndex = 817
        Me.lbl9.Text = "Data produzione"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.BackColor = System.Drawing.Color.Transparent
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lbl8.Location = New System.Drawing.Point(353, 7)
        Me.lbl8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(55, 13)
        Me.lbl8.TabIndex = 815
        Me.lbl8.Text = "N° di serie"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSerie
        '
        Me.txtSerie.BackColor = System.Drawing.Color.White
        Me.txtSerie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSerie.Location = New System.Drawing.Point(425, 4)
        Me.txtSerie.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(153, 21)
        Me.txtSerie.TabIndex = 816
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTrackPosition
        '
        Me.txtTrackPosition.BackColor = System.Drawing.Color.White
        Me.txtTrackPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrackPosition.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtTrackPosition.Location = New System.Drawing.Point(532, 243)
        Me.txtTrackPosition.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTrackPosition.MaxLength = 6
        Me.txtTrackPosition.Name = "txtTrackPosition"
        Me.txtTrackPosition.Size = New System.Drawing.Size(68, 21)
        Me.txtTrackPosition.TabIndex = 558
        Me.txtTrackPosition.Tag = "3"
        Me.txtTrackPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtTrackPosition, "30.. 300 secondi")
        '
        'txtCodeGprs
        '
        Me.txtCodeGprs.BackColor = System.Drawing.Color.White
        Me.txtCodeGprs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodeGprs.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtCodeGprs.Location = New System.Drawing.Point(381, 5)
        Me.txtCodeGprs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCodeGprs.MaxLength = 6
        Me.txtCodeGprs.Name = "txtCodeGprs"
        Me.txtCodeGprs.Size = New System.Drawing.Size(84, 21)
        Me.txtCodeGprs.TabIndex = 792
        Me.txtCodeGprs.Tag = "3"
        Me.txtCodeGprs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCodeGprs, "1 .. 65535")
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox8.Location = New System.Drawing.Point(-2, 257)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(159, 167)
        Me.PictureBox8.TabIndex = 579
        Me.PictureBox8.TabStop = False
        '
        'txtPort1
        '
        Me.txtPort1.BackColor = System.Drawing.Color.White
        Me.txtPort1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPort1.Location = New System.Drawing.Point(532, 172)
        Me.txtPort1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPort1.MaxLength = 5
        Me.txtPort1.Name = "txtPort1"
        Me.txtPort1.Size = New System.Drawing.Size(68, 21)
        Me.txtPort1.TabIndex = 168
        Me.txtPort1.Tag = "3"
        Me.txtPort1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPort1, "0 .. 65535")
        '
        'cmbServer
        '
        Me.cmbServer.BackColor = System.Drawing.Color.White
        Me.cmbServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbServer.ForeColor = System.Drawing.Color.Black
        Me.cmbServer.FormattingEnabled = True
        Me.cmbServer.Location = New System.Drawing.Point(244, 144)
        Me.cmbServer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cmbServer.Name = "cmbServer"
        Me.cmbServer.Size = New System.Drawing.Size(221, 23)
        Me.cmbServer.TabIndex = 557
        Me.cmbServer.Tag = "3"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label113.Location = New System.Drawing.Point(483, 175)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(36, 15)
        Me.Label113.TabIndex = 169
        Me.Label113.Text = "Porta"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtImei
        '
        Me.txtImei.BackColor = System.Drawing.Color.White
        Me.txtImei.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImei.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtImei.Location = New System.Drawing.Point(244, 121)
        Me.txtImei.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtImei.MaxLength = 40
        Me.txtImei.Name = "txtImei"
        Me.txtImei.ReadOnly = True
        Me.txtImei.Size = New System.Drawing.Size(221, 21)
        Me.txtImei.TabIndex = 790
        Me.txtImei.Tag = "3"
        Me.txtImei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = CType(resources.GetObject("PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox18.Location = New System.Drawing.Point(510, 30)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(88, 124)
        Me.PictureBox18.TabIndex = 787
        Me.PictureBox18.TabStop = False
        '
        'txtServer1
        '
        Me.txtServer1.BackColor = System.Drawing.Color.White
        Me.txtServer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServer1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtServer1.Location = New System.Drawing.Point(244, 169)
        Me.txtServer1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtServer1.MaxLength = 40
        Me.txtServer1.Name = "txtServer1"
        Me.txtServer1.Size = New System.Drawing.Size(221, 21)
        Me.txtServer1.TabIndex = 122
        Me.txtServer1.Tag = "3"
        Me.txtServer1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtServer1, "Indirizzo IP o DNS Server 1")
        '
        'txtAPN
        '
        Me.txtAPN.BackColor = System.Drawing.Color.White
        Me.txtAPN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAPN.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtAPN.Location = New System.Drawing.Point(244, 75)
        Me.txtAPN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtAPN.MaxLength = 40
        Me.txtAPN.Name = "txtAPN"
        Me.txtAPN.Size = New System.Drawing.Size(221, 21)
        Me.txtAPN.TabIndex = 118
        Me.txtAPN.Tag = "3"
        Me.txtAPN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtAPN, "APN Gestore Rete")
        '
        'txtUser
        '
        Me.txtUser.BackColor = System.Drawing.Color.White
        Me.txtUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtUser.Location = New System.Drawing.Point(244, 29)
        Me.txtUser.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtUser.MaxLength = 19
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(221, 21)
        Me.txtUser.TabIndex = 176
        Me.txtUser.Tag = "3"
        Me.txtUser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtUser, "Max 19 caratteri")
        '
        'txtPswHttp
        '
        Me.txtPswHttp.BackColor = System.Drawing.Color.White
        Me.txtPswHttp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPswHttp.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtPswHttp.Location = New System.Drawing.Point(244, 52)
        Me.txtPswHttp.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPswHttp.MaxLength = 49
        Me.txtPswHttp.Name = "txtPswHttp"
        Me.txtPswHttp.Size = New System.Drawing.Size(221, 21)
        Me.txtPswHttp.TabIndex = 170
        Me.txtPswHttp.Tag = "3"
        Me.txtPswHttp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtPswHttp, "Max 49 caratteri")
        '
        'txtPIN
        '
        Me.txtPIN.BackColor = System.Drawing.Color.White
        Me.txtPIN.Enabled = False
        Me.txtPIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


End Class
