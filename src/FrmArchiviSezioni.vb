''' <summary>
''' Lists the belt sections of one belt type, shows the selected section's dimensions and draws its
''' outline. Loading binds the combo to a view of the TipoSezione table in
''' VbGestioneArchivi.DSCinghie, filtered by the belt type held in FRmInizio, then selects the first
''' row. Selecting a row fills the labels and gets the area from VBCalcolaCinghie.AreaCinghia. It
''' then passes the code to one of two drawing methods: TS3V, TS5V and TS8V get a six-sided outline,
''' and every other code gets a plain trapezoid. Both drawing methods read the selected row again
''' and replace the image in EtiGraficoSezione, disposing the previous one.
''' </summary>
Public Class FrmArchiviSezioni

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub FrmArchiviSezioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            InizializzaBinding()
            ' Selecting the first row raises SelectedIndexChanged, which fills the labels and
            ' draws the first section; with an empty view this assignment throws, the empty Catch
            ' skips it, and focus is still set.
            Me.CmbTipoCinghia.SelectedIndex = 0
        Catch ex As Exception

        End Try
        CmbTipoCinghia.Focus()
    End Sub

    ''' <summary>
    ''' Builds a new filtered view on every call; a binding error is shown through MostraErrore and
    ''' the status text is still updated afterwards.
    ''' </summary>
    Sub InizializzaBinding()
        Dim vistaFiltrata As New DataView(VbGestioneArchivi.DSCinghie.Tables("TipoSezione"))
        ' Only rows whose CodiceTipoCinghia matches the pattern in FRmInizio.FiltroTipoCinghia
        ' stay in the view; a pattern without wildcards gives an exact match.
        vistaFiltrata.RowFilter = "CodiceTipoCinghia like '" & FRmInizio.FiltroTipoCinghia & "'"

        Me.EtiNomeTipoCinghia.Text = FRmInizio.FiltroNomeCinghia

        Try

            ' The members are set before the source, so the list is built with the section code as
            ' value and its name as text.
            CmbTipoCinghia.ValueMember = "codicetiposezione"
            CmbTipoCinghia.DisplayMember = "nometiposezione"
            CmbTipoCinghia.DataSource = vistaFiltrata


        Catch ex As Exception
            Call MostraErrore(ex, "")
        End Try

        Call MsgBar("Binding ", Nothing)
    End Sub

    ''' <summary>
    ''' Enter keeps the choice: under Mono its key press in a combo's text clears SelectedIndex.
    ''' </summary>
    Private Sub Combo_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbTipoCinghia.KeyDown
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub CmbTipoCinghia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbTipoCinghia.SelectedIndexChanged
        Dim CodiceTipoSezione As String = CmbTipoCinghia.SelectedValue
        EtiAltezza.Text = CmbTipoCinghia.SelectedItem("Altezza")
        EtiBaseMaggiore.Text = CmbTipoCinghia.SelectedItem("BaseMaggiore")
        EtiDminimo.Text = CmbTipoCinghia.SelectedItem("DMinimo").ToString
        EtiLunghezzaPrimtiva.Text = CmbTipoCinghia.SelectedItem("LunghezzaRiferimento").ToString
        EtiAngolo.Text = CmbTipoCinghia.SelectedItem("AngoloGradi").ToString
        EtiMassalineica.Text = CmbTipoCinghia.SelectedItem("Massalineica").ToString

        EtiArea.Text = VBCalcolaCinghie.AreaCinghia(CodiceTipoSezione).ToString("N2")
        ' These columns may be empty for some sections, which then show blank labels.
        Try
            ' If reading one of these columns throws, the labels after it in this block keep their
            ' previous text.
            EtiDiffLe.Text = CmbTipoCinghia.SelectedItem("DiffLe").ToString
            EtiDMassimo.Text = CmbTipoCinghia.SelectedItem("DMassimo").ToString
            EtiBasePrimitiva.Text = CmbTipoCinghia.SelectedItem("BasePrimitiva").ToString
        Catch ex As Exception

        End Try


        ' Both drawing methods test these same three codes, so each code is drawn by exactly one
        ' of them.
        Select Case CodiceTipoSezione
            Case "TS3V", "TS5V", "TS8V"
                Call DisegnaSezioneV(CodiceTipoSezione)
            Case Else
                Call DisegnaSezione(CodiceTipoSezione)
        End Select


    End Sub

    ''' <summary>
    ''' Draws a symmetric trapezoid from the selected row's Altezza, BaseMaggiore and AngoloGradi;
    ''' codes drawn by DisegnaSezioneV return without drawing.
    ''' </summary>
    Private Sub DisegnaSezione(ByVal CodiceTipoSezione As String)
        'Disegna la sezione delle cinghie trapezie
        'variabili dichiarate
        Dim GrafH As Integer
        Select Case CodiceTipoSezione

            Case "TS3V", "TS5V", "TS8V"
                Exit Sub
            Case Else
                GrafH = EtiGraficoSezione.Height
        End Select

        Dim GrafW As Integer = EtiGraficoSezione.Width
        Dim ScalaGrafH As Integer = GrafH - 60
        Dim ScalaGrafW As Integer = GrafW - 62
        Dim FontM As New Font("Arial", 9)

        Dim TranslateX As Single = 0
        Dim TranslateY As Single = 0
        Dim X1 As Integer = 0
        Dim X2 As Integer = ScalaGrafW
        Dim Y1 As Integer = 0
        Dim Y2 As Integer = ScalaGrafH
        Dim Altezza As Integer
        Dim BaseMag As Integer
        Dim AngoloGradi As Integer
        Dim Angolo As Double
        Dim DMin As Single
        Dim BaseMin As Integer
        Dim TrDX As Single
        Dim Ax As Single, Ay As Single
        Dim Bx As Single, By As Single
        Dim Cx As Single, Cy As Single
        Dim Dx As Single, Dy As Single


        Altezza = CmbTipoCinghia.SelectedItem("Altezza")
        BaseMag = CmbTipoCinghia.SelectedItem("BaseMaggiore")

        BaseMin = BaseMag

        Try
            BaseMin = CmbTipoCinghia.SelectedItem("BasePrimitiva")
        Catch ex As Exception

        End Try
        AngoloGradi = CmbTipoCinghia.SelectedItem("AngoloGradi")

        ' AngoloGradi is the full included angle; halving it in radians gives each side's tilt
        ' from vertical.
        Angolo = AngoloGradi * Math.PI / 180
        Angolo = Angolo / 2

        TrDX = (BaseMag - BaseMin) / 2 * Math.Tan(Angolo)
        DMin = Altezza - DMin
        If DMin <= 0 Then DMin = 0


        'calcolo coordinate della TRAPEZIO teorico Asse di riferimento al centro
        Ax = -(BaseMag / 2 - Altezza * Math.Tan(Angolo))
        ' The outline is centred on the origin: the top edge is BaseMag wide at y = Altezza/2, and
        ' each bottom corner moves in by Altezza*tan(half angle). For example, with BaseMag 13,
        ' Altezza 8 and AngoloGradi 40, tan 20° ≈ 0.364, so Ax = -(6.5 - 2.91) = -3.59 and Ay =
        ' -4. After rounding to Integer the corners are (-4,-4), (-6,4), (6,4) and (4,-4), because
        ' -6.5 rounds to the even -6.
        Ay = -Altezza / 2

        Bx = -BaseMag / 2
        By = Altezza / 2

        Cx = -Bx
        Cy = By

        Dx = -Ax
        Dy = Ay

        Dim BITM As New Bitmap(GrafW, GrafH)
        Dim g As Graphics = Graphics.FromImage(BITM)

        'È necessario simmetrizzare e traslare la sezione rispetto l'asse meccanico
        g.ScaleTransform(1, -1)
        ' In the default prepend order this translation happens in the flipped space, so the
        ' origin lands at the bitmap centre with y growing upward. The following scale makes one
        ' unit four pixels, and because the corners are rounded to whole units the outline snaps
        ' to a 4-pixel grid.
        g.TranslateTransform(GrafW / 2, -GrafH / 2)

        'lo ingrandisce di un fattore 4
        g.ScaleTransform(4, 4)

        ' The first corner is repeated as the fifth point so DrawLines closes the outline.
        Dim PuntiSezione(4) As Point
        PuntiSezione(0) = New Point(CType(Ax, Integer), CType(Ay, Integer))
        PuntiSezione(1) = New Point(CType(Bx, Integer), CType(By, Integer))
        PuntiSezione(2) = New Point(CType(Cx, Integer), CType(Cy, Integer))
        PuntiSezione(3) = New Point(CType(Dx, Integer), CType(Dy, Integer))
        PuntiSezione(4) = New Point(CType(Ax, Integer), CType(Ay, Integer))
        Dim MypenMeccanico As New Pen(Brushes.Black)

        'disegna il contorno della sezione

        g.DrawLines(MypenMeccanico, PuntiSezione)

        'assegna l'immagine e pulisce l'oggetto graphic
        If EtiGraficoSezione.Image IsNot Nothing Then EtiGraficoSezione.Image.Dispose()
        EtiGraficoSezione.Image = BITM
        ' The new bitmap stays with the label; the previous one, the Graphics, the pen and the
        ' font are released.
        g.Dispose()
        MypenMeccanico.Dispose()
        FontM.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the V-section outline: a flat bottom half as wide as the top, slanted sides, then
    ''' vertical sides up to the full-width top.
    ''' </summary>
    Private Sub DisegnaSezioneV(ByVal CodiceTipoSezione As String)
        'Disegna la sezione delle cinghie trapezie con vèrtici smussati 


        Select Case CodiceTipoSezione
            Case "TS3V", "TS5V", "TS8V"

            Case Else
                Exit Sub
        End Select

#Region "variabili dichiarate"
        Dim FontM As New Font("Arial", 9)

        Dim GrafH As Integer = EtiGraficoSezione.Height
        Dim GrafW As Integer = EtiGraficoSezione.Width
        Dim ScalaGrafH As Integer = GrafH - 60
        Dim ScalaGrafW As Integer = GrafW - 62

        Dim X1 As Integer = 0
        Dim X2 As Integer = ScalaGrafW
        Dim Y1 As Integer = 0
        Dim Y2 As Integer = ScalaGrafH
        Dim Altezza As Integer
        Dim BaseMag As Integer, AngoloGradi As Integer
        Dim Angolo As Double
        Dim DMin As Single
        Const Multi As Single = 4
        Dim L As Single
        Dim Ax As Single, Ay As Single
        Dim Bx As Single, By As Single
        Dim Cx As Single, Cy As Single
        Dim Dx As Single, Dy As Single
        Dim Ex As Single, Ey As Single
        Dim Fx As Single, Fy As Single
        Dim KX1 As Single
#End Region

        Altezza = CmbTipoCinghia.SelectedItem("Altezza")
        BaseMag = CmbTipoCinghia.SelectedItem("BaseMaggiore")

        AngoloGradi = CmbTipoCinghia.SelectedItem("AngoloGradi")

        Angolo = AngoloGradi * Math.PI / 180
        Angolo = Angolo / 2

        KX1 = BaseMag / 2
        ' KX1, half the top width, becomes the bottom width; L is the height over which each side,
        ' tilted by half the angle from vertical, moves out by BaseMag/4.
        L = (BaseMag - KX1) / 2 / Math.Tan(Angolo)
        DMin = Altezza - L

        ' If the slope needs the whole height or more, the slanted sides take all of it and the
        ' vertical sides vanish. For example, with BaseMag 16, Altezza 10 and AngoloGradi 40, KX1
        ' = 8 and L = 4/0.364 ≈ 10.99, so DMin ≈ -0.99; L then becomes 10, and By = -5 + 10 = 5 =
        ' Cy.
        If DMin <= 0 Then L = Altezza

        'calcolo coordinate della TRAPEZIO teorico Asse di riferimento al centro

        Ax = -KX1 / 2
        ' The corners run in order around the outline: A and F bound the bottom edge, B and E end
        ' the slanted sides, and C and D are the top corners.
        Ay = -Altezza / 2

        Bx = -BaseMag / 2
        By = -Altezza / 2 + L

        Cx = Bx
        Cy = Altezza / 2

        Dx = BaseMag / 2
        Dy = Cy

        Ex = Dx
        Ey = By

        Fx = KX1 / 2
        Fy = Ay

        Dim BITM As New Bitmap(GrafW, GrafH)
        Dim g As Graphics = Graphics.FromImage(BITM)

        'Scalo verso l'alto
        g.ScaleTransform(1, -1)

        'Centro l'oggetto grafico sullo schermo
        g.TranslateTransform(GrafW / 2, -GrafH / 2)

        'lo ingrandisce di un fattore 4
        g.ScaleTransform(Multi, Multi)

        ' A is repeated as the seventh point so DrawLines closes the six-sided outline.
        Dim PuntiSezione(6) As Point

        PuntiSezione(0) = New Point(CType(Ax, Integer), CType(Ay, Integer))
        PuntiSezione(1) = New Point(CType(Bx, Integer), CType(By, Integer))
        PuntiSezione(2) = New Point(CType(Cx, Integer), CType(Cy, Integer))
        PuntiSezione(3) = New Point(CType(Dx, Integer), CType(Dy, Integer))
        PuntiSezione(4) = New Point(CType(Ex, Integer), CType(Ey, Integer))
        PuntiSezione(5) = New Point(CType(Fx, Integer), CType(Fy, Integer))
        PuntiSezione(6) = New Point(CType(Ax, Integer), CType(Ay, Integer))

        Dim MypenMeccanico As New Pen(Brushes.Black)

        'disegna il contorno della sezione

        g.DrawLines(MypenMeccanico, PuntiSezione)

        'assegna l'immagine e svuota l'oggetto graphic
        If EtiGraficoSezione.Image IsNot Nothing Then EtiGraficoSezione.Image.Dispose()
        EtiGraficoSezione.Image = BITM
        g.Dispose()
        MypenMeccanico.Dispose()
        FontM.Dispose()


    End Sub

End Class
