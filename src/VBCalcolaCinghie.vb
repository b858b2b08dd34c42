''' <summary>
''' Computes belt drive sizing values. These are section coefficients (read from the DSCinghie data
''' set or fitted from four measured rows), base and additional transmitted power, belt length,
''' center distance, wrap angle, correction factors and the nearest stock pulley diameter, plus
''' hard-coded per-section tables. Coefficient arrays are used from index 1 to 4, and one of
''' CoefficientiUNI8990, CalcolaCoefficientiUNI8980 or ABAKCoefficientiUNI8990 fills them before a
''' power formula reads them. The geometry functions fit together: InterasseMinimo's result can go
''' to CLunghezzaPrimitiva, whose length InterasseCorretto uses to shift the center distance to a
''' chosen belt. The module keeps no fields; it reads the DSCinghie tables and a text box on
''' FrmCalcolaCinghie.
''' </summary>
Module VBCalcolaCinghie

#Region "Cinghie"


#Region "Cinghie Piane"

    ''' <summary>
    ''' Fills Coeff(1) to Coeff(4) from the CoefficientiCUNI8980 row whose code matches the LIKE
    ''' filter; index 0 is never touched, so the caller's array needs an upper bound of at least 4.
    ''' </summary>
    Friend Function CoefficientiUNI8990(ByVal CodiceSezione As String, ByRef Coeff() As Decimal) As Boolean
        Dim Str As String = "CodiceSezione like '" & CodiceSezione & "'"
        Dim Riga() As DataRow
        Riga = DSCinghie.CoefficientiCUNI8980.Select(Str)
        ' Zero or several matching rows return False and leave Coeff exactly as it was, so callers
        ' that ignore the result keep whatever the array held before.
        If Riga.Length = 1 Then
            Coeff(1) = CType(Riga(0)("C1"), Decimal)
            Coeff(2) = CType(Riga(0)("C2"), Decimal)
            Coeff(3) = CType(Riga(0)("C3"), Decimal)
            Coeff(4) = CType(Riga(0)("C4"), Decimal)
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    '''     Restituisce la potenza di Base si trasmissione a cinghie piane
    ''' </summary>
    ''' <param name="Coefficienti">Array contenente i Coefficienti della cinghia considerata </param>
    ''' <param name="NumeroGiri">Numero Giri in giri/min</param>
    ''' <param name="Diametro">Diametro Minore della puleggia relativa al Tipo di cinghia in uso </param>
    ''' <returns>Potenza base dipendente dal Tipo di Cinghia espressa in W (Watt)</returns>
    Friend Function CalcolaPotenzaBaseUNI8980(ByVal Coefficienti() As Decimal, ByRef NumeroGiri As Single, ByRef Diametro As Single) As Single
        Dim C1, C2, C3, C4 As Decimal
        Dim Db As Single = Diametro
        C1 = Coefficienti(1)
        C2 = Coefficienti(2)
        C3 = Coefficienti(3)
        C4 = Coefficienti(4)

        Dim Potenza As Single
        Dim Ws As Single = VelocitaAngolare(NumeroGiri)
        Dim V1 As Single = Ws * Db
        Dim V5 As Single = Ws * Db / 2000
        ' A V5 above 34 ends the calculation with 0 instead of a power value.
        If V5 > 34 Then Return 0
        ' P = Db·Ws·(C1 − C2/Db − C3·(Ws·Db)² − C4·log10(Ws·Db)), the same equation whose four
        ' rows CalcolaCoefficientiUNI8980 solves for C1 to C4. A zero speed or diameter makes the
        ' logarithm infinite.
        Potenza = Db * Ws * ((C1 - C2 / Db - C3 * (Ws * Db) ^ 2 - C4 * Math.Log10(Ws * Db)))
        Return Potenza
    End Function

    Friend Function CalcolaPotenzaAddizionaleUNI8980(ByVal Coeffc() As Decimal, ByRef NumeroGiri As Single, ByRef Diametro As Single, ByRef RappTrasmissione As Single) As Single
        Dim C2, C4 As Decimal
        Dim Rk As Single = RappTrasmissione
        ' The ratio is inverted below 1 so 0.5 and 2 behave alike, and then capped at 1.51; a
        ' ratio of 0 inverts to infinity and is also capped.
        If Rk < 1 Then Rk = 1 / Rk
        If Rk > 1.51 Then Rk = 1.51

        Dim Db As Single = Diametro


        C2 = Coeffc(2)
        C4 = Coeffc(4)

        Dim Ws As Single
        Ws = VelocitaAngolare(NumeroGiri)

        Dim V3 As Decimal
        V3 = CType((Ws * Db), Decimal)

        Dim Valore As Decimal
        ' With Rk at least 1, (1/Rk − 1) is zero or negative, so Valore ≤ 0 for positive C2, C4
        ' and Db, and 10^Valore lies in (0, 1].
        Valore = CType((CSng(C2) / (CSng(C4) * Db) * ((1 / Rk) - 1)), Decimal)
        ' For Rk = 1, Valore is 0, 10^0 = 1 and log10(2/2) = 0, so no additional power; a larger
        ' Rk makes the log term grow towards log10 2.
        Dim Potenza_Addizionale As Single = CSng(C4) * Db * Ws * Math.Log10(2 / (1 + 10 ^ Valore))

        Return Potenza_Addizionale


    End Function

    Friend Function CalcolaPotenzaAddizionaleTempo(ByRef OreRiferimento As Single, ByRef OreFunzionamento As Single, ByRef NumeroGiri As Single, ByRef Diametro As Single, Optional ByVal stato As Integer = 0) As Decimal
        Dim pa As Decimal
        Dim V3 As Decimal
        V3 = CType((NumeroGiri * Diametro), Decimal)
        If OreFunzionamento > OreRiferimento Then

        End If
        Return pa
    End Function

#End Region


    Friend Function AreaCinghia(ByVal CodiceSezione As String) As Single
        ' Any runtime error below, such as a missing column or a failed conversion, does not
        ' propagate; the failing statement is skipped and execution goes on with the next one.
        On Error Resume Next

        Dim Riga As DataRow
        Riga = DSCinghie.TipoSezione.FindByCodiceTipoSezione(CodiceSezione)

        If IsNothing(Riga) = True Then Return 0

        Dim minorepia As Single = Riga("BasePrimitiva")
        ' Integer division halves the groove angle and truncates, so 40 gives 20 and 39 gives 19.
        Dim AngoloGradi As Integer = Riga("AngoloGradi") \ 2
        Dim AngoloRadianti As Double = AngoloGradi * Math.PI / 180

        Dim Base As Integer = Riga("BaseMaggiore")
        Dim Altezza As Single = Riga("Altezza")

        Select Case CodiceSezione
            Case "TS3V", "TS5V", "TS8V"
                ' Calcola Altezza Parziale

                Dim Altezzapia As Single = (minorepia \ 2)
                ' The \ operator rounds its operands to whole numbers before dividing, so
                ' fractional widths lose their decimals here.
                Dim AlteTrapez As Single = ((Base - Altezzapia) \ 2) / Math.Tan(AngoloRadianti)
                Dim Altezzaparziale As Single = Altezza - AlteTrapez

                ' Area is a rectangle of width Base over the partial height plus a trapezoid
                ' between Altezzapia and Base; * binds tighter than \, so the trapezoid product is
                ' halved with integer division.
                Return Base * Altezzaparziale + (Altezzapia + Base) * AlteTrapez \ 2
            Case Else
                ' Being an Integer, the inset tan(half angle)·Altezza is rounded: half angle 20°
                ' and height 8 give 2.91, stored as 3.
                Dim Moltiplicatore As Integer = Math.Tan(AngoloRadianti) * Altezza
                Dim BaseMinore As Single = Base - (2 * Moltiplicatore)

                ' Trapezoid area with whole-number halving: Base 13, inset 3 gives BaseMinore 7
                ' and (7 + 13)·8 \ 2 = 80.
                Return (BaseMinore + Base) * Altezza \ 2
        End Select

    End Function
    ''' <summary>
    '''     Restituisce la lunghezza primitiva di una cinghia piana data Dmax ,minimo e interasse
    ''' </summary>
    ''' <param name="Dmax">Diametro puleggia grande</param>
    ''' <param name="Dmin">Diametro puleggia piccola </param>
    ''' <param name="Interasse">Interasse tra le due pulegge esso deve essere > (Dmax+Dmin)/2 </param>
    ''' <returns>Se l'interasse non è corretto restituisce -1 altrimenti la lunghezza della primitiva valore Single</returns>
    Friend Function CLunghezzaPrimitiva(ByVal Dmax As Single, ByVal Dmin As Single, ByVal Interasse As Single) As Single
        ' The center distance must exceed the mean diameter: Dmax 200, Dmin 100 and Interasse 150
        ' return -1.
        If Interasse <= (Dmax + Dmin) / 2 Then Return -1

        ' L = 2C + 1.57(D + d) + (D − d)²/(4C); C 500, D 200, d 100 give 1000 + 471 + 5 = 1476.
        Dim Lunghezza As Single = 2 * Interasse + 1.57 * (Dmax + Dmin) + ((Dmax - Dmin) ^ 2 / (4 * Interasse))
        Return Lunghezza
    End Function
    Friend Function InterasseMinimo(ByVal RapTrasm As Single, ByVal Dmin As Single) As Single
        Dim Interasse As Single
        Dim TempRap As Single
        If RapTrasm > 1 Then TempRap = RapTrasm
        ' In a single-line If every colon-separated statement belongs to Then, so both TempRap and
        ' RapTrasm take the inverse. A ratio of 0 inverts to infinity; a negative ratio matches
        ' neither case and returns 0.
        If RapTrasm < 1 Then TempRap = 1 / RapTrasm : RapTrasm = TempRap
        Select Case RapTrasm
            ' Ratios from 1 to 3 give (i + 1)·d/2 + d, so i 2 and d 100 give 250. Above 3 the
            ' result is i·d. A ratio below 1 is inverted first, so 0.5 gives the same as 2.
            Case 1 To 3
                Interasse = (RapTrasm + 1) * Dmin / 2 + Dmin
            Case Is > 3
                Interasse = TempRap * Dmin
        End Select
        Return Interasse
    End Function
    Friend Function InterasseCorretto(ByVal Interasse As Single, ByVal LunghezzaP As Single, ByVal LunghezzaCinghia As Single) As Single
        Dim nuovointeasse As Single
        ' Half of the length difference goes to the center distance because the belt spans it
        ' twice: C 500, computed length 1476 and stock belt 1500 give 512.
        nuovointeasse = (Interasse + (LunghezzaCinghia - LunghezzaP) / 2)

        Return nuovointeasse
    End Function

    ''' <summary>
    '''     Restituisce il diametro della puleggia minore
    ''' </summary>
    ''' <param name="RapTrasm">Rapporto di Trasmissione della trasmissione</param>
    ''' <param name="Interasse">Interasse corretto</param>
    ''' <returns>Valore del diametro della puleggia minore</returns>
    Friend Function DiametroMinoreMassimo(ByVal RapTrasm As Single, ByVal Interasse As Single) As Single

        Dim TempRapport As Single

        ' Inverts InterasseMinimo: (i + 1)·d/2 + d = (i + 3)·d/2 solves to d = 2I/(i + 3), so I
        ' 250 and i 2 give 100; above 3, d = I/i. The result stays 0 when no case matches.
        Dim Diametromin As Single = 0
        Dim I As Single = Interasse
        Dim Rap As Single = RapTrasm
        If Rap < 1 Then Rap = 1 / Rap
        TempRapport = Rap
        'Se il rapporto è >= 1 allora
        Select Case TempRapport
            Case 1 To 3
                Diametromin = 2 * I / (Rap + 3)
            Case Is > 3
                Diametromin = I / Rap
        End Select
        Return Diametromin
    End Function

    ''' <summary>
    '''     Coefficiente determinato dell'influsso delle Lunghezze determinalo in formato Tabellare 
    '''     con LungRif e Lungprim ci ricaviamo il Coefficiente
    ''' </summary>
    ''' <param name="LungRif">Lunghezza della Cinghia predeterminata (Riferimento)</param>
    ''' <param name="LungPrim">Lunghezza Primitiva della Cinghia calcolata</param>
    ''' <returns>Valore del Coefficiente da usare nella formula principale</returns>
    Friend Function Coeff_CL(ByVal LungRif As Single, ByVal LungPrim As Single) As Single
        Dim LungRiferimento, LungPrimitiva As Single
        LungPrimitiva = LungPrim
        LungRiferimento = LungRif

        ' Equal lengths give 1; a primitive length twice the reference gives 1 + 2.4·(2^0.09 − 1)
        ' ≈ 1.15. A zero reference length makes the quotient infinite.
        Dim CL As Single = 1 + (2.4 * ((LungPrimitiva / LungRiferimento) ^ 0.09 - 1))
        Return CL

    End Function
    Friend Function Coeff_CLUNI8980(ByVal LungRif As Single, ByVal LungPrim As Single, ByVal C4 As Single, ByVal d As Single, ByVal n As Single) As Single

        Dim WSp As Single
        Dim CL As Single
        Dim LungRiferimento, LungPrimitiva As Single
        LungPrimitiva = LungPrim
        LungRiferimento = LungRif

        ' The angular speed 2πn/60 is computed inline here, equal to the n·π/30 used in
        ' CalcolaCoefficientiUNI8980.
        WSp = (2 * Math.PI * n) / 60
        CL = Math.Log10(LungPrimitiva / LungRiferimento)

        Dim Termine As Single = d * WSp
        ' Result is C4·d·ω·log10(Lp/Lr), the same shape as the C4 term of the base power formula;
        ' equal lengths give log10(1) = 0 and so no correction.
        Return C4 * Termine * CL


    End Function
    ''' <summary>
    '''     Coefficiente determinato Dall'angolo di Avvolgimento, serve per fare tendere a 0 il 
    '''     termine che tende a deformare all'infinito ;all'aumentare della velocità del Ramo tirato
    ''' </summary>
    ''' <param name="AngoloAvvolgimento">Angolo di Avvolgimento in Gradi</param>
    Friend Function Coeff_CAlfa(ByVal AngoloAvvolgimento As Single) As Single
        Dim Falfa As Single

        Dim AngRadianti As Single = AngoloAvvolgimento * Math.PI / 180

        ' Falfa = 1.25·(1 − 5^(−α/π)) with α in radians: 180° gives 1.25·0.8 = 1.0, 120° about
        ' 0.82, and 0° gives 0.
        Falfa = 1.25 * (1 - 5 ^ (-AngRadianti / Math.PI))
        Return Falfa
    End Function
    Friend Function AngoloAvvolgimento(ByVal Dmax As Single, ByVal Dmin As Single, ByVal Interasse As Single) As Single
        Dim Alfa As Single = 0
        If Dmax - Dmin >= 0 Then
            ' 180 − 57·|D − d|/C in degrees, the unit Coeff_CAlfa takes; D 200, d 100, C 500 give
            ' 168.6. Swapped diameters give the same angle.
            Alfa = 180 - 57 * (Dmax - Dmin) / Interasse
        Else
            Alfa = 180 - 57 * (Dmin - Dmax) / Interasse
        End If
        Return Alfa
    End Function
    Private Function NumeroCinghie(ByVal PotCorretta As Single, ByVal PotCinghia As Single, ByRef NC As Single) As Integer
        ' NC keeps the unrounded quotient. Any fraction needs one more belt, so 2.3 gives 3. A
        ' zero PotCinghia makes the quotient infinite, and CInt then throws OverflowException.
        NC = PotCorretta / PotCinghia
        Dim NumCinghie As Integer = CInt(Math.Ceiling(NC))
        Return NumCinghie
    End Function

    Friend Function DiametroCondotto(ByVal Dmot As Single, ByVal RapportoTrasmissione As Single, ByVal TipoCinghia As String) As Integer
        If DSCinghie.Tables("DiametriPulegge").Rows.Count <= 0 Then Return 0
        If Dmot = 0 Or RapportoTrasmissione = 0 Then Return 0
        If TipoCinghia = "" Then Return 0

        ' The driven diameter is Dmot times the ratio, then snapped to the stock diameter for that
        ' belt type nearest to it.
        Dim Diam As Single = Dmot * RapportoTrasmissione
        ' Invariant culture keeps a point as decimal separator, which the DataTable filter syntax
        ' needs whatever the user's locale.
        Dim StrRicerca1 As String = "TipoCinghia like '" & TipoCinghia & "' and Diametri <= " & Diam.ToString(Globalization.CultureInfo.InvariantCulture)
        Dim StrRicerca2 As String = "TipoCinghia like '" & TipoCinghia & "' and Diametri >= " & Diam.ToString(Globalization.CultureInfo.InvariantCulture)
        Dim Riga1() As DataRow = DSCinghie.Tables("DiametriPulegge").Select(StrRicerca1)
        Dim Riga2() As DataRow = DSCinghie.Tables("DiametriPulegge").Select(StrRicerca2)

        Dim Dmin, Dmax As Single
        Dmin = 0
        Dmax = 0
        Try
            ' Riga1's last row and Riga2's first row are the closest neighbours only when Select
            ' returns rows in ascending diameter order.
            Dim Num As Integer = Riga1.Length - 1
            Dmin = CType(Riga1(Num)("Diametri"), Single)
            Dmax = CType(Riga2(0)("Diametri"), Single)

        Catch ex As Exception
            MostraErrore(ex, "Calcola Geometria")
        End Try

        If Dmin = Dmax Then Return CInt(Dmin)
        ' The nearer neighbour wins and an exact tie goes to Dmax; a target of 113 between 112 and
        ' 118 returns 112.
        If Diam - Dmin > Dmax - Diam Then Return CInt(Dmin)
        Return CInt(Dmax)
    End Function

    Friend Function CalcolaCoefficientiUNI8980(ByRef RigaCor() As DataRow, ByRef Coeffc() As Decimal) As Boolean
        ' Only the first four rows are used; any further rows are ignored.
        If RigaCor.Length < 4 Then
            MsgBox("Bisogna inserire almeno 4 serie di dati ", vbCritical, "Attenzione")
            Return False
        End If
        Try


            Dim Precisione As Double = 0.00001
            Dim Matrice(4, 4) As Decimal, BMatrice(4), XMatrice(4) As Decimal

            Dim Cintura As String = CType(RigaCor(0).Item("CodiceTipoSezione"), String)

            For I As Integer = 1 To 4

                ' Every row must share row 0's section code, since the four equations describe one
                ' section.
                If Cintura <> RigaCor(I - 1)("CodiceTipoSezione") Then
                    MsgBar(Cintura & "Dati Incongueni - Calcoli Non Effettueti ", 0)
                    Return False
                End If
                Dim Nw, db, P As Single
                P = RigaCor(I - 1)("PotenzaBase")
                Nw = RigaCor(I - 1)("NumeroGiri")
                db = RigaCor(I - 1)("Diametro")

                Dim Ws, V1 As Single

                Ws = Nw * Math.PI / 30
                V1 = Ws * db

                ' Each row gives one linear equation in C1..C4: P/V1 = C1 − C2/db − C3·V1² −
                ' C4·log10(V1). Row and column 0 of the arrays stay unused, matching the 1-to-4
                ' indexing of the coefficient arrays.
                Matrice(I, 1) = 1
                Matrice(I, 2) = -1 / db
                Matrice(I, 3) = -(V1 ^ 2)
                ' A zero speed or diameter makes this value or -1/db infinite; converting it to
                ' Decimal throws, and the Catch reports it and returns False.
                Matrice(I, 4) = -Math.Log10(V1)
                BMatrice(I) = CType(P / V1, Decimal)
            Next
            CalcolaSistemaGauss(Precisione, Matrice, BMatrice, XMatrice, 0)
            ' Being ByRef, the caller's array variable is replaced by XMatrice, so the caller sees
            ' the solution in indices 1 to 4.
            Coeffc = XMatrice
        Catch ex As Exception

            MostraErrore(ex, "Calcolo Coefficienti")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    '''     Restituisce il Coefficiente di influenza del rapporto di Traasmissione espresso in formato 
    '''     Tabellare 
    ''' </summary>
    ''' <param name="RapTrasm">Rappporto di Trasmissione</param>
    ''' <returns>Coefficente.</returns>
    Friend Function Coeff_C4(ByVal RapTrasm As Single, ByVal TipoCinghia As String) As Single
        Dim C4 As Single
        Dim Gamm As Single = Gamma(TipoCinghia)
        Dim Base As Single = RapTrasm
        ' The ratio is used as given here, not inverted below 1 as in Coeff_FB.
        C4 = (2 / (1 + Base ^ (1 / Gamm))) ^ Gamm

        Return C4
    End Function
    ''' <summary>
    '''     Restituisce il Coefficiente  di funzione del Rapporto di Trasmissione in formato Tabellare
    ''' </summary>
    ''' <param name="RapTrasm">Rappporto di Trasmissione</param>
    ''' <returns>Coefficente.</returns>
    Friend Function Coeff_FB(ByVal RapTrasm As Single) As Single
        Dim FB As Single
        Dim Rk As Single = RapTrasm
        If Rk < 1 Then Rk = 1 / Rk
        ' FB keeps 0 when no case matches, which only a negative ratio reaches after inversion; a
        ' ratio of 0.5 inverts to 2 and gives 1.13.
        FB = 0
        ' Each range starts where the one before ends and the first match wins, so a ratio such
        ' as 1.5625 falls in no gap.
        Select Case Rk
            Case 1 To 1.019
                FB = 1
            Case 1.019 To 1.032
                FB = 1.01
            Case 1.032 To 1.055
                FB = 1.02
            Case 1.055 To 1.081
                FB = 1.03
            Case 1.081 To 1.109
                FB = 1.04
            Case 1.109 To 1.142
                FB = 1.05
            Case 1.142 To 1.178
                FB = 1.06
            Case 1.178 To 1.222
                FB = 1.07
            Case 1.222 To 1.274
                FB = 1.08
            Case 1.274 To 1.34
                FB = 1.09
            Case 1.34 To 1.429
                FB = 1.1
            Case 1.429 To 1.562
                FB = 1.11
            Case 1.562 To 1.814
                FB = 1.12
            Case 1.814 To 2.948
                FB = 1.13
            Case Is > 2.948
                FB = 1.14
        End Select

        Return FB
    End Function

    ''' <summary>
    '''     Restituisce la potenza di Base Funzione dipendente dal Rapporto di Trasmissione in formato Tabellare
    ''' </summary>
    ''' <param name="NumeroGiri">Numero Giri in giri/min</param>
    ''' <param name="Diametro">Diametro Minore della puleggia relativa al Tipo di cinghia in uso</param>
    ''' <param name="RappTrasm">Rapporto di trasmissione Giri Corretti</param>
    ''' <returns>Potenza base dipendente dal Tipo di Cinghia espressa in W (Watt)</returns>
    Private Function AbakPotenzaBase(ByVal TipoCinghia As String, ByRef NumeroGiri As Single, ByRef Diametro As Single, ByVal RappTrasm As Single) As Single

        Dim A, B, C As Single
        Dim PotenzaBase As Single = 0

        A = 0
        B = 0
        C = 0
        Dim Fb As Single = Coeff_FB(RappTrasm)
        Dim Ns As Single = NumeroGiri
        ' Fb scales the diameter only in the B/Dk term; V1 still uses the plain diameter.
        Dim Dk As Single = Diametro * Fb

        Dim Ws As Single = VelocitaAngolare(Ns)

        Dim V1 As Single = Ws * Diametro / 2000

        Select Case TipoCinghia
            Case "Z"
                A = 0.34
                B = 10
                C = 0.64
            Case "A"
                A = 0.61
                B = 26.68
                C = 1.04
            Case "B"
                A = 1.08
                B = 69.8
                C = 1.78
            Case "C"
                A = 2.01
                B = 194.8
                C = 3.18
            Case "D"
                A = 4.29
                B = 690
                C = 6.48
            Case "E"
                A = 6.22
                B = 1294
                C = 9.59
            Case Else
                Return 0
        End Select
        ' Unknown belt types have already returned 0 through Case Else.
        PotenzaBase = ((A * V1 ^ -0.09) - (B / Dk) - (C * 0.0001 * V1 ^ 2)) * V1 * 0.7355

        Return PotenzaBase
    End Function


    ''' <summary>
    '''     Restituisce i Coefficienti di influenza delle condizioni del ramo Acquisiti in formato Tabellare 
    ''' </summary>
    ''' <param name="TipoCinghia">Codice che definisce il tipo di cinghia da usare ES Dentata "H" </param>
    ''' <param name="Coeff">Vettore di doppia dimensione che conterrà i Coefficienti </param>
    ''' <remarks>Effettua un Assegnazione per Riferimento</remarks>
    Private Sub ABAKCoefficientiUNI8990(ByVal TipoCinghia As String, ByRef Coeff() As Decimal)
        ' Fixed per-type values go into indices 1 to 4; an unknown type sets all four to -1, a
        ' marker a caller can test for.
        Select Case TipoCinghia
            Case "Z"
                Coeff(1) = 0.00023176425
                Coeff(2) = 0.0053032394
                Coeff(3) = 0.00000000000001
                Coeff(4) = 0.000019616073
            Case "A"
                Coeff(1) = 0.0006909
                Coeff(2) = 0.0196961
                Coeff(3) = 0.00000000000001088
                Coeff(4) = 0.0000831
            Case "B"
                Coeff(1) = 0.0010541
                Coeff(2) = 0.0440223
                Coeff(3) = 0.00000000000001976
                Coeff(4) = 0.0001209
            Case "C"
                Coeff(1) = 0.0016697
                Coeff(2) = 0.0952363
                Coeff(3) = 0.00000000000002956
                Coeff(4) = 0.0001911
            Case "D"
                Coeff(1) = 0.0030926
                Coeff(2) = 0.2854018
                Coeff(3) = 0.00000000000006408
                Coeff(4) = 0.0003392
            Case "E"
                Coeff(1) = 0.003883
                Coeff(2) = 0.472562
                Coeff(3) = 0.00000000000008871
                Coeff(4) = 0.0004256
            Case Else
                Coeff(1) = -1
                Coeff(2) = -1
                Coeff(3) = -1
                Coeff(4) = -1
        End Select
    End Sub

    Private Function AbakCalcolaPotenzaBaseUNI8980(ByVal TipoCinghia As String, ByRef NumeroGiri As Single, ByRef Diametro As Single) As Single
        Dim C1, C2, C3, C4 As Single
        Dim Db As Single = Diametro
        C1 = 0
        C2 = 0
        C3 = 0
        C4 = 0
        Dim Coeffc(4) As Decimal
        Dim Ws As Single = VelocitaAngolare(NumeroGiri)
        Dim V1 As Single = Ws * Db
        ' Coefficients come from the data-set lookup, not from ABAKCoefficientiUNI8990, and its
        ' Boolean result is ignored. With no single match Coeffc stays all zero, so the formula
        ' below gives 0.
        CoefficientiUNI8990(TipoCinghia, Coeffc)
        C1 = Coeffc(1)
        C2 = Coeffc(2)
        C3 = Coeffc(3)
        C4 = Coeffc(4)
        Dim V5 As Single = Ws * Db / 2000
        If V5 > 34 Then Return 0
        Return Db * Ws * ((C1 - C2 / Db - C3 * (Ws * Db) ^ 2 - C4 * Math.Log10(Ws * Db)))
    End Function


    ''' <summary>
    ''' Unlike AbakPotenzaBase this table also covers type "F" and has no transmission ratio factor.
    ''' </summary>
    Private Function AbakPotenzaBaseCicogn(ByVal TipoCinghia As String, ByRef NumeroGiri As Single, ByRef Diametro As Single) As Single
        Dim Ns As Single = NumeroGiri
        Dim Dk As Single = Diametro

        Dim A1 As Single = 0
        Dim B1 As Single = 0
        Dim C1 As Single = 0
        Dim D1 As Single = 0
        Dim E1 As Single = 0
        Dim A As Single = 0
        Dim B As Single = 0
        Dim C As Single = 0
        Dim Ws As Single = VelocitaAngolare(Ns)

        Dim V1 As Single = Ws * Diametro / 2000

        Select Case TipoCinghia
            Case "Z"
                A = 0.016874
                B = 0.4297
                C = 0.00000000075152
            Case "A"
                A = 0.03316
                B = 1.088
                C = 0.00000001161
            Case "B"
                A = 0.05185
                B = 2.273
                C = 0.00000001759
            Case "C"
                A = 0.1002
                B = 7.04
                C = 0.00000003326
            Case "D"
                A = 0.2205
                B = 26.62
                C = 0.00000007037
            Case "E"
                A = 3.17
                B = 49.47
                C = 0.00000009978
            Case "F"
                A = 0.52746
                B = 119
                C = 0.000000167
            Case Else
                Return 0
        End Select
        ' Same form as AbakPotenzaBase but with the plain diameter and no final factor. Unknown
        ' types give 0.
        Return ((A * V1 ^ -0.09) - (B / Dk) - (C * V1 ^ 2)) * V1
    End Function

    ''' <summary>
    ''' Types outside both lists reach End Function without a Return and get the Integer default 0;
    ''' ModuloElasticita behaves the same way.
    ''' </summary>
    Private Function Kappa(ByVal TipoCinghia As String) As Integer
        Select Case TipoCinghia
            Case "Z", "A", "B", "C", "D", "E"
                Return 39
            Case "SPZ", "SPA", "SPB", "SPC", "SPD", "SPE"
                Return 48
        End Select
    End Function

    Private Function Gamma(ByVal TipoCinghia As String) As Single
        Select Case TipoCinghia
            Case "Z", "A", "B", "C", "D", "E"
                Return 0
            Case "SPZ", "SPA", "SPB", "SPC", "SPD", "SPE"
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Reference lengths exist only for Z to E; any other type gives 0, which Coeff_CL would turn
    ''' into an infinite factor.
    ''' </summary>
    Private Function CLungRiferimento(ByVal Tipocinghia As String) As Integer
        Dim ret As Integer = 0
        Select Case Tipocinghia
            Case "Z"
                ret = 1346
            Case "A"
                ret = 1676
            Case "B"
                ret = 2286
            Case "C"
                ret = 3658
            Case "D"
                ret = 6096
            Case "E"
                ret = 7239
        End Select

        Return ret
    End Function

    Private Function ModuloElasticita(ByVal TipoCinghia As String) As Integer
        Select Case TipoCinghia
            Case "Z", "A", "B", "C", "D", "E"
                Return 80
            Case "SPZ", "SPA", "SPB", "SPC", "SPD", "SPE"
                Return 140

        End Select
    End Function

    Private Sub AbakDatiCinghia(ByVal TipoCinghia As String, ByRef Area As Single, ByRef Altezza As Single, ByRef MassaLineica As Single, ByRef Dminimo As Integer)
        Dim Beta As Integer = 20
        Dim Bmin As Integer = 0
        Dim BMax As Single = 0
        Dim Amin As Single = 0
        Dim Amax As Single = 0
        Dim massa As Single = 0
        Dim dmin, dmax As Integer
        dmin = 0
        dmax = 0
        ' An unknown type leaves all sizes at 0, Dminimo included.
        Select Case TipoCinghia
            Case "Z"
                Bmin = 10
                BMax = 6
                Amax = 8.5
                massa = 0.08
                dmin = 40
                dmax = 150
            Case "A"
                Bmin = 13
                BMax = 8
                Amax = 11
                massa = 0.12
                dmin = 71
                dmax = 212
            Case "B"
                Bmin = 17
                BMax = 11
                Amax = 14
                massa = 0.19
                dmin = 112
                dmax = 280
            Case "C"
                Bmin = 22
                BMax = 14
                Amax = 19
                massa = 0.32
                dmin = 180
                dmax = 450
            Case "D"
                Bmin = 32
                BMax = 19
                Amax = 27
                massa = 0.67
                dmin = 300
                dmax = 900
            Case "E"
                Bmin = 38
                BMax = 25
                Amax = 32
                massa = 0
                dmin = 450
                dmax = 1250
        End Select
        ' With β = 20°, tan β ≈ 0.364: for "Z", Amin = 10 − 2·6·0.364 ≈ 5.63, Altezza = 6 −
        ' 1.5/0.728 ≈ 3.94 and Area = (5.63 + 10)·6/2 ≈ 46.9.
        Amin = CType((Bmin - (2 * BMax * Math.Tan(Math.PI * Beta / 180))), Single)
        Altezza = CType((BMax - (Bmin - Amax) / (2 * Math.Tan(Math.PI * Beta / 180))), Single)
        Area = CType(((Amin + Bmin) * BMax / 2), Single)
        MassaLineica = massa
        ' Only dmin is passed back; dmax is set per type but not returned.
        Dminimo = dmin
    End Sub

    Private Function AbakRapportoTrasmissione() As Single
        Dim RapportoTrasmissione As Single
        RapportoTrasmissione = 1
        If FrmCalcolaCinghie.TxtRapportoTrasm.Text = "" Then
            RapportoTrasmissione = 1
        Else
            ' Convert.ToSingle parses with the current culture, so the decimal separator follows
            ' the user's locale, and text that is not a number throws, with no handler here.
            RapportoTrasmissione = Convert.ToSingle(FrmCalcolaCinghie.TxtRapportoTrasm.Text)
        End If
        Return RapportoTrasmissione
    End Function

#End Region
End Module
