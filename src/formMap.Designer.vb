<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMap
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlComandi = New System.Windows.Forms.Panel
        Me.btnRettangolo = New System.Windows.Forms.Button
        Me.btnCerchio = New System.Windows.Forms.Button
        Me.btnPoligono = New System.Windows.Forms.Button
        Me.btnInvia = New System.Windows.Forms.Button
        Me.btnCancella = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.lblZoom = New System.Windows.Forms.Label
        Me.picMappa = New System.Windows.Forms.PictureBox
        Me.pnlComandi.SuspendLayout()
        CType(Me.picMappa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlComandi
        '
        Me.pnlComandi.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlComandi.Controls.Add(Me.btnRettangolo)
        Me.pnlComandi.Controls.Add(Me.btnCerchio)
        Me.pnlComandi.Controls.Add(Me.btnPoligono)
        Me.pnlComandi.Controls.Add(Me.btnInvia)
        Me.pnlComandi.Controls.Add(Me.btnCancella)
        Me.pnlComandi.Controls.Add(Me.lblInfo)
        Me.pnlComandi.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlComandi.Location = New System.Drawing.Point(0, 0)
        Me.pnlComandi.Name = "pnlComandi"
        Me.pnlComandi.Size = New System.Drawing.Size(800, 36)
        Me.pnlComandi.TabIndex = 0
        '
        'btnRettangolo
        '
        Me.btnRettangolo.Location = New System.Drawing.Point(6, 6)
        Me.btnRettangolo.Name = "btnRettangolo"
        Me.btnRettangolo.Size = New System.Drawing.Size(85, 24)
        Me.btnRettangolo.TabIndex = 0
        Me.btnRettangolo.Text = "Rettangolo"
        '
        'btnCerchio
        '
        Me.btnCerchio.Location = New System.Drawing.Point(96, 6)
        Me.btnCerchio.Name = "btnCerchio"
        Me.btnCerchio.Size = New System.Drawing.Size(85, 24)
        Me.btnCerchio.TabIndex = 1
        Me.btnCerchio.Text = "Cerchio"
        '
        'btnPoligono
        '
        Me.btnPoligono.Location = New System.Drawing.Point(186, 6)
        Me.btnPoligono.Name = "btnPoligono"
        Me.btnPoligono.Size = New System.Drawing.Size(85, 24)
        Me.btnPoligono.TabIndex = 2
        Me.btnPoligono.Text = "Poligono"
        '
        'btnInvia
        '
        Me.btnInvia.Location = New System.Drawing.Point(276, 6)
        Me.btnInvia.Name = "btnInvia"
        Me.btnInvia.Size = New System.Drawing.Size(85, 24)
        Me.btnInvia.TabIndex = 3
        Me.btnInvia.Text = "Invia area"
        '
        'btnCancella
        '
        Me.btnCancella.Location = New System.Drawing.Point(366, 6)
        Me.btnCancella.Name = "btnCancella"
        Me.btnCancella.Size = New System.Drawing.Size(85, 24)
        Me.btnCancella.TabIndex = 4
        Me.btnCancella.Text = "Cancella"
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(456, 10)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(340, 17)
        Me.lblInfo.TabIndex = 5
        '
        'lblZoom
        '
        Me.lblZoom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblZoom.Name = "lblZoom"
        Me.lblZoom.Size = New System.Drawing.Size(800, 18)
        Me.lblZoom.TabIndex = 2
        '
        'picMappa
        '
        Me.picMappa.BackColor = System.Drawing.Color.Honeydew
        Me.picMappa.Cursor = System.Windows.Forms.Cursors.Cross
        Me.picMappa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picMappa.Name = "picMappa"
        Me.picMappa.TabIndex = 1
        Me.picMappa.TabStop = False
        '
        'formMap
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.picMappa)
        Me.Controls.Add(Me.lblZoom)
        Me.Controls.Add(Me.pnlComandi)
        Me.Name = "formMap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Mappa"
        Me.pnlComandi.ResumeLayout(False)
        CType(Me.picMappa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlComandi As System.Windows.Forms.Panel
    Friend WithEvents btnRettangolo As System.Windows.Forms.Button
    Friend WithEvents btnCerchio As System.Windows.Forms.Button
    Friend WithEvents btnPoligono As System.Windows.Forms.Button
    Friend WithEvents btnInvia As System.Windows.Forms.Button
    Friend WithEvents btnCancella As System.Windows.Forms.Button
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblZoom As System.Windows.Forms.Label
    Friend WithEvents picMappa As System.Windows.Forms.PictureBox
End Class
