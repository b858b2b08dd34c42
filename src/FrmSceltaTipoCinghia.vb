' Draws a log-log chart of power in kW against speed in rpm on the GraficoScelta control, shades
' the zone that contains the entered operating point and reports that zone's belt name. One of
' three loaders (classic, narrow SP, narrow V) fills the shared axis tables, the polyline arrays
' Pt0–Pt6, the GraphicsPath/Region pairs and NomiCinghie. Xcor and Ycor then turn values into plot
' pixels, using those tables and the XG/YG pixel ranges the loader has just set. Every Paint
' reruns a loader before drawing, so the regions always match the control's current size. Printing
' reuses the same drawing routines on the printer's Graphics.
Imports System.Drawing.Drawing2D
Public Class FrmSceltaTipoCinghia
    ''' <summary>
    ''' Closes the form. This handler saves nothing, so whatever the last paint wrote to
    ''' TxtTipoCinghia is all that remains of the choice.
    ''' </summary>
    Private Sub CmdChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Close()
    End Sub

#Region "--->DichiarazneVariabili"
    ''' <summary>
    ''' Grid values of the power axis, replaced by each loader. The smallest and largest entries are
    ''' the ends of the log scale Xcor uses, and every vertical grid line and power label comes from
    ''' these entries.
    ''' </summary>
    Private PuntiAsseX() As Single 'Punti Riportati Asse X
    Private PuntiAsseY() As Single 'Punti Riportati Asse Y
    ''' <summary>
    ''' Belt names indexed in the same order the regions are tested (RegZ first). Its length also
    ''' tells the drawing code how many regions the current loader built.
    ''' </summary>
    Private NomiCinghie() As String 'Nomi delle cinghie
    ''' <summary>
    ''' Pixel range of the plot area in the flipped plot coordinates. Each loader sets the Max
    ''' values to the control size minus DeltaX/DeltaY before any Xcor/Ycor call, and the Min values
    ''' stay 0.
    ''' </summary>
    Private XGMin As Integer
    Private XGMax As Integer
    Private YGMin As Integer
    Private YGMax As Integer
    ''' <summary>
    ''' Total horizontal and vertical margins removed from the control size to get the plot area.
    ''' With DeltaXI/DeltaYI at 60, this leaves 60 px left and below for labels and 20 px on the
    ''' right and top.
    ''' </summary>
    Private DeltaX As Integer = 80
    Private DeltaY As Integer = 80
    ''' <summary>
    ''' Offset of the axis origin from the left and bottom edges of the control, used by
    ''' DisegnaIlGrafico for its transforms and label boxes.
    ''' </summary>
    Private DeltaXI As Integer = 60
    Private DeltaYI As Integer = 60
    Private Immagine As Bitmap
#Region "---->dichirazione variabili grafiche"
    ''' <summary>
    ''' Closed outlines of the selection zones, built in plot pixels with the origin at bottom-left
    ''' and y pointing up. Each one is wrapped in the matching Region below.
    ''' </summary>
    Private PoligZ As GraphicsPath
    Private PoligA As GraphicsPath
    Private PoligB As GraphicsPath
    Private PoligC As GraphicsPath
    Private PoligD As GraphicsPath
    Private PoligE As GraphicsPath
    ''' <summary>
    ''' Regions tested in the fixed order Z, A, B, C, D, E against the operating point. A loader
    ''' that builds fewer zones leaves the later ones as they were.
    ''' </summary>
    Private RegZ As Region
    Private RegA As Region
    Private RegB As Region
    Private RegC As Region
    Private RegD As Region
    Private RegE As Region
    ''' <summary>
    ''' Name of the zone hit by the last paint, or empty when no zone contains the point. It is
    ''' copied to TxtTipoCinghia and EtiTipoCinghia at the end of each paint.
    ''' </summary>
    Private TipoCinghia As String 'tipo ricavato dopo il grafico
    ''' <summary>
    ''' Pt0 holds reference points: the plot corners for the narrow charts, or a short horizontal
    ''' segment for the classic chart. Pt1–Pt6 hold zone boundary polylines in plot pixels, drawn
    ''' with DrawLines and reused as polygon vertices.
    ''' </summary>
    Private Pt0() As Point
    Private Pt1() As Point
    Private Pt2() As Point
    Private Pt3() As Point
    Private Pt4() As Point
    Private Pt5() As Point
    Private Pt6() As Point
#End Region
#End Region

    ''' <summary>
    ''' Copies power and speed from FrmCalcolaCinghie, builds the zones for the chart type set on
    ''' FRmInizio and asks for a repaint. Setting the text here raises TextChanged, but that handler
    ''' returns early because the boxes are not focused while the form loads.
    ''' </summary>
    Private Sub FrmSceltaTipoCinghia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TxtPotenza.Text = FrmCalcolaCinghie.EtiPotenzaCorretta.Text
        TxtNumeroGiri.Text = FrmCalcolaCinghie.TxtGiriDM.Text
        ' Any value other than TRAP is treated as a narrow chart. Load uses the SP loader in that
        ' case, and the Paint handler then picks SP or V on its own.
        If FRmInizio.FiltroTipoCinghia = "TRAP" Then
            CaricaPuntiClassiche()
        Else
            CaricaPuntiStrette()
        End If
        EtiNomeTipoCinghia.Text = FRmInizio.FiltroNomeCinghia
        ' Refresh invalidates and repaints at once, so GraficoScelta_Paint runs now and reloads
        ' the zones for the current size.
        GraficoScelta.Refresh()
    End Sub

    ''' <summary>
    ''' Redraws with the values now in the text boxes; the highlight and the belt name are
    ''' recomputed inside Paint.
    ''' </summary>
    Private Sub CmdDisegna_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDisegna.Click
        GraficoScelta.Refresh()
    End Sub

#Region "-->Resize"
    ''' <summary>
    ''' Member access on sender is late-bound, which needs Option Strict Off. Any exception from the
    ''' repaint is swallowed.
    ''' </summary>
    Private Sub FrmSceltaTipoCinghia_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender.name = "" Then Exit Sub
        Try
            GraficoScelta.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both input boxes. Repainting only when the changed box has focus means typing
    ''' updates the chart live, while assignments made in code, such as those in Load, do not
    ''' trigger extra paints.
    ''' </summary>
    Private Sub TxtPotenza_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPotenza.TextChanged, TxtNumeroGiri.TextChanged
        If sender.focused = False Then Exit Sub 'controlla il focus
        GraficoScelta.Refresh()
    End Sub
    
    ''' <summary>
    ''' Closes the form the same way CmdChiudi does; the result stays in the form's labels.
    ''' </summary>
    Private Sub CmdInserisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInserisci.Click
        Me.Close() 'chiude la sesessione e ritorna alla maschera principale

    End Sub

    ''' <summary>
    ''' Rebuilds the zone geometry on every paint before drawing. The pixel positions depend on
    ''' GraficoScelta's current width and height and on the chart options on FRmInizio, and either
    ''' may have changed since the last load.
    ''' </summary>
    Private Sub GraficoScelta_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GraficoScelta.Paint


        If FRmInizio.FiltroTipoCinghia = "TRAP" Then
            CaricaPuntiClassiche()
        Else
            ' For narrow belts, the SP option on FRmInizio chooses between the SP and V tables.
            ' DisegnaDiagramma picks the drawing routine from FiltroTipoCinghiaStretta instead, so
            ' the two settings have to agree.
            If FRmInizio.OpzTipoStretteSP.Checked = True Then
                CaricaPuntiStrette()
            Else
                CaricaPuntiStretteV()
            End If
        End If
        ' The loader above must run first, because the drawing reads the arrays and regions it
        ' fills.
        DisegnaDiagramma(sender, e)
    End Sub
#End Region

#Region "-->Carica PUNTI"

    ''' <summary>
    ''' Both boxes must be filled before repainting. Text that is present but not numeric still
    ''' reaches Paint, where the failed parse leaves power and speed at 0 and no zone is
    ''' highlighted.
    ''' </summary>
    Private Sub CdmCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CdmCalcola.Click
        If TxtPotenza.Text = "" Or TxtNumeroGiri.Text = "" Then Return
        GraficoScelta.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the classic-belt chart: the axis tables, five boundary polylines Pt1–Pt5, the segment
    ''' Pt0 and six regions Z–E. Each boundary starts at the bottom or left edge, rises to a knee
    ''' point, then runs horizontally to the right edge at the knee's rpm.
    ''' </summary>
    Private Sub CaricaPuntiClassiche()
        Dim AltezzaD As Integer = GraficoScelta.Height
        Dim LarghezzaD As Integer = GraficoScelta.Width
        ' The plot size is the control size less the margins; it becomes XGMax/YGMax below.
        Dim AltezzaRD As Integer = AltezzaD - DeltaY
        Dim LarghezzaRD As Integer = LarghezzaD - DeltaX
        Dim Penna As Pen
        'carica vett
        PuntiAsseX = New Single() {0.1, _
                                   0.2, _
                                   0.3, _
                                   0.4, _
                                   0.5, _
                                   0.6, _
                                   0.7, _
                                   0.8, _
                                   0.9, _
                                   1, _
                                   2, _
                                   3, _
                                   4, _
                                   5, _
                                   6, _
                                   7, _
                                   8, _
                                   9, _
                                   10, _
                                   20, _
                                   30, _
                                   40, _
                                   50, _
                                   60, _
                                   70, _
                                   80, _
                                   90, _
                                   100, _
                                   200, _
                                   300, _
                                   400, _
                                   500, _
                                   600, _
                                   700, _
                                   800, _
                                   900, _
                                   1000}
        ' The power grid runs from 0.1 to 1000 kW (four decades) and the speed grid from 100 to
        ' 10000 rpm (two decades). On an 800 × 400 px plot, one decade therefore takes 200 px on
        ' both axes.
        PuntiAsseY = New Single() {100, _
                                   200, _
                                    300, _
                                    400, _
                                    500, _
                                    1000, _
                                    2000, _
                                    3000, _
                                    4000, _
                                    5000, _
                                    10000}
        ' Six names for the six regions built below, in the order RegZ…RegE.
        NomiCinghie = New String() {"Z", "A", "B", "C", "D", "E"} 'Nomi delle cinghie
        ' Xmax supplies the right edge of each boundary's horizontal run.
        Dim Xmin As Single = PuntiAsseX.Min
        Dim Xmax As Single = PuntiAsseX.Max
        Dim Ymin As Single = PuntiAsseY.Min
        Dim Ymax As Single = PuntiAsseY.Max
        ' These must be set before the first Xcor/Ycor call below, since both scale by XGMax −
        ' XGMin and YGMax − YGMin. Computing the points first would use the previous paint's size.
        XGMin = 0
        XGMax = LarghezzaRD
        YGMin = 0
        YGMax = AltezzaRD
        'Caricamento punti-------------------------------

        'ZONA Z
        Dim X1 As Single
        Dim Y1 As Single
        Dim X2 As Single
        Dim Y2 As Single
        Dim XR As Single
        ' Zone Z boundary: YIcalc extends a 47° log-log line from the knee (3.8 kW, 5500 rpm) back
        ' to 0.1 kW. That gives 5500 / (3.8/0.1)^tan47° ≈ 5500 / 49.4 ≈ 111 rpm, so the line
        ' starts on the left edge at about 111 rpm.
        X1 = Xcor(0.1) 'x1
        Y2 = Ycor(YIcalc(3.8, 5500)) 'y2
        X2 = Xcor(3.8) 'x2
        Y1 = Ycor(5500) 'y1
        ' The right-edge pixel x is the same for every zone. The knee's y is reused for the third
        ' point, so the boundary turns horizontal at the knee's rpm.
        XR = Xcor(Xmax) 'xr
        ' Point order is start, knee, right end; the region polygons below rely on these indices.
        Pt1 = New Point() {New Point(X1, Y2), New Point(X2, Y1), New Point(XR, Y1)}
        'ZONA A
        X1 = Xcor(0.85) 'x1
        ' Zone A boundary starts on the bottom edge (100 rpm, the axis minimum) at 0.85 kW, climbs
        ' to the knee at 30 kW / 3800 rpm, then runs flat.
        Y2 = Ycor(100) 'y2
        X2 = Xcor(30) 'x2
        Y1 = Ycor(3800) 'y1
        XR = Xcor(Xmax) 'xr
        Pt2 = New Point() {New Point(X1, Y2), New Point(X2, Y1), New Point(XR, Y1)}
        'ZONA B
        X1 = Xcor(3.7) 'x1
        Y2 = Ycor(100) 'y2
        X2 = Xcor(83) 'x2
        Y1 = Ycor(2700) 'y1
        XR = Xcor(Xmax) 'xr
        Pt3 = New Point() {New Point(X1, Y2), New Point(X2, Y1), New Point(XR, Y1)}
        'ZONA C
        X1 = Xcor(14) 'x1
        Y2 = Ycor(100) 'y2
        X2 = Xcor(205) 'x2
        Y1 = Ycor(1800) 'y1
        XR = Xcor(Xmax) 'xr
        Pt4 = New Point() {New Point(X1, Y2), New Point(X2, Y1), New Point(XR, Y1)}
        'ZONA D
        X1 = Xcor(27) 'x1
        Y2 = Ycor(100) 'y2
        X2 = Xcor(220) 'x2
        Y1 = Ycor(950) 'y1
        XR = Xcor(Xmax) 'xr
        Pt5 = New Point() {New Point(X1, Y2), New Point(X2, Y1), New Point(XR, Y1)}
        'ZONA E
        X1 = Xcor(0) 'x1
        ' Pt0 is a horizontal segment at 5500 rpm from the left edge to 3.8 kW. Xcor(0) is clamped
        ' to the axis minimum 0.1, so its pixel x is 0.
        Y2 = Ycor(5500) 'y2
        X2 = Xcor(3.8) 'x2
        Y1 = Ycor(5500) 'y1
        Pt0 = New Point() {New Point(X1, Y2), New Point(X2, Y1)}
        'Penna per adisegnare il grafico
        Penna = New Pen(Color.Blue, 3)


        'ricava le aree--------------------------------------
        'area di Z
        Try
            ' Zone Z is the triangle left of the Z line and below 5500 rpm, with corners at the
            ' line start, the knee and Pt0's left end. No classic region reaches above 5500 rpm,
            ' so points up there yield an empty belt name.
            PoligZ = New GraphicsPath
            PoligZ.AddPolygon(New Point() {New Point(Pt1(0)), _
                                           New Point(Pt1(1)), _
                                           New Point(Pt0(0))})
            RegZ = New Region(PoligZ)

        Catch ex As Exception
            ' If building the path or region throws, the exception goes to MostraErrore and RegZ
            ' keeps whatever it held before this call.
            MostraErrore(ex, "")
        End Try
        'area di A
        Try
            ' Zone A lies between the Z and A boundaries. The polygon follows Z's polyline to the
            ' right edge and A's polyline back to the bottom, then closes through the plot's
            ' bottom-left corner (0,0), so the area under the Z line's start is included.
            PoligA = New GraphicsPath
            PoligA.AddPolygon(New Point() {New Point(Pt1(0)), _
                                           New Point(Pt1(1)), _
                                           New Point(Pt1(2)), _
                                           New Point(Pt2(2)), _
                                           New Point(Pt2(1)), _
                                           New Point(Pt2(0)), _
                                           New Point(0, 0)})
            RegA = New Region(PoligA)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        'area di B
        Try
            ' Each middle zone is the band between two consecutive boundaries: one polyline
            ' forward, then the next one reversed, closing the polygon.
            PoligB = New GraphicsPath
            PoligB.AddPolygon(New Point() {New Point(Pt2(0)), _
                                           New Point(Pt2(1)), _
                                           New Point(Pt2(2)), _
                                           New Point(Pt3(2)), _
                                           New Point(Pt3(1)), _
                                           New Point(Pt3(0))})
            RegB = New Region(PoligB)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        'area di C
        Try
            PoligC = New GraphicsPath
            PoligC.AddPolygon(New Point() {New Point(Pt3(0)), _
                                           New Point(Pt3(1)), _
                                           New Point(Pt3(2)), _
                                           New Point(Pt4(2)), _
                                           New Point(Pt4(1)), _
                                           New Point(Pt4(0))})
            RegC = New Region(PoligC)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        'area di D
        Try
            PoligD = New GraphicsPath
            PoligD.AddPolygon(New Point() {New Point(Pt4(0)), _
                                           New Point(Pt4(1)), _
                                           New Point(Pt4(2)), _
                                           New Point(Pt5(2)), _
                                           New Point(Pt5(1)), _
                                           New Point(Pt5(0))})
            RegD = New Region(PoligD)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        'area di E
        Try
            ' Zone E is everything below the D boundary: along D's polyline to the right edge,
            ' then down to the bottom-right corner (XGMax, 0).
            PoligE = New GraphicsPath
            PoligE.AddPolygon(New Point() {New Point(Pt5(0)), _
                                           New Point(Pt5(1)), _
                                           New Point(Pt5(2)), _
                                           New Point(XGMax, 0)})
            RegE = New Region(PoligE)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        Penna.Dispose()
    End Sub
    ''' <summary>
    ''' Builds the SP narrow-belt chart. Boundaries are log-log lines through fixed start points,
    ''' with knees found by XFcalc/YFcalc from slope angles. Four regions SPZ–SPC are built from
    ''' Pt1, Pt2, Pt3 and the corners in Pt0, while Pt4–Pt6 are extra lines that are only drawn.
    ''' </summary>
    Private Sub CaricaPuntiStrette()
        Dim AltezzaD As Integer = GraficoScelta.Height
        Dim LarghezzaD As Integer = GraficoScelta.Width
        Dim AltezzaRD As Integer = AltezzaD - DeltaY
        Dim LarghezzaRD As Integer = LarghezzaD - DeltaX
        Dim Penna As Pen
        Dim XMin As Single
        Dim XMax As Single
        Dim YMin As Single
        Dim YMax As Single
        Dim X1 As Single
        Dim Y1 As Single
        Dim X2 As Single
        Dim Y2 As Single
        Dim PuntoMin() As Point 'punto distante
        Dim PuntoMax() As Point 'punto più vicino
        Dim X As Single 'coordinata X del PUNTO
        Dim Y As Single 'coordinata Y del PUNTO
        


        ' The power grid spans 2 to 400 kW (about 2.3 decades) and the speed grid 200 to 5000 rpm
        ' (about 1.4 decades). Unlike the classic chart, the two axes get different pixels per
        ' decade.
        PuntiAsseX = New Single() {2, _
                                   2.5, _
                                   3.15, _
                                   4, _
                                   5, _
                                   6.3, _
                                   8, _
                                   10, _
                                   12.5, _
                                   16, _
                                   20, _
                                   25, _
                                   31.5, _
                                   40, _
                                   50, _
                                   63, _
                                   80, _
                                   100, _
                                   125, _
                                   160, _
                                   200, _
                                   250, _
                                   315, _
                                   400}
        PuntiAsseY = New Single() {200, _
                                   250, _
                                   315, _
                                   400, _
                                   500, _
                                   630, _
                                   800, _
                                   1000, _
                                   1250, _
                                   1600, _
                                   2000, _
                                   2500, _
                                   3150, _
                                   4000, _
                                   5000}
        ' Four names for RegZ, RegA, RegB and RegC; RegD and RegE are not rebuilt here.
        NomiCinghie = New String() {"SPZ", "SPA", "SPB", "SPC"} 'Nomi delle cinghie
        XMin = PuntiAsseX.Min
        XMax = PuntiAsseX.Max
        YMin = PuntiAsseY.Min
        YMax = PuntiAsseY.Max
        XGMin = 0
        XGMax = LarghezzaRD
        YGMin = 0
        YGMax = AltezzaRD

        'Caricamento punti delle cinghie Strette-------------------------------

        Penna = New Pen(Color.Blue, 3)
        ' Pt0 collects the four plot corners: (0) bottom-left, (1) top-left, (2) bottom-right and
        ' (3) top-right. They close the outer regions.
        X1 = XMin
        Y1 = YMin
        X2 = XMax
        Y2 = YMax

        'ZONA Z
        Pt0 = New Point() {New Point(Xcor(X1), Ycor(Y1)), _
                          New Point(Xcor(X1), Ycor(Y2)), _
                          New Point(Xcor(X2), Ycor(Y1)), _
                          New Point(Xcor(X2), Ycor(Y2))}

        ' Punti delle cinghie
        'Zona spa
        X = 4
        Y = YMin
        Dim CollanX As Single = 25.5
        ' SPA boundary: it starts at 4 kW on the bottom edge, and YFcalc follows a 51° line to
        ' 25.5 kW. The knee is at 200 · (25.5/4)^tan51° ≈ 200 · 9.85 ≈ 1970 rpm.
        Dim CollanY As Single = YFcalc(X, Y, CollanX, 51)
        Dim icaMaxY As Single = 4400
        ' Above the knee the line steepens to 69°. It is followed up to 4400 rpm for the drawn
        ' polyline, and up to 5000 rpm (the top edge) for PuntoMin, which closes the regions.
        Dim icaMaxX As Single = XFcalc(CollanX, CollanY, icaMaxY, 69)
        Dim icaMinY As Single = 5000
        Dim icaMinX As Single = XFcalc(CollanX, CollanY, icaMinY, 69)
        Pt1 = New Point() {New Point(Xcor(X), Ycor(Y)), _
                            New Point(Xcor(CollanX), Ycor(CollanY)), _
                            New Point(Xcor(icaMaxX), Ycor(icaMaxY))}
        ' Only the top-edge point is kept; it is the shared corner of the SPZ and SPA regions.
        PuntoMin = New Point() {New Point(Xcor(icaMinX), Ycor(icaMinY))}

        'Zona SpB
        X = 11.5
        Y = YMin
        CollanY = 2000
        ' SPB boundary: starting from 11.5 kW at 200 rpm, XFcalc solves the 51° line for 2000 rpm,
        ' giving 11.5 · 10^(1/tan51°) ≈ 11.5 · 6.45 ≈ 74 kW.
        CollanX = XFcalc(X, Y, CollanY, 51)
        icaMaxY = 2800
        icaMaxX = XFcalc(CollanX, CollanY, icaMaxY, 68)
        icaMinY = 5000
        ' The 69° extension to 5000 rpm lands near 74 · 2.5^(1/tan69°) ≈ 105 kW on the top edge,
        ' and that point becomes PuntoMax. The drawn polyline uses 68° up to 2800 rpm instead.
        icaMinX = XFcalc(CollanX, CollanY, icaMinY, 69)
        Pt2 = New Point() {New Point(Xcor(X), Ycor(Y)), _
                            New Point(Xcor(CollanX), Ycor(CollanY)), _
                            New Point(Xcor(icaMaxX), Ycor(icaMaxY))}
        PuntoMax = New Point() {New Point(Xcor(icaMinX), Ycor(icaMinY))}
        'zona SpC
        X = 60
        ' The SPC boundary is a straight two-point segment from 60 kW on the bottom edge to the
        ' right edge at 2100 rpm.
        Y = YMin
        icaMaxX = XMax
        icaMaxY = 2100
        Pt3 = New Point() {New Point(Xcor(X), Ycor(Y)), _
                          New Point(Xcor(icaMaxX), Ycor(icaMaxY))}
        'Zona SpZ
        X = XMin
        ' In this block CollanX carries a speed (400 rpm) and CollanY a power (10 kW). The line
        ' starts on the left edge at 400 rpm, YFcalc gives 400 · (10/2)^tan50° ≈ 2720 rpm at 10
        ' kW, and the 68° rise reaches the top edge near 12.8 kW.
        CollanX = 400
        CollanY = 10
        Y = YFcalc(X, CollanX, CollanY, 50)
        icaMaxY = YMax
        icaMaxX = XFcalc(CollanY, Y, icaMaxY, 68)
        Pt4 = New Point() {New Point(Xcor(X), Ycor(CollanX)), _
                           New Point(Xcor(CollanY), Ycor(Y)), _
                           New Point(Xcor(icaMaxX), Ycor(icaMaxY))}
        'Zona SpD
        X = 7
        ' Pt5 and Pt6 follow the same start, knee and rise pattern with 50° lower segments. They
        ' are drawn as dashed lines and take no part in any region.
        Y = YMin
        CollanY = 2000
        CollanX = XFcalc(X, Y, CollanY, 50)
        icaMaxY = 3200
        icaMaxX = XFcalc(CollanX, CollanY, icaMaxY, 68)
        Pt5 = New Point() {New Point(Xcor(X), Ycor(Y)), _
                           New Point(Xcor(CollanX), Ycor(CollanY)), _
                           New Point(Xcor(icaMaxX), Ycor(icaMaxY))}
        'Zona SpE
        X = 25
        Y = YMin
        CollanY = 2000
        CollanX = XFcalc(X, Y, CollanY, 50)
        icaMaxY = 2500
        icaMaxX = XFcalc(CollanX, CollanY, icaMaxY, 53)
        Pt6 = New Point() {New Point(Xcor(X), Ycor(Y)), _
                           New Point(Xcor(CollanX), Ycor(CollanY)), _
                           New Point(Xcor(icaMaxX), Ycor(icaMaxY))}

        'RICAVA LE AREE--------------------------------------------------------------

        'ZONA Z
        Try
            PoligZ = New GraphicsPath
            ' SPZ region: left of the SPA boundary, running from its start along the 51° and 69°
            ' parts to the top edge, then through the top-left and bottom-left corners.
            PoligZ.AddPolygon(New Point() {New Point(Pt1(0)), _
                                           New Point(Pt1(1)), _
                                           New Point(PuntoMin(0)), _
                                           New Point(Pt0(1)), _
                                           New Point(Pt0(0))})
            RegZ = New Region(PoligZ)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        'ZONA A
        Try
            PoligA = New GraphicsPath
            ' SPA region: between the SPA and SPB boundaries, closed along the top edge from
            ' PuntoMin to PuntoMax.
            PoligA.AddPolygon(New Point() {New Point(Pt1(0)), _
                                           New Point(Pt1(1)), _
                                           New Point(PuntoMin(0)), _
                                           New Point(PuntoMax(0)), _
                                           New Point(Pt2(1)), _
                                           New Point(Pt2(0))})
            RegA = New Region(PoligA)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        'ZONA B
        Try
            PoligB = New GraphicsPath
            ' SPB region: between the SPB boundary and the SPC segment, reaching up to the
            ' top-right corner Pt0(3).
            PoligB.AddPolygon(New Point() {New Point(Pt2(0)), _
                                           New Point(Pt2(1)), _
                                           New Point(PuntoMax(0)), _
                                           New Point(Pt0(3)), _
                                           New Point(Pt3(1)), _
                                           New Point(Pt3(0))})
            RegB = New Region(PoligB)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        'ZONA C
        Try
            PoligC = New GraphicsPath
            ' SPC region: the triangle under the SPC segment, down to the bottom-right corner.
            PoligC.AddPolygon(New Point() {New Point(Pt3(0)), _
                                           New Point(Pt3(1)), _
                                           New Point(Pt0(2))})
            RegC = New Region(PoligC)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try

        Penna.Dispose()
    End Sub
    ''' <summary>
    ''' Builds the V narrow-belt chart with three regions: 3V, 5V and 8V. Its region boundaries are
    ''' 46° log-log lines ending in a horizontal run to the right edge. Pt3 and Pt4 are only drawn
    ''' and take no part in the regions.
    ''' </summary>
    Private Sub CaricaPuntiStretteV()
        Dim AltezzaD As Integer = GraficoScelta.Height
        Dim LarghezzaD As Integer = GraficoScelta.Width
        Dim AltezzaRD As Integer = AltezzaD - DeltaY
        Dim LarghezzaRD As Integer = LarghezzaD - DeltaX
        Dim Penna As Pen
        Dim XMin As Single 'X minimo
        Dim YMin As Single 'Y minimo
        Dim YMax As Single 'X minimo
        Dim XMax As Single 'X max
        Dim X1 As Single 'contiene il valore della varibile principale1, di solito la X
        Dim X2 As Single 'contiene il valore della varibile principale2, di solito la X
        Dim Y1 As Single 'contiene il valore della varibile secondaria1, di solito la Y
        Dim Y2 As Single 'contiene il valore della varibile secondaria2, di solito la Y
        Dim XC As Single ' valore di X Collanare
        Dim YC As Single ' valore di Y Collanare

        

        ' The power grid runs from 1 to 1000 kW (three decades), with nine steps per decade;
        ' DisegnaIlGraficoV's label loop walks exactly this layout.
        PuntiAsseX = New Single() {1, _
                                   2, _
                                   3, _
                                   4, _
                                   5, _
                                   6, _
                                   7, _
                                   8, _
                                   9, _
                                   10, _
                                   20, _
                                   30, _
                                   40, _
                                   50, _
                                   60, _
                                   70, _
                                   80, _
                                   90, _
                                   100, _
                                   200, _
                                   300, _
                                   400, _
                                   500, _
                                   600, _
                                   700, _
                                   800, _
                                   900, _
                                   1000}

        ' The speed grid runs from 100 to 10000 rpm (two decades), with extra lines at 700 and
        ' 7000.
        PuntiAsseY = New Single() {100, _
                                   200, _
                                    300, _
                                    400, _
                                    500, _
                                    700, _
                                    1000, _
                                    2000, _
                                    3000, _
                                    4000, _
                                    5000, _
                                    7000, _
                                    10000}
        ' Three names only, matching RegZ, RegA and RegB. DisegnaIlGraficoV checks the length
        ' before testing RegC onward.
        NomiCinghie = New String() {"3V", "5V", "8V"} 'Nomi delle cinghie
        XMin = PuntiAsseX.Min
        XMax = PuntiAsseX.Max
        YMin = PuntiAsseY.Min
        YMax = PuntiAsseY.Max
        XGMin = 0
        XGMax = LarghezzaRD
        YGMin = 0
        YGMax = AltezzaRD
        'Caricamenti Punti Strette------------------------------------------
        Penna = New Pen(Color.Blue, 3)
        X1 = XMin
        Y1 = YMin
        X2 = XMax
        Y2 = YMax
        ' The same four plot corners as in the SP loader, in the same order.
        Pt0 = New Point() {New Point(Xcor(X1), Ycor(Y1)), _
                           New Point(Xcor(X1), Ycor(Y2)), _
                           New Point(Xcor(X2), Ycor(Y1)), _
                           New Point(Xcor(X2), Ycor(Y2))}


        ' Punti delle cinghie
        'Zona 3V
        Y1 = YMin
        ' 3V boundary: XIcalc runs the 46° line back from 40 kW / 3300 rpm down to 100 rpm, giving
        ' 40 / 33^(1/tan46°) ≈ 40 / 29.3 ≈ 1.37 kW. The line then turns flat at 3300 rpm out to
        ' the right edge.
        X2 = 40
        Y2 = 3300
        X1 = XIcalc(X2, Y2, Y1, 46)
        YC = Y2
        XC = XMax
        Pt1 = New Point() {New Point(Xcor(X1), Ycor(Y1)), _
                           New Point(Xcor(X2), Ycor(Y2)), _
                           New Point(Xcor(XC), Ycor(YC))}

        'Zona 5V
        X1 = 18 'x1
        Y1 = YMin 'y1
        ' 5V boundary: starting from 18 kW at 100 rpm, YFcalc gives 100 · (230/18)^tan46° ≈ 1400
        ' rpm at 230 kW, followed by a flat run.
        X2 = 230 'x2
        Y2 = YFcalc(X1, Y1, X2, 46) 'y2
        YC = Y2
        XC = XMax
        Pt2 = New Point() {New Point(Xcor(X1), Ycor(Y1)), _
                           New Point(Xcor(X2), Ycor(Y2)), _
                           New Point(Xcor(XC), Ycor(YC))}


        'Zona 8V
        X1 = XMin
        ' The 8V line rises at 46° from the left edge at 600 rpm to the top edge; it is only
        ' drawn.
        Y1 = 600
        Y2 = YMax
        X2 = XFcalc(X1, Y1, Y2, 46)
        Pt3 = New Point() {New Point(Xcor(X1), Ycor(Y1)), _
                           New Point(Xcor(X2), Ycor(Y2))}
        'zona SpZ
        X1 = 6
        ' Dashed SpZ line from 6 kW on the bottom edge to 90 kW at the 46° slope, then flat; it is
        ' not part of any region here.
        Y1 = YMin
        X2 = 90
        Y2 = YFcalc(X1, Y1, X2, 46)
        YC = Y2
        XC = XMax
        Pt4 = New Point() {New Point(Xcor(X1), Ycor(Y1)), _
                           New Point(Xcor(X2), Ycor(Y2)), _
                           New Point(Xcor(XC), Ycor(YC))}

        'Ricava le Aree----------------------------------------------------------

        'ZONA 3V
        Try
            ' 3V region: above the 3V boundary, closed through the top-right, top-left and
            ' bottom-left corners.
            PoligZ = New GraphicsPath
            PoligZ.AddPolygon(New Point() {New Point(Pt1(0)), _
                                           New Point(Pt1(1)), _
                                           New Point(Pt1(2)), _
                                           New Point(Pt0(3)), _
                                           New Point(Pt0(1)), _
                                           New Point(Pt0(0))})

            RegZ = New Region(PoligZ)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try
        'ZONA 5V
        Try
            ' 5V region: the band between the 3V and 5V boundaries.
            PoligA = New GraphicsPath
            PoligA.AddPolygon(New Point() {New Point(Pt1(0)), _
                                           New Point(Pt1(1)), _
                                           New Point(Pt1(2)), _
                                           New Point(Pt2(2)), _
                                           New Point(Pt2(1)), _
                                           New Point(Pt2(0))})

            RegA = New Region(PoligA)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try


        'ZONA 8V
        Try
            ' 8V region: below the 5V boundary, closed at the bottom-right corner.
            PoligB = New GraphicsPath
            PoligB.AddPolygon(New Point() {New Point(Pt2(0)), _
                                           New Point(Pt2(1)), _
                                           New Point(Pt2(2)), _
                                           New Point(Pt0(2))})


            RegB = New Region(PoligB)
        Catch ex As Exception
            MostraErrore(ex, "")
        End Try


        Penna.Dispose()
    End Sub
#End Region

#Region "------->Disegna Diagramma"
    ''' <summary>
    ''' Picks the drawing routine from FRmInizio's filters. The V chart is used only for narrow
    ''' belts of kind V; otherwise the routine that handles both the classic and SP charts is used.
    ''' </summary>
    Private Sub DisegnaDiagramma(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim G1 As Graphics
        G1 = e.Graphics
        If FRmInizio.FiltroTipoCinghia = "TRAS" And FRmInizio.FiltroTipoCinghiaStretta = "V" Then
            DisegnaIlGraficoV(G1)
        Else
            DisegnaIlGrafico(G1)
        End If
    End Sub
    ''' <summary>
    ''' Paints the classic or SP chart onto the given Graphics, which is the screen or the printer
    ''' page. It draws the hit zone and crosshair, the grid and the boundary lines, then the labels
    ''' in an unflipped transform. Finally it writes the result and the sizes into the form's
    ''' labels.
    ''' </summary>
    Private Sub DisegnaIlGrafico(ByRef e As Graphics)
        'estrae la variabile dal controllo PictureBox
        Dim FiltroCinghia As String = FRmInizio.FiltroTipoCinghia
        Dim AltezzaD As Integer 'Altezza immagine
        Dim G1 As Graphics = e
        Dim LarghezzaD As Integer 'Larghezza immagine
        Dim LarghezzaRD As Integer
        Dim AltezzaRD As Integer 'larghezza ridotta
        Dim FontN As Font
        Dim FontT As Font
        Dim TextR As StringFormat
        Dim G, H As Integer
        Dim Ind As Single
        Dim NumeroPuntiY As Integer 'numero Y per le linee orizzontali
        Dim NumeroPuntiX As Integer 'numero X per le linee verticali
        Dim PenW As System.Drawing.Pen
        Dim PenH As System.Drawing.Pen
        Dim PenP As System.Drawing.Pen
        Dim XI1 As Single 'punti in pixel
        Dim YI1 As Single 'punti in pixel
        Dim XI2 As Single 'punti in pixel
        Dim YI2 As Single
        ' Sizes come from GraficoScelta even when printing, so the printout has the on-screen
        ' layout.
        AltezzaD = GraficoScelta.Height
        LarghezzaD = GraficoScelta.Width
        'Rtangolo interno
        PenW = New Pen(Color.Black, 2)
        PenH = New Pen(Color.Red, 1)
        PenP = New Pen(Color.Blue)
        PenP.Color = Color.Blue
        PenP.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        PenP.Width = 2
        PenH.Width = 0.2 'spessore delle linee punteggiate
        FontN = New Font("Arial", 9)
        FontT = New Font("Arial", 12, FontStyle.Bold)
        Dim Potenza As Single = 0
        Dim GiriMinuto As Single = 0
        ' Reset so that a point outside every zone, or invalid input, leaves the belt name empty.
        TipoCinghia = "" 'inizializza la Variabile
        'posizione origine degli assi

        'disegno le zone rosse-------------------------------
        e.TranslateTransform(DeltaXI, AltezzaD - DeltaYI)
        ' Moves the origin to 60 px from the left and 60 px above the bottom, then flips y upward
        ' so Xcor/Ycor results can be used directly. For example, with a 480 px high control, Ycor
        ' = 400 lands at device y = 420 − 400 = 20.
        e.ScaleTransform(1, -1)

        ' Convert.ToSingle uses the current culture's number format. On failure the remaining
        ' values stay 0, and the check below then skips the highlight.
        Try
            Potenza = Convert.ToSingle(TxtPotenza.Text)
            GiriMinuto = Convert.ToSingle(TxtNumeroGiri.Text)
        Catch ex As Exception

        End Try
        ' Speed must be strictly above 100 rpm and power must be positive; anything else draws the
        ' bare chart.
        If Potenza > 0 And GiriMinuto > 100 Then
            ' Regions are tested in order and the first hit wins. The index into NomiCinghie
            ' follows that order (RegZ → 0, RegA → 1, …), so the names array and the region set
            ' must stay aligned; a region past the loader's names is left from another chart or
            ' never built, and is skipped. PuntoP is in the same flipped plot pixels the regions
            ' were built in, not in device pixels.
            Dim PuntoP As New Point(Xcor(Potenza), Ycor(GiriMinuto))
            ' Pen for the crosshair, drawn from the axes to the point once a zone has been found.
            Dim Penna As New Pen(Color.Blue, 2)

            'cerca la region da riempire-----------------------
            If RegZ.IsVisible(PuntoP) Then
                G1.FillRegion(Brushes.Bisque, RegZ)
                TipoCinghia = NomiCinghie(0).ToString
            ElseIf RegA.IsVisible(PuntoP) Then
                G1.FillRegion(Brushes.Bisque, RegA)
                TipoCinghia = NomiCinghie(1).ToString
            ElseIf RegB.IsVisible(PuntoP) Then
                G1.FillRegion(Brushes.Bisque, RegB)
                TipoCinghia = NomiCinghie(2).ToString
            ElseIf RegC.IsVisible(PuntoP) Then
                G1.FillRegion(Brushes.Bisque, RegC)
                TipoCinghia = NomiCinghie(3).ToString
            ElseIf NomiCinghie.Length > 4 AndAlso RegD.IsVisible(PuntoP) Then
                G1.FillRegion(Brushes.Bisque, RegD)
                TipoCinghia = NomiCinghie(4).ToString
            ElseIf NomiCinghie.Length > 5 AndAlso RegE.IsVisible(PuntoP) Then
                G1.FillRegion(Brushes.Bisque, RegE)
                TipoCinghia = NomiCinghie(5).ToString
            Else
                TipoCinghia = ""
            End If
            ' Non-empty check: the crosshair is drawn only when the point lies in a zone.
            If (TipoCinghia > "") Then
                ' Xcor(0) and Ycor(0) are clamped to the axis minima, so they map to pixel 0. The
                ' crosshair therefore runs up from the bottom edge and across from the left edge.
                Dim puntoP0 As New Point(Xcor(Potenza), Ycor(0))
                Dim puntoP1 As New Point(Xcor(Potenza), Ycor(GiriMinuto))
                Dim puntoP2 As New Point(Xcor(0), Ycor(GiriMinuto))
                G1.DrawLine(Penna, puntoP0, puntoP1)
                G1.DrawLine(Penna, puntoP1, puntoP2)
            End If
            Penna.Dispose()

        End If
        'ridefinisce l'area effettiva graficata
        LarghezzaRD = LarghezzaD - DeltaX
        ' Recomputed from the same sizes and margins the loader used for XGMax/YGMax.
        AltezzaRD = AltezzaD - DeltaY
        Dim p0 As New Point(0, 0)
        Dim p1 As New Point(LarghezzaRD, AltezzaRD)
        ' Rectangle anchored at the origin, with its size taken from p1, the plot area. Drawn in
        ' the flipped space, its top edge is the top of the plot.
        Dim pR1 As New Rectangle(p0, p1)

        'DISEGNO RETTANGOLO E LINEE PUNTEGGIATE---------------------
        G1.DrawRectangle(Pens.Green, pR1)

        ' One red horizontal line per speed grid value, spanning the full plot width.
        NumeroPuntiY = PuntiAsseY.Count - 1
        For G = 0 To NumeroPuntiY
            Ind = PuntiAsseY(G)
            Dim X1P As Single = Xcor(PuntiAsseX.Min) 'punto in pixel
            Dim YP As Single = Ycor(Ind)
            Dim X2P As Single = Xcor(PuntiAsseX.Max)
            Dim Y2P As Single = YP
            Dim PuntoP1 As New Point(X1P, YP)
            Dim PuntoP2 As New Point(X2P, Y2P)
            Dim PPP(1) As Point
            PPP(0) = PuntoP1
            PPP(1) = PuntoP2
            G1.DrawLine(PenH, PPP(0), PPP(1))
        Next
        'linee verticali
        NumeroPuntiX = PuntiAsseX.Count - 1
        ' One red vertical line per power grid value, spanning the full plot height.
        For H = 0 To NumeroPuntiX
            Ind = PuntiAsseX(H)
            XI1 = Xcor(Ind)
            YI1 = Ycor(PuntiAsseY.Min)
            XI2 = XI1
            YI2 = Ycor(PuntiAsseY.Max)
            Dim PuntoP1 As New Point(XI1, YI1)
            Dim PuntoP2 As New Point(XI2, YI2)
            Dim PPP(1) As Point
            PPP(0) = PuntoP1
            PPP(1) = PuntoP2
            G1.DrawLine(PenH, PPP(0), PPP(1))
        Next

        ' DISEGNO LE LINEE DELLE DIVERSE CINGHIE

        If FiltroCinghia = "TRAS" Then
            ' SP chart: the three region boundaries are drawn solid and the three extra lines
            ' Pt4–Pt6 dashed.
            G1.DrawLines(PenW, Pt1) 'Zona Z
            G1.DrawLines(PenW, Pt2) 'Zona A
            G1.DrawLines(PenW, Pt3) 'Zona B
            G1.DrawLines(PenP, Pt4) 'Zona C
            G1.DrawLines(PenP, Pt5) 'Zona D
            G1.DrawLines(PenP, Pt6) 'Zona E
          
        ElseIf (FiltroCinghia = "TRAP") Then
            ' Classic chart: all five boundaries solid, plus the Pt0 segment at 5500 rpm that
            ' closes zone Z at the top.
            G1.DrawLines(PenW, Pt1) 'zona A
            G1.DrawLines(PenW, Pt2) 'zona B
            G1.DrawLines(PenW, Pt3) 'zona C
            G1.DrawLines(PenW, Pt4) 'zona D
            G1.DrawLines(PenW, Pt5) 'zona E
            G1.DrawLine(PenW, Pt0(0), Pt0(1))
        End If
        ' Text drawn with y flipped would appear upside down, so the transform is rebuilt with the
        ' same origin but y pointing down. Labels therefore use negative Ycor values to move
        ' upward.
        G1.ResetTransform()
        G1.TranslateTransform(DeltaXI, AltezzaD - DeltaYI)
        'INTESTAZIONE DEGLI ASSI                   '----------------------------------------------------------
        TextR = New StringFormat

        ' Speed labels are right-aligned in a 43 px box whose left edge is about 46 px left of the
        ' axis, so they end about 3 px left of the plot.
        TextR.Alignment = StringAlignment.Far
        For G = 0 To NumeroPuntiY
            Ind = PuntiAsseY(G) 'Vedi Ind Labels.Tag.ToString
            ' Adding 6 raises the box so the label text sits roughly centred on its grid line
            ' instead of hanging below it.
            Dim PosAltezza As Single = Ycor(Ind) + 6
            Dim PuntoN As New RectangleF(-DeltaXI / 1.3, -PosAltezza, 43, FontN.Height)
            G1.DrawString(Ind.ToString, FontN, Brushes.Black, PuntoN, TextR)

        Next
        TextR.Alignment = StringAlignment.Center
        Dim I As Integer
        ' The classic chart labels every ninth power value. With its 37-entry table, that is
        ' indices 0, 9, 18, 27 and 36, i.e. 0.1, 1, 10, 100 and 1000 kW. The SP chart labels every
        ' value.
        Dim Inc As Integer = 9
        If FiltroCinghia = "TRAS" Then Inc = 1
        For I = 0 To NumeroPuntiX Step Inc
            Ind = PuntiAsseX(I)
            ' The box is 35 px wide, starts 20 px left of the grid line and sits 12 px below the
            ' axis (DeltaYI / 5), so a centred label lies under its line.
            Dim PuntoN As New RectangleF(Xcor(Ind) - DeltaXI / 3, DeltaYI / 5, 35, FontN.Height)

            If I = 3 And Not FiltroCinghia = "TRAS" Then TextR.Alignment = StringAlignment.Near
            G1.DrawString(Ind.ToString, FontN, Brushes.Black, PuntoN, TextR)
        Next
        ' Heights for the classic zone letters: most at 1500 rpm, E lower at 370 rpm.
        Dim PosYA As Single = Ycor(1500)
        Dim PosYE As Single = Ycor(370)
        If FiltroCinghia = "TRAS" Then
            ' SP zone names and the D= range notes are placed at fixed kW/rpm positions, converted
            ' with Xcor and a negated Ycor to suit the unflipped transform.
            G1.DrawString("SPZ", FontT, Brushes.Red, Xcor(5), -Ycor(3000))
            G1.DrawString("SPA", FontT, Brushes.Red, Xcor(30), -Ycor(1900))
            G1.DrawString("SPB", FontT, Brushes.Red, Xcor(90), -Ycor(1500))
            G1.DrawString("SPC", FontT, Brushes.Red, Xcor(250), -Ycor(600))
            G1.DrawString("D=63÷100", FontN, Brushes.Navy, Xcor(3), -Ycor(2300))
            G1.DrawString("D=100÷180", FontN, Brushes.Navy, Xcor(9), -Ycor(1700))
            G1.DrawString("D=90÷180", FontN, Brushes.Navy, Xcor(8.5), -Ycor(500))
            G1.DrawString("D=180÷250", FontN, Brushes.Navy, Xcor(25), -Ycor(1100))
            G1.DrawString("D=140÷250", FontN, Brushes.Navy, Xcor(30), -Ycor(600))
            G1.DrawString("D=250÷450", FontN, Brushes.Navy, Xcor(75), -Ycor(650))
            G1.DrawString("D=224÷630", FontN, Brushes.Navy, Xcor(150), -Ycor(300))

        ElseIf FiltroCinghia = "TRAP" Then
            'STAMPA DEL NOME DELLA CINGHIA
            G1.DrawString("Z", FontT, Brushes.Red, Xcor(0.3), -PosYA)
            G1.DrawString("A", FontT, Brushes.Red, Xcor(2.4), -PosYA)
            G1.DrawString("B", FontT, Brushes.Red, Xcor(23), -PosYA)
            G1.DrawString("C", FontT, Brushes.Red, Xcor(70), -PosYA)
            G1.DrawString("D", FontT, Brushes.Red, Xcor(300), -PosYA)
            G1.DrawString("E", FontT, Brushes.Red, Xcor(400), -PosYE)
        End If

        ' Axis titles: kW below the power axis, and rpm left of the plot at the 1500 rpm height.
        G1.DrawString("kW", FontT, Brushes.Black, Xcor(50), DeltaYI / 2)
        G1.DrawString("rpm", FontT, Brushes.Black, -DeltaXI, -Ycor(1500))
        PenW.Dispose()
        PenH.Dispose()
        PenP.Dispose()
        FontN.Dispose()
        FontT.Dispose()
        TextR.Dispose()
        ' Publishes the result and the sizes used. These labels are updated on every paint,
        ' including the printed one.
        TxtTipoCinghia.Text = TipoCinghia
        EtiTipoCinghia.Text = TipoCinghia
        EtiAltezza.Text = AltezzaD.ToString
        EtiLarghezza.Text = LarghezzaD.ToString
        EtiXmax.Text = LarghezzaRD.ToString
        EtiYmax.Text = AltezzaRD.ToString

    End Sub
#Region "Disegna il grafico delle cinghie Trapezoidali"
    ''' <summary>
    ''' V-chart counterpart of DisegnaIlGrafico, with its own origin constants and a guarded region
    ''' lookup. Its power-axis labelling writes only the first value of each decade in full. It
    ''' returns without drawing unless the narrow-belt filter is active.
    ''' </summary>
    Private Sub DisegnaIlGraficoV(ByRef e As Graphics)
        'estrae la variabile dal controllo PictureBox
        Dim FiltroCinghia As String = FRmInizio.FiltroTipoCinghia
        If FiltroCinghia <> "TRAS" Then Exit Sub
        Dim TipoCinghiaS As String = FRmInizio.FiltroTipoCinghiaStretta
        Dim AltezzaD As Integer 'Altezza immagine
        Dim G1 As Graphics = e
        Dim LarghezzaD As Integer 'Larghezza immagine
        Dim LarghezzaRD As Integer
        Dim AltezzaRD As Integer 'larghezza ridotta
        Dim FontN As Font
        Dim FontT As Font
        Dim TextR As StringFormat
        Dim G, H, I As Integer
        Dim Ind As Single
        Dim NumeroPuntiY As Integer 'numero Y per le linee orizzontali
        Dim NumeroPuntiX As Integer 'numero X per le linee verticali
        Dim PenW As System.Drawing.Pen
        Dim PenH As System.Drawing.Pen
        Dim PenP As System.Drawing.Pen
        Dim XI1 As Single 'punti in pixel
        Dim YI1 As Single 'punti in pixel
        Dim XI2 As Single 'punti in pixel
        Dim YI2 As Single
        AltezzaD = GraficoScelta.Height
        LarghezzaD = GraficoScelta.Width
        'Rtangolo interno
        PenW = New Pen(Color.Black, 2)
        PenH = New Pen(Color.Red, 1)
        PenP = New Pen(Color.Blue)
        PenP.Color = Color.Blue
        PenP.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        PenP.Width = 2
        PenH.Width = 0.2 'spessore delle linee punteggiate
        FontN = New Font("Arial", 9)
        FontT = New Font("Arial", 12, FontStyle.Bold)
        Dim Potenza As Single = 0
        Dim GiriMinuto As Single = 0
        TipoCinghia = "" 'inizializza la Variabile
        'posizione origine degli assi
        Dim DX As Integer = 60
        Dim Dy As Integer = 60
        ' Same origin and y flip as DisegnaIlGrafico, using local 60 px offsets equal to
        ' DeltaXI/DeltaYI.
        e.TranslateTransform(DX, AltezzaD - Dy)
        e.ScaleTransform(1, -1)

        'disegno le zone Rosse-------------------------------

        Try
            Potenza = Convert.ToSingle(TxtPotenza.Text)
            GiriMinuto = Convert.ToSingle(TxtNumeroGiri.Text)
        Catch ex As Exception

        End Try
        ' Unlike DisegnaIlGrafico, errors during the region test are caught here and reported
        ' through VBInizio.MsgBar, and the grid and labels are still drawn.
        Try
            If Potenza > 0 And GiriMinuto > 100 Then
                Dim PuntoP As New Point(Xcor(Potenza), Ycor(GiriMinuto))
                Dim Penna As New Pen(Color.Blue, 2)

                'cerca la region da riempire-----------------------
                If RegZ.IsVisible(PuntoP) Then
                    G1.FillRegion(Brushes.Bisque, RegZ)
                    TipoCinghia = NomiCinghie(0).ToString
                ElseIf RegA.IsVisible(PuntoP) Then
                    G1.FillRegion(Brushes.Bisque, RegA)
                    TipoCinghia = NomiCinghie(1).ToString
                ElseIf RegB.IsVisible(PuntoP) Then
                    G1.FillRegion(Brushes.Bisque, RegB)
                    ' When the V loader has supplied only three names, the length checks in the
                    ' next branches stop the search after RegB.
                    TipoCinghia = NomiCinghie(2).ToString
                ElseIf NomiCinghie.Length > 3 AndAlso RegC.IsVisible(PuntoP) Then
                    G1.FillRegion(Brushes.Bisque, RegC)
                    TipoCinghia = NomiCinghie(3).ToString
                ElseIf NomiCinghie.Length > 4 AndAlso RegD.IsVisible(PuntoP) Then
                    G1.FillRegion(Brushes.Bisque, RegD)
                    TipoCinghia = NomiCinghie(4).ToString
                ElseIf NomiCinghie.Length > 5 AndAlso RegE.IsVisible(PuntoP) Then
                    G1.FillRegion(Brushes.Bisque, RegE)
                    TipoCinghia = NomiCinghie(5).ToString
                Else
                    TipoCinghia = ""
                End If
                ' As in DisegnaIlGrafico, the crosshair is drawn only for a point found inside a
                ' zone.
                If (TipoCinghia > "") Then
                    Dim puntoP0 As New Point(Xcor(Potenza), Ycor(0))
                    Dim puntoP1 As New Point(Xcor(Potenza), Ycor(GiriMinuto))
                    Dim puntoP2 As New Point(Xcor(0), Ycor(GiriMinuto))
                    G1.DrawLine(Penna, puntoP0, puntoP1)
                    G1.DrawLine(Penna, puntoP1, puntoP2)

                End If
                Penna.Dispose()

            End If
        Catch ex As Exception
            VBInizio.MsgBar("Errore ney dati", 0)
        End Try
        'ridefinisce l'area effettiva graficata
        LarghezzaRD = LarghezzaD - DeltaX
        AltezzaRD = AltezzaD - DeltaY
        Dim p0 As New Point(0, 0)
        Dim p1 As New Point(LarghezzaRD, AltezzaRD)
        Dim pR1 As New Rectangle(p0, p1)

        'DISEGNO RETTANGOLO E LINEE PUNTEGGIATE---------------------
        G1.DrawRectangle(Pens.Green, pR1)

        NumeroPuntiY = PuntiAsseY.Count - 1
        For G = 0 To NumeroPuntiY
            Ind = PuntiAsseY(G)
            Dim X1P As Single = Xcor(PuntiAsseX.Min) 'punto in pixel
            Dim YP As Single = Ycor(Ind)
            Dim X2P As Single = Xcor(PuntiAsseX.Max)
            Dim Y2P As Single = YP
            Dim PuntoP1 As New Point(X1P, YP)
            Dim PuntoP2 As New Point(X2P, Y2P)
            Dim PPP(1) As Point
            PPP(0) = PuntoP1
            PPP(1) = PuntoP2
            G1.DrawLine(PenH, PPP(0), PPP(1))
        Next
        'linee verticali
        NumeroPuntiX = PuntiAsseX.Count - 1
        For H = 0 To NumeroPuntiX
            Ind = PuntiAsseX(H)
            XI1 = Xcor(Ind)
            YI1 = Ycor(PuntiAsseY.Min)
            XI2 = XI1
            YI2 = Ycor(PuntiAsseY.Max)
            Dim PuntoP1 As New Point(XI1, YI1)
            Dim PuntoP2 As New Point(XI2, YI2)
            Dim PPP(1) As Point
            PPP(0) = PuntoP1
            PPP(1) = PuntoP2
            G1.DrawLine(PenH, PPP(0), PPP(1))
        Next

        ' DISEGNO LE LINEE DELLE DIVERSE CINGHIE

        If TipoCinghiaS = "S" Then
            G1.DrawLines(PenW, Pt1) 'Zona 3V
            G1.DrawLines(PenW, Pt2) 'Zona 5V
            G1.DrawLines(PenW, Pt3) 'Zona 8V
            G1.DrawLines(PenP, Pt4) 'Zona SpZ
            G1.DrawLines(PenP, Pt5) 'Zona SpA
            G1.DrawLines(PenP, Pt6) 'Zona SpB
        Else
            ' V chart: the 3V and 5V boundaries are drawn solid, the 8V line and the SpZ line
            ' dashed.
            G1.DrawLines(PenW, Pt1) 'zona 3V
            G1.DrawLines(PenW, Pt2) 'zona 5V
            G1.DrawLines(PenP, Pt3) 'zona 8V
            G1.DrawLines(PenP, Pt4) 'zona SpZ
        End If
        ' Rebuilt without the flip for text, as in DisegnaIlGrafico.
        G1.ResetTransform()
        G1.TranslateTransform(DX, AltezzaD - Dy)
        'INTESTAZIONE DEGLI ASSI                   '----------------------------------------------------------
        TextR = New StringFormat

        TextR.Alignment = StringAlignment.Far
        For G = 0 To NumeroPuntiY
            Ind = PuntiAsseY(G) 'Vedi Ind Labels.Tag.ToString
            Dim PosAltezza As Single = Ycor(Ind) + 5
            ' Right-aligned speed labels, raised by 5 px here instead of 6.
            Dim PuntoN As New RectangleF(-DX / 1.3, -PosAltezza, 43, FontN.Height)
            G1.DrawString(Ind.ToString, FontN, Brushes.Black, PuntoN, TextR)

        Next
        TextR.Alignment = StringAlignment.Center
        Dim J As Integer
        I = 0
        While I <= (PuntiAsseX.Count - 1)
            ' Dy / 8 = 7.5 is rounded to 8 when converted to Long; that is the labels' distance
            ' below the axis.
            Dim Altezza As Long = Dy / 8
            Dim Valore As Long = PuntiAsseX(I)
            Dim PosX As Long = Xcor(Valore) - 5

            ' The last label (1000) is shifted 7 px further left than the others.
            If I = PuntiAsseX.Count - 1 Then PosX = PosX - 7
            G1.DrawString(Valore.ToString, FontN, Brushes.Black, PosX, Altezza)
            I = I + 1
            ' Leaves the loop once the last table entry has been labelled, before the inner loop
            ' could read past index 27.
            If I >= 27 Then Exit While
            For J = 1 To 8
                Valore = PuntiAsseX(I)
                PosX = Xcor(Valore) - 5

                G1.DrawString((J + 1).ToString, FontN, Brushes.Black, PosX, Altezza)
                I = I + 1
            Next
        End While
        Dim PosYA As Single = Ycor(1500)
        Dim PosYE As Single = Ycor(370)
        If FiltroCinghia = "TRAS" Then
            If TipoCinghiaS = "S" Then
                G1.DrawString("SPZ", FontT, Brushes.Red, Xcor(5), -Ycor(3000))
                G1.DrawString("SPA", FontT, Brushes.Red, Xcor(30), -Ycor(1900))
                G1.DrawString("SPB", FontT, Brushes.Red, Xcor(90), -Ycor(1500))
                G1.DrawString("SPC", FontT, Brushes.Red, Xcor(250), -Ycor(600))
                G1.DrawString("D=63÷100", FontN, Brushes.Navy, Xcor(3), -Ycor(2300))
                G1.DrawString("D=100÷180", FontN, Brushes.Navy, Xcor(9), -Ycor(1700))
                G1.DrawString("D=90÷180", FontN, Brushes.Navy, Xcor(8.5), -Ycor(500))
                G1.DrawString("D=180÷250", FontN, Brushes.Navy, Xcor(25), -Ycor(1100))
                G1.DrawString("D=140÷250", FontN, Brushes.Navy, Xcor(30), -Ycor(600))
                G1.DrawString("D=250÷450", FontN, Brushes.Navy, Xcor(75), -Ycor(650))
                G1.DrawString("D=224÷630", FontN, Brushes.Navy, Xcor(150), -Ycor(300))
            Else
                ' V chart labels: belt names and D= range notes at fixed kW/rpm positions.
                G1.DrawString("3V", FontT, Brushes.Red, Xcor(4), -Ycor(4500))
                G1.DrawString("5V", FontT, Brushes.Red, Xcor(30), -Ycor(1000))
                G1.DrawString("8V", FontT, Brushes.Red, Xcor(150), -Ycor(700))
                G1.DrawString("D=50÷100", FontN, Brushes.Navy, Xcor(1.5), -Ycor(3000))
                G1.DrawString("D=100÷175", FontN, Brushes.Navy, Xcor(7), -Ycor(2000))
                G1.DrawString("D=170÷250", FontN, Brushes.Navy, Xcor(9), -Ycor(600))
                G1.DrawString("D=250÷400", FontN, Brushes.Navy, Xcor(40), -Ycor(700))
            End If
        End If
        G1.DrawString("kW", FontT, Brushes.Black, Xcor(50), Dy / 2)
        G1.DrawString("rpm", FontT, Brushes.Black, -DX, -Ycor(1500))
        PenW.Dispose()
        PenH.Dispose()
        PenP.Dispose()
        FontN.Dispose()
        FontT.Dispose()
        TextR.Dispose()
        TxtTipoCinghia.Text = TipoCinghia
        EtiTipoCinghia.Text = TipoCinghia
        EtiAltezza.Text = AltezzaD.ToString
        EtiLarghezza.Text = LarghezzaD.ToString
        EtiXmax.Text = LarghezzaRD.ToString
        EtiYmax.Text = AltezzaRD.ToString

    End Sub

#End Region



#End Region

#Region "----------------------> Conversioni"
    ''' <summary>
    ''' Maps a power value to a plot pixel x on a log scale. The value is clamped to the table's
    ''' range, then its log10 distance from the minimum is scaled to XGMax − XGMin. For an 800 px
    ''' wide classic chart, Xcor(10) = 800 · (1 − (−1)) / (3 − (−1)) = 400. Zero, negatives and
    ''' anything below the minimum map to pixel 0.
    ''' </summary>
    Private Function Xcor(ByVal ValoreCorrente As Single) As Integer
        Dim XMin As Single = PuntiAsseX.Min
        Dim XMax As Single = PuntiAsseX.Max
        Dim DeltX As Integer = XGMax - XGMin
        Dim DeltY As Integer
        Dim x As Single = ValoreCorrente
        DeltY = 8
        If x > XMax Then
            x = XMax
        ElseIf x < XMin Then
            x = XMin
        End If
        Try
            Dim r1 As Integer
            ' The Double result is rounded when assigned to Integer. If the conversion throws, the
            ' exception is passed to MostraErrore and 0 is returned.
            r1 = XGMin + DeltX * (Math.Log10(x) - Math.Log10(XMin)) / (Math.Log10(XMax) - Math.Log10(XMin))
            Return r1
        Catch ex As Exception
            MostraErrore(ex, "")
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Same log mapping for speed on the vertical axis. For a 400 px high classic chart, Ycor(1000)
    ''' = 400 · (3 − 2) / (4 − 2) = 200, halfway up.
    ''' </summary>
    Private Function Ycor(ByVal ValoreCorrente As Single) As Integer
        Dim YMin As Single = PuntiAsseY.Min
        Dim YMax As Single = PuntiAsseY.Max
        Dim DeltY As Integer = YGMax - YGMin
        Dim y As Single = ValoreCorrente
        If y > YMax Then
            y = YMax
        ElseIf y < YMin Then
            y = YMin
        End If
        Try
            Dim r1 As Integer
            r1 = YGMin + (DeltY * (Math.Log10(y) - Math.Log10(YMin)) / (Math.Log10(YMax) - Math.Log10(YMin)))

            Return r1
        Catch ex As Exception
            MostraErrore(ex, "")
            Return 0
        End Try

    End Function

#Region "--> Calcolo dei punti"

    ''' <summary>
    ''' Along a line of slope k = tan(Angolo) in log10 units, log y − log y0 = k (log x − log x0).
    ''' Solving for the power at speed y1 gives x0 · (y1 / y0)^(1/k). At 45°, k = 1, so doubling the
    ''' speed doubles the power.
    ''' </summary>
    Private Function XFcalc(ByVal x0 As Single, ByVal y0 As Single, _
                                               ByVal y1 As Single, _
                                               ByVal Angolo As Double) As Single
        Dim k As Double
        k = Math.Tan(Angolo * Math.PI / 180)
        Return x0 * ((y1 / y0) ^ (1 / k))

    End Function
    ''' <summary>
    ''' The same line solved the other way: the speed at power x1 is y0 · (x1 / x0)^k. At 46°, k ≈
    ''' 1.036, so a tenfold power step raises the speed by about 10^1.036 ≈ 10.9 times.
    ''' </summary>
    Private Function YFcalc(ByVal x0 As Single, ByVal y0 As Single, _
                                             ByVal x1 As Single, _
                                             ByVal Angolo As Double) As Single
        Dim k As Double
        k = Math.Tan(Angolo * Math.PI / 180)
        Return y0 * ((x1 / x0) ^ k)

    End Function
    ''' <summary>
    ''' Speed where a 47° line through (x1, y1) crosses the fixed power 0.1 kW, which is the classic
    ''' chart's left edge: y1 / (x1 / 0.1)^k.
    ''' </summary>
    Private Function YIcalc(ByVal x1 As Single, ByVal y1 As Single) As Single
        Dim Angolo As Double
        Dim k As Double
        Dim x0 As Single = 0.1
        Angolo = 47
        k = Math.Tan(Angolo * Math.PI / 180)
        Return y1 / ((x1 / x0) ^ k)

    End Function
    ''' <summary>
    ''' Power where a line of angle Angolo through (x1, y1) reaches speed y0: x1 / (y1 / y0)^(1/k).
    ''' This is XFcalc with the known point at the upper end.
    ''' </summary>
    Private Function XIcalc(ByVal x1 As Single, _
                            ByVal y1 As Single, _
                            ByVal y0 As Single, _
                            ByVal Angolo As Double) As Single

        Dim k As Double
        k = Math.Tan(Angolo * Math.PI / 180)
        Return x1 / ((y1 / y0) ^ (1 / k))

    End Function
#End Region

#End Region

#Region "-----------------> Stampa del grafico"

    ''' <summary>
    ''' Sets StampaDocumento to landscape and opens it in a print preview; the page content comes
    ''' from StampaDocumento_StampaPagina.
    ''' </summary>
    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim anteprimastampa As New PrintPreviewDialog
        Dim fontpag As New Font("Microsoft Sans Serif", 15)

        With StampaDocumento
            .DefaultPageSettings.Landscape = True '  Orientamento pagina orizzontale
        End With

        With StampaDocumento
            .DefaultPageSettings = StampaDocumento.DefaultPageSettings 'carica impostazioni default
            .DefaultPageSettings.PrinterSettings = StampaDocumento.PrinterSettings
            .PrintController = StampaDocumento.PrintController
            .DefaultPageSettings.PrinterSettings.FromPage = 0
            .DefaultPageSettings.PrinterSettings.ToPage = 1000
            ' Removing the handler before adding it keeps PrintPage handlers from piling up across
            ' clicks, so pages are not rendered several times.
            RemoveHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
            AddHandler StampaDocumento.PrintPage, AddressOf StampaDocumento_StampaPagina
        End With

        Try
            anteprimastampa.Document = StampaDocumento
            ' The preview dialog raises PrintPage to render its pages. Errors while showing it are
            ' passed to VBInizio.MostraErrore.
            anteprimastampa.ShowDialog()
        Catch ex As Exception
            VBInizio.MostraErrore(ex, "Stampa")
        End Try
        anteprimastampa.Dispose()
        fontpag.Dispose()
    End Sub

#Region "---->Stampa"


    ''' <summary>
    ''' Renders the page through StampaDiagramma. Drawing errors are reported, and the page ends
    ''' anyway.
    ''' </summary>
    Private Sub StampaDocumento_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)  'Stampato documento
        Try
            StampaDiagramma(sender, e)
        Catch ex As Exception
            VBInizio.MostraErrore(ex, "")
        End Try

        ' Exactly one page: the preview and printout never ask for a second one.
        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' After a resize, the zones are rebuilt for the new size and the chart is repainted. Paint
    ''' then rebuilds them again, choosing SP or V as configured.
    ''' </summary>
    Private Sub FrmSceltaTipoCinghia_ResizeEnd1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If FRmInizio.FiltroTipoCinghia = "TRAP" Then
            CaricaPuntiClassiche()
        Else
            CaricaPuntiStrette()
        End If
        GraficoScelta.Refresh()
    End Sub

    ''' <summary>
    ''' Turns a mouse position into a speed value. It takes the position relative to the sender's
    ''' location and passes the vertical offset through YGiriCor into yPr. All members are reached
    ''' late-bound on sender.
    ''' </summary>
    Private Sub GraficoScelta_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim x1 As Object 'coordinata x di sender
        Dim y1 As Object 'coordinata y di sender
        Dim xm As Object 'coordinata x del mouse
        Dim ym As Object 'coordinata y del mouse
        Dim xa As Integer 'ascissa effettiva calcolata
        Dim ya As Integer 'ordinata effettiva calcolata
        Dim yPr As Integer 'punto relatvo
        x1 = sender.location.x
        xm = sender.mouseposition.x
        y1 = sender.location.y
        ym = sender.mouseposition.y
        xa = xm - x1
        ya = ym - y1
        yPr = YGiriCor(ya)
    End Sub
    ''' <summary>
    ''' Inverse of Ycor: it turns a pixel offset back into rpm by scaling the offset to the log10
    ''' span and raising 10 to the result. On a 400 px high classic chart, 200 px gives 200/400 · 2
    ''' + 2 = 3, i.e. 1000 rpm.
    ''' </summary>
    Private Function YGiriCor(ByVal ValoreCorrente As Integer) As Single
        Dim YMin As Single = PuntiAsseY.Min
        Dim YMax As Single = PuntiAsseY.Max
        Dim DeltY As Integer = YGMax - YGMin
        Dim y As Single = ValoreCorrente
        If y > YMax Then
            y = YMax
        ElseIf y < YMin Then
            y = YMin
        End If
        Try

            Dim r1 As Single
            Dim r2 As Single
            r1 = ((y - YGMin) / DeltY * (Math.Log10(YMax) - Math.Log10(YMin))) + Math.Log10(YMin)
            r2 = 10 ^ r1
            Return r2

        Catch ex As Exception
            MostraErrore(ex, "")
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Draws the chart on the printer Graphics with the same routines as the screen. Coordinates
    ''' are the control's pixel sizes, read in that Graphics' page units.
    ''' </summary>
    Private Sub StampaDiagramma(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim G1 As Graphics
        Try
            G1 = e.Graphics

            ' Same routine choice as DisegnaDiagramma, so the printout matches the chart type
            ' shown on screen.
            If FRmInizio.FiltroTipoCinghia = "TRAS" And FRmInizio.FiltroTipoCinghiaStretta = "V" Then
                DisegnaIlGraficoV(G1)
            Else
                DisegnaIlGrafico(G1)
            End If
            G1.Dispose()
        Catch ex As Exception
            MostraErrore(ex, "Stampa Documento")
        End Try
    End Sub
#End Region

#End Region
End Class '----------------------------FINE-CLASSE----------------------------------
