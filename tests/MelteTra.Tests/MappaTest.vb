Imports System.IO

Public Class MappaTest

    ''' <summary>A position record; with gps False its position is empty and it reads "Gps = NO".</summary>
    Private Shared Function Punto(ByVal gps As Boolean, ByVal lat() As Byte, ByVal lng() As Byte) As Byte()
        ' Byte 1 = 40 marks a position event, and bit 20 of byte 2 is the GPS flag. Latitude fills
        ' bytes 19–22 and longitude bytes 24–28, with nibble A as the comma: 45 A4 00 00 reads
        ' 45,4000.
        Dim r(31) As Byte
        r(1) = &H40
        If gps Then r(2) = &H20
        Array.Copy(lat, 0, r, 19, 4)
        Array.Copy(lng, 0, r, 24, 5)
        Return r
    End Function

    Private Shared Function Clic(ByVal q As PointF, Optional ByVal dx As Integer = 0) As MouseEventArgs
        ' CInt rounds the float point to the nearest pixel. dx moves only X, which gives a
        ' horizontal drag.
        Return New MouseEventArgs(MouseButtons.Left, 1, CInt(q.X) + dx, CInt(q.Y), 0)
    End Function

    <Fact>
    Public Sub LaTracciaDegliEventiSiVedeESiCollegaAllaLista()
        Dim file As String = Path.GetTempFileName()
        ' The four rows are 45.4/9.1, a row without GPS, 45.45/9.15 and 45.5/9.2.
        IO.File.WriteAllBytes(file, Punto(True, {&H45, &HA4, &H0, &H0}, {&H9, &HA1, &H0, &H0, &H0}).
                              Concat(Punto(False, {0, 0, 0, 0}, {0, 0, 0, 0, 0})).
                              Concat(Punto(True, {&H45, &HA4, &H50, &H0}, {&H9, &HA1, &H50, &H0, &H0})).
                              Concat(Punto(True, {&H45, &HA5, &H0, &H0}, {&H9, &HA2, &H0, &H0, &H0})).ToArray())
        Using d As New Dispositivo("--events", file), p As New Programma
            p.ApriPorta()
            p.LeggiParametri()
            p.Ui(Sub()
                     p.Form.TabControl1.SelectedTab = p.Form.TabPage5
                     p.Form.txtNumEvents.Text = "40"
                     p.Form.btnReadEvents.PerformClick()
                 End Sub)
            Programma.Attendi(Function() p.Ui(Function() p.Form.lbl_Warning.Text) = "Lettura eventi terminata!")
            ' "a:" reads 40 for the 4 rows listed; the first press is centred on the first event.
            Assert.Equal("40", p.Ui(Function() p.Form.txtLast.Text))
            p.Ui(Sub() p.Form.btnMap.PerformClick())
            Dim m As MelteTra.formMap = Programma.Attendi(Function() Programma.Aperta(Of MelteTra.formMap)())
            Assert.Equal({45.4, 9.1}, p.Ui(Function() {Math.Round(m.centroLat, 4), Math.Round(m.centroLng, 4)}))
            ' The "Gps = NO" row is left out.
            Assert.Equal({45.4, 45.45, 45.5}, p.Ui(Function() m.traccia.Select(Function(x) Math.Round(x.mlat, 4)).ToArray()))
            Assert.Equal({9.1, 9.15, 9.2}, p.Ui(Function() m.traccia.Select(Function(x) Math.Round(x.mlng, 4)).ToArray()))

            ' The second point is the third row of the list.
            p.Ui(Sub() Programma.Evento(m.picMappa, "OnMouseDown", Clic(m.APunto(m.traccia(1)))))
            Assert.Equal(Color.Gold, p.Ui(Function() p.Form.lswMyEv.Items(2).BackColor))
            Assert.Equal("3", p.Ui(Function() p.Form.bnpItem.Text))

            ' Selection works the other way too: selecting list row index 3 (45.5) marks that
            ' point on the map.
            p.Ui(Sub()
                     p.Form.lswMyEv.Items(3).Focused = True
                     p.Form.lswMyEv.Items(3).Selected = True
                 End Sub)
            Assert.True(p.Ui(Function() m.conSegno AndAlso Math.Round(m.puntoSegnato.mlat, 4) = 45.5))

            ' "Ricarica Track" with the "Gps = NO" rows.
            p.Ui(Sub()
                     p.Form.chkCells.Checked = True
                     p.Form.btnGetTrace.PerformClick()
                 End Sub)
            ' With chkCells on, all 4 rows are traced, including the no-GPS row.
            Assert.Equal(4, p.Ui(Function() m.traccia.Length))
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub LAreaNelleCaselleSiVedeSullaMappa()
        Using p As New Programma
            p.Ui(Sub()
                     ' The boxes take comma decimals: "45,5" is expected back as 45.5.
                     p.Form.rbOption3.Checked = True
                     p.Form.txtXCircle.Text = "45,5"
                     p.Form.txtYCircle.Text = "9,2"
                     p.Form.txtRadius.Text = "1500"
                     p.Form.btnViewShape.PerformClick()
                 End Sub)
            Dim m As MelteTra.formMap = Programma.Attendi(Function() Programma.Aperta(Of MelteTra.formMap)())
            ' The area kind, its radius and its first point carry the values from the circle
            ' boxes.
            Assert.Equal("circle", p.Ui(Function() m.area))
            Assert.Equal(1500.0, p.Ui(Function() m.areaRaggio))
            Assert.Equal(45.5, p.Ui(Function() m.areaPunti(0).mlat))

            p.Ui(Sub()
                     p.Form.rbOption2.Checked = True
                     p.Form.txtX1Rect.Text = "45,4"
                     p.Form.txtY1Rect.Text = "9,1"
                     p.Form.txtX2Rect.Text = "45,6"
                     p.Form.txtY2Rect.Text = "9,3"
                     p.Form.btnViewShape.PerformClick()
                 End Sub)
            Assert.Equal("rectangle", p.Ui(Function() m.area))
            ' The first corner pairs X2 with Y1 and the second pairs X1 with Y2, whatever order
            ' the boxes were typed in.
            Assert.Equal({45.6, 9.1, 45.4, 9.3}, p.Ui(Function() {m.areaPunti(0).mlat, m.areaPunti(0).mlng, m.areaPunti(1).mlat, m.areaPunti(1).mlng}))
            ' The map already open takes the centre and zoom of this press: corner X2, Y1.
            Assert.Equal({45.6, 9.1, p.Ui(Function() p.Form.InitialZoom)}, p.Ui(Function() {m.centroLat, m.centroLng, m.zoom}))

            p.Ui(Sub()
                     p.Form.rbOption4.Checked = True
                     p.Form.txtCorners.Text = "4"
                     p.Form.txtPolyX1.Text = "45,4" : p.Form.txtPolyY1.Text = "9,1"
                     p.Form.txtPolyX2.Text = "45,6" : p.Form.txtPolyY2.Text = "9,1"
                     p.Form.txtPolyX3.Text = "45,6" : p.Form.txtPolyY3.Text = "9,3"
                     p.Form.txtPolyX4.Text = "45,4" : p.Form.txtPolyY4.Text = "9,3"
                     p.Form.btnViewShape.PerformClick()
                 End Sub)
            Assert.Equal("polygon", p.Ui(Function() m.area))
            ' The corners are stored in box order 1 to 4, and the map centres on corner 1 (45.4,
            ' 9.1).
            Assert.Equal({9.1, 9.1, 9.3, 9.3}, p.Ui(Function() m.areaPunti.Select(Function(x) x.mlng).ToArray()))
            Assert.Equal({45.4, 9.1}, p.Ui(Function() {m.centroLat, m.centroLng}))
        End Using
    End Sub

    <Fact>
    Public Sub UnAreaDisegnataSullaMappaFinisceNelleCaselle()
        Using p As New Programma
            ' With every box empty, the press still opens the map, and the map is then drawn on by
            ' hand.
            p.Ui(Sub() p.Form.btnViewShape.PerformClick())
            Dim m As MelteTra.formMap = Programma.Attendi(Function() Programma.Aperta(Of MelteTra.formMap)())
            Dim centro As New Point(300, 200)

            ' A circle: from the centre, 50 pixels out.
            p.Ui(Sub()
                     m.btnCerchio.PerformClick()
                     Programma.Evento(m.picMappa, "OnMouseDown", Clic(centro))
                     ' One move and one release, both 50 pixels to the right of the centre, set
                     ' the radius.
                     Programma.Evento(m.picMappa, "OnMouseMove", Clic(centro, 50))
                     Programma.Evento(m.picMappa, "OnMouseUp", Clic(centro, 50))
                 End Sub)
            Dim c As MelteTra.clsArray.latlng = p.Ui(Function() m.ACoordinate(centro))
            ' The expected radius is 50 pixels times the map's metres per pixel, rounded to whole
            ' metres.
            Dim raggio As Double = p.Ui(Function() Math.Round(50 * m.MetriPixel()))
            p.Ui(Sub() m.btnInvia.PerformClick())
            ' The expected texts go through CSng and ToString, so the boxes are compared at single
            ' precision.
            Assert.Equal({CSng(c.mlat).ToString, CSng(c.mlng).ToString, raggio.ToString}, p.Ui(Function() {p.Form.txtXCircle.Text, p.Form.txtYCircle.Text, p.Form.txtRadius.Text}))

            ' A polygon of four corners.
            Dim angoli As Point() = {New Point(100, 100), New Point(200, 100), New Point(200, 200), New Point(100, 220)}
            p.Ui(Sub()
                     m.btnPoligono.PerformClick()
                     For Each a As Point In angoli
                         Programma.Evento(m.picMappa, "OnMouseDown", Clic(a))
                     Next
                     m.btnInvia.PerformClick()
                 End Sub)
            ' txtCorners shows one corner for each of the four clicks before Invia.
            Assert.Equal("4", p.Ui(Function() p.Form.txtCorners.Text))
            Dim quarto As MelteTra.clsArray.latlng = p.Ui(Function() m.ACoordinate(angoli(3)))
            Assert.Equal({CSng(quarto.mlat).ToString, CSng(quarto.mlng).ToString}, p.Ui(Function() {p.Form.txtPolyX4.Text, p.Form.txtPolyY4.Text}))

            ' A rectangle dragged from corner to corner.
            p.Ui(Sub()
                     m.btnRettangolo.PerformClick()
                     Programma.Evento(m.picMappa, "OnMouseDown", Clic(angoli(0)))
                     ' The rectangle gets no move event: down at angoli(0) and up at angoli(2) fix
                     ' its two corners.
                     Programma.Evento(m.picMappa, "OnMouseUp", Clic(angoli(2)))
                     m.btnInvia.PerformClick()
                 End Sub)
            Dim opposto As MelteTra.clsArray.latlng = p.Ui(Function() m.ACoordinate(angoli(2)))
            ' X2 and Y2 take the point where the mouse was released.
            Assert.Equal({CSng(opposto.mlat).ToString, CSng(opposto.mlng).ToString}, p.Ui(Function() {p.Form.txtX2Rect.Text, p.Form.txtY2Rect.Text}))
        End Using
    End Sub

End Class
