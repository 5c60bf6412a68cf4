' The map window. The online map the program once showed cannot be had here, so this is the
' program's own window: it draws on a plain surface, with a simple projection centred on
' formBase.InitialLatMap / InitialLngMap at formBase.InitialZoom, no tiles and no web page. It
' listens to formBase's SndTrace, SndPoint, PktNewRectangle, PktNewCircle and PktNewPoly, and
' raises evPassPoint (a trace point clicked) and evDataShape (a geofence drawn and sent).
Public Class formMap

    ''' <summary>
    ''' For rectangle, x1,y1 and x2,y2 are opposite corners as latitude,longitude. For circle, x1,y1
    ''' is the centre and radius is in metres. For polygon, poly holds latitude,longitude pairs and
    ''' vertex is its Single count (twice the corners, so a triangle gives 6). Unused arguments are
    ''' 0, and poly is empty for the other shapes.
    ''' </summary>
    Public Event evDataShape(ByVal name As String, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal radius As Single, ByVal vertex As Integer, ByVal poly() As Single)
    ''' <summary>nmb is the point's number in the trace, from 1.</summary>
    Public Event evPassPoint(ByVal nmb As Integer)

    Const MAXVERTICI As Integer = 12      'POLYX/POLYY of the device
    Const METRIGRADO As Double = 111320   'metres per degree of latitude

    ''' <summary>
    ''' Starting centre. Centra overwrites it only when formBase's values convert, so otherwise the
    ''' last good centre stays.
    ''' </summary>
    Friend centroLat As Double = 45.4642
    Friend centroLng As Double = 9.1906
    ''' <summary>
    ''' Kept as it is whenever formBase.InitialZoom is not above 0.
    ''' </summary>
    Friend zoom As Integer = 9
    Friend traccia() As clsArray.latlng = {}
    ''' <summary>
    ''' Index into traccia of the clicked point, which is drawn gold. -1 means none, and each new
    ''' trace resets it.
    ''' </summary>
    Friend segnato As Integer = -1
    Friend puntoSegnato As clsArray.latlng
    ''' <summary>
    ''' puntoSegnato is drawn only while this is True; SegnaPunto sets it to False when its text
    ''' does not convert.
    ''' </summary>
    Friend conSegno As Boolean
    ' The geofence shown: "rectangle" (two corners), "circle" (centre and radius in metres) or
    ' "polygon" (corners); "" for none. disegno is the shape being drawn with the mouse.
    Friend area As String = ""
    Friend areaPunti As New List(Of clsArray.latlng)
    ''' <summary>
    ''' Radius in metres, used only for "circle", where areaPunti holds just the centre.
    ''' </summary>
    Friend areaRaggio As Double
    Friend disegno As String = ""
    Friend disegnoPunti As New List(Of clsArray.latlng)
    Friend disegnoRaggio As Double
    ''' <summary>
    ''' True from a rectangle or circle press until the button is released; MouseMove does nothing
    ''' at other times.
    ''' </summary>
    Private trascina As Boolean

    Private Sub formMap_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Centra()
        ' Each AddHandler here is undone in FormClosed, so a closed map stops receiving formBase's
        ' traces and shapes.
        AddHandler formBase.SndTrace, AddressOf ReceiveArrayFromBase
        AddHandler formBase.SndPoint, AddressOf SegnaPunto
        AddHandler formBase.PktNewRectangle, AddressOf NuovoRettangolo
        AddHandler formBase.PktNewCircle, AddressOf NuovoCerchio
        AddHandler formBase.PktNewPoly, AddressOf NuovoPoligono
    End Sub

    Private Sub formMap_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler formBase.SndTrace, AddressOf ReceiveArrayFromBase
        RemoveHandler formBase.SndPoint, AddressOf SegnaPunto
        RemoveHandler formBase.PktNewRectangle, AddressOf NuovoRettangolo
        RemoveHandler formBase.PktNewCircle, AddressOf NuovoCerchio
        RemoveHandler formBase.PktNewPoly, AddressOf NuovoPoligono
    End Sub

#Region "From formBase"

    ''' <summary>
    ''' Takes the centre and zoom formBase set for the MAP press: on opening, and for each trace or
    ''' shape it sends, as the map may already be open.
    ''' </summary>
    Private Sub Centra()
        Try
            ' CDbl follows the current culture. If a value fails to convert, the Catch keeps the
            ' old one, and because latitude is set first, a good latitude with a bad longitude
            ' moves the latitude alone.
            centroLat = CDbl(formBase.InitialLatMap)
            centroLng = CDbl(formBase.InitialLngMap)
        Catch ex As Exception
        End Try
        If formBase.InitialZoom > 0 Then zoom = formBase.InitialZoom
    End Sub

    ''' <summary>The trace: its points are drawn and joined in their order.</summary>
    Public Sub ReceiveArrayFromBase(ByVal punti() As clsArray.latlng)
        Centra()
        ' Nothing becomes an empty array, so the Length checks in Paint never meet Nothing.
        traccia = If(punti, New clsArray.latlng() {})
        segnato = -1
        conSegno = False
        picMappa.Invalidate()
    End Sub

    Private Sub SegnaPunto(ByVal x1 As String, ByVal y1 As String)
        Try
            ' x1 is read as latitude and y1 as longitude. Text that does not convert hides the
            ' marker rather than keeping a stale one.
            puntoSegnato = New clsArray.latlng With {.mlat = CDbl(x1), .mlng = CDbl(y1)}
            conSegno = True
        Catch ex As Exception
            conSegno = False
        End Try
        picMappa.Invalidate()
    End Sub

    Private Sub NuovoRettangolo(ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
        Centra()
        ' The x arguments are latitudes and the y arguments longitudes, the same order evDataShape
        ' uses when sending.
        MostraArea("rectangle", {New clsArray.latlng With {.mlat = x1, .mlng = y1}, New clsArray.latlng With {.mlat = x2, .mlng = y2}}, 0)
    End Sub

    Private Sub NuovoCerchio(ByVal radius As Integer, ByVal x As Double, ByVal y As Double)
        Centra()
        ' radius stays in metres; Disegna turns it into pixels at paint time, so it follows
        ' whatever zoom is in force then.
        MostraArea("circle", {New clsArray.latlng With {.mlat = x, .mlng = y}}, radius)
    End Sub

    Private Sub NuovoPoligono(ByVal polAr() As clsArray.latlng)
        Centra()
        MostraArea("polygon", polAr, 0)
    End Sub

    Private Sub MostraArea(ByVal nome As String, ByVal punti As IEnumerable(Of clsArray.latlng), ByVal raggio As Double)
        area = nome
        ' Copies the points into a list of its own. btnInvia passes disegnoPunti itself and clears
        ' it straight after, which would otherwise empty the area shown.
        areaPunti = New List(Of clsArray.latlng)(punti)
        areaRaggio = raggio
        picMappa.Invalidate()
    End Sub

#End Region

#Region "Projection"

    ''' <summary>Pixels per degree of longitude.</summary>
    Private Function Scala() As Double
        ' 256 pixels span the full 360 degrees at zoom 0, doubling with each level: at zoom 9, 256
        ' * 512 / 360 ≈ 364.1 pixels per degree.
        Return 256 * 2 ^ zoom / 360
    End Function

    Private Function Correzione() As Double
        ' Cosine of the centre latitude, the factor by which a degree of longitude is shorter than
        ' a degree of latitude; about 0.701 at the default 45.4642.
        Return Math.Cos(centroLat * Math.PI / 180)
    End Function

    Friend Function APunto(ByVal p As clsArray.latlng) As PointF
        ' The centre lands in the middle of the picture. Latitude is divided by Correzione, so a
        ' degree north spans more pixels than a degree east (about 519 against 364 at zoom 9 and
        ' 45.46°). It is subtracted because screen Y grows downward.
        Return New PointF(CSng(picMappa.Width / 2 + (p.mlng - centroLng) * Scala()),
                          CSng(picMappa.Height / 2 - (p.mlat - centroLat) * Scala() / Correzione()))
    End Function

    Friend Function ACoordinate(ByVal p As Point) As clsArray.latlng
        ' The exact inverse of APunto for a pixel position; mouse handlers use it to turn clicks
        ' into coordinates.
        Return New clsArray.latlng With {.mlng = centroLng + (p.X - picMappa.Width / 2) / Scala(),
                                         .mlat = centroLat - (p.Y - picMappa.Height / 2) * Correzione() / Scala()}
    End Function

    ''' <summary>Metres that one pixel spans.</summary>
    Friend Function MetriPixel() As Double
        ' A degree of longitude spans METRIGRADO * Correzione metres over Scala pixels: at zoom 9
        ' and 45.46°, 111320 * 0.701 / 364.1 ≈ 214 metres per pixel.
        Return METRIGRADO * Correzione() / Scala()
    End Function

#End Region

#Region "Drawing"

    Private Sub picMappa_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles picMappa.Paint
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Painted in layers: the stored geofence in blue, then the shape being drawn in red, then
        ' the trace and its dots, with the marker on top.
        Disegna(g, area, areaPunti, areaRaggio, Pens.Blue)
        Disegna(g, disegno, disegnoPunti, disegnoRaggio, Pens.Red)
        ' DrawLines needs at least two points, so a one-point trace shows only its dot.
        If traccia.Length > 1 Then g.DrawLines(Pens.DarkGreen, traccia.Select(Function(p) APunto(p)).ToArray())
        For i As Integer = 0 To traccia.Length - 1
            Dim q As PointF = APunto(traccia(i))
            g.FillEllipse(If(i = segnato, Brushes.Gold, Brushes.DarkGreen), q.X - 4, q.Y - 4, 8, 8)
        Next
        If conSegno Then
            Dim q As PointF = APunto(puntoSegnato)
            g.DrawEllipse(Pens.OrangeRed, q.X - 7, q.Y - 7, 14, 14)
        End If
        lblZoom.Text = "Centro " & centroLat.ToString("0.0000") & " " & centroLng.ToString("0.0000") & "   Zoom " & zoom
    End Sub

    Private Sub Disegna(ByVal g As Graphics, ByVal nome As String, ByVal punti As List(Of clsArray.latlng), ByVal raggio As Double, ByVal penna As Pen)
        ' An empty list draws nothing, so a new or cleared drawing leaves no shape on screen.
        If punti.Count = 0 Then Return
        Dim q() As PointF = punti.Select(Function(p) APunto(p)).ToArray()
        Select Case nome
            Case "rectangle"
                ' Both corners are needed; Min and Abs let them be any two opposite corners, in
                ' either order.
                If q.Length < 2 Then Return
                g.DrawRectangle(penna, Math.Min(q(0).X, q(1).X), Math.Min(q(0).Y, q(1).Y), Math.Abs(q(1).X - q(0).X), Math.Abs(q(1).Y - q(0).Y))
            Case "circle"
                ' The radius in metres divided by MetriPixel gives the radius in pixels.
                Dim r As Single = CSng(raggio / MetriPixel())
                g.DrawEllipse(penna, q(0).X - r, q(0).Y - r, 2 * r, 2 * r)
            Case "polygon"
                ' Three or more corners close a polygon and two give a single segment; a single
                ' corner shows only its square, drawn below.
                If q.Length > 2 Then g.DrawPolygon(penna, q) Else If q.Length = 2 Then g.DrawLines(penna, q)
                For Each v As PointF In q
                    g.DrawRectangle(penna, v.X - 2, v.Y - 2, 4, 4)
                Next
        End Select
    End Sub

#End Region

#Region "Mouse"

    Private Sub btnRettangolo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRettangolo.Click
        NuovoDisegno("rectangle", "Trascinare da un angolo all'angolo opposto")
    End Sub

    Private Sub btnCerchio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerchio.Click
        NuovoDisegno("circle", "Trascinare dal centro fino al raggio")
    End Sub

    Private Sub btnPoligono_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPoligono.Click
        NuovoDisegno("polygon", "Un click per ogni vertice (massimo " & MAXVERTICI & ")")
    End Sub

    Private Sub btnCancella_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancella.Click
        NuovoDisegno("", "")
    End Sub

    ''' <summary>
    ''' Starting any shape, or "" for none, drops the points and radius drawn so far. With "",
    ''' clicks go back to selecting trace points.
    ''' </summary>
    Private Sub NuovoDisegno(ByVal nome As String, ByVal guida As String)
        disegno = nome
        disegnoPunti.Clear()
        disegnoRaggio = 0
        lblInfo.Text = guida
        picMappa.Invalidate()
    End Sub

    Private Sub picMappa_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picMappa.MouseDown
        Dim punto As clsArray.latlng = ACoordinate(e.Location)
        Select Case disegno
            Case "rectangle", "circle"
                ' A rectangle starts as two copies of the press point so MouseMove can move the
                ' second; a circle keeps only its centre.
                disegnoPunti.Clear()
                disegnoPunti.Add(punto)
                If disegno = "rectangle" Then disegnoPunti.Add(punto)
                disegnoRaggio = 0
                trascina = True
            Case "polygon"
                ' Clicks beyond MAXVERTICI corners are ignored.
                If disegnoPunti.Count < MAXVERTICI Then disegnoPunti.Add(punto)
            Case Else
                ' A click near a point of the trace selects it.
                For i As Integer = 0 To traccia.Length - 1
                    Dim q As PointF = APunto(traccia(i))
                    ' Checks a 6-pixel square around each dot; the first point in trace order that
                    ' is hit wins.
                    If Math.Abs(q.X - e.X) <= 6 AndAlso Math.Abs(q.Y - e.Y) <= 6 Then
                        segnato = i
                        picMappa.Invalidate()
                        ' Points are numbered from 1, so trace index 0 is reported as point 1.
                        RaiseEvent evPassPoint(i + 1)
                        Exit For
                    End If
                Next
        End Select
        picMappa.Invalidate()
    End Sub

    Private Sub picMappa_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picMappa.MouseMove
        If Not trascina Then Return
        Dim punto As clsArray.latlng = ACoordinate(e.Location)
        If disegno = "rectangle" Then
            disegnoPunti(1) = punto
        Else
            ' The radius is the pixel distance from the centre converted to metres and rounded to
            ' whole metres: 10 pixels at about 214.4 m per pixel give 2144.
            Dim c As PointF = APunto(disegnoPunti(0))
            disegnoRaggio = Math.Round(Math.Sqrt((e.X - c.X) ^ 2 + (e.Y - c.Y) ^ 2) * MetriPixel())
        End If
        picMappa.Invalidate()
    End Sub

    Private Sub picMappa_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles picMappa.MouseUp
        ' Applies the release position, so a press and release with no move in between still ends
        ' at that point.
        If trascina Then picMappa_MouseMove(sender, e)
        trascina = False
    End Sub

    ''' <summary>Sends the shape drawn to formBase, which writes it in the geofence boxes.</summary>
    Private Sub btnInvia_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnInvia.Click
        ' p is disegnoPunti itself, not a copy; MostraArea copies it before NuovoDisegno clears
        ' it.
        Dim p As List(Of clsArray.latlng) = disegnoPunti
        Select Case disegno
            Case "rectangle"
                If p.Count < 2 Then Return
                ' Coordinates are narrowed to Single, and the corners go out in the order drawn,
                ' not sorted.
                RaiseEvent evDataShape(disegno, CSng(p(0).mlat), CSng(p(0).mlng), CSng(p(1).mlat), CSng(p(1).mlng), 0, 0, New Single() {})
            Case "circle"
                If p.Count < 1 Then Return
                ' For a circle, only x1, y1 and radius carry data.
                RaiseEvent evDataShape(disegno, CSng(p(0).mlat), CSng(p(0).mlng), 0, 0, CSng(disegnoRaggio), 0, New Single() {})
            Case "polygon"
                ' With fewer than three corners nothing is sent, and the drawing stays open for
                ' more clicks.
                If p.Count < 3 Then Return
                Dim vertici() As Single = p.SelectMany(Function(v) {CSng(v.mlat), CSng(v.mlng)}).ToArray()
                ' vertex is the Single count, so 4 corners give 8.
                RaiseEvent evDataShape(disegno, 0, 0, 0, 0, 0, vertici.Length, vertici)
            Case Else
                Return
        End Select
        ' The sent shape becomes the blue area, the red drawing is cleared and "Area inviata" is
        ' shown.
        MostraArea(disegno, p, disegnoRaggio)
        NuovoDisegno("", "Area inviata")
    End Sub

#End Region

End Class
