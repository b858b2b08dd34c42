''' <summary>
''' Solves linear systems stored 1-based, with index 0 ignored. CalcolaSistema wraps
''' CalcolaSistemaGauss, which eliminates on the module-level augmented matrix AM, pivoting through
''' Pivotizza, and back-substitutes into XM. CalcolaSistemaCholesky solves by iteration on a local
''' copy. XM is passed ByVal, but as an array the caller sees the solution.
''' </summary>
Module VbCalcoliMatriciali

    Private AM(2, 2) As Decimal
    Private RM(2) As Decimal
    Private sM(2, 2) As Double
    Private LM(2, 2) As Double
    Private UM(2, 2) As Double

    Private YM(2) As Double
    Private X(2) As Double

    ''' <summary>
    ''' Errors escaping CalcolaSistemaGauss, including any raised inside its own handler, end here
    ''' with Stato set to -1.
    ''' </summary>
    Sub CalcolaSistema(ByVal P As Double, ByVal CF(,) As Decimal, ByVal TN() As Decimal, ByVal XM() As Decimal, Optional ByRef Stato As Integer = 0)
        On Error GoTo L0
        CalcolaSistemaGauss(P, CF, TN, XM, Stato)
        Exit Sub
L0: Stato = -1
    End Sub


    Sub CalcolaSistemaGauss(ByVal P As Double, ByVal CF(,) As Decimal, ByVal TN() As Decimal, ByVal XM() As Decimal, Optional ByRef Stato As Integer = 0)
        Dim StatoPivot As Integer
        On Error GoTo L0
        Dim I As Integer, K As Integer, J As Integer, N6 As Integer
        Dim S As Double

        ' The size comes from TN's upper bound, so CF must be at least N6 by N6.
        N6 = UBound(TN)
        ReDim AM(N6, N6 + 1), RM(N6)

        For I = 1 To N6
            For J = 1 To N6
                AM(I, J) = CF(I, J)
            Next J
            AM(I, N6 + 1) = TN(I)
        Next I
        ' Pivotizza gets AM ByVal, yet its row swaps act on this same array. With N6 = 0 it
        ' reports -2 and the method exits leaving Stato as passed.
        Pivotizza(1, 1, AM, StatoPivot)

        If StatoPivot < 0 Then Exit Sub

        'Mette a zero gli elementi della colonna sotto al Pivot AM(I,I)

        ' FASE SISTEMAZIONE

        For I = 1 To N6 - 1
            For J = I + 1 To N6
                If AM(J, I) = 0 Then
                    AM(J, I) = 0
                Else
                    ' The multiplier overwrites the eliminated entry, which back substitution
                    ' never reads. E.g. rows [4,3|7] and [2,1|3] give 0.5, turning row 2 into
                    ' [0.5,-0.5|-0.5].
                    AM(J, I) = AM(J, I) / AM(I, I)
                End If
            Next J
            For J = I + 1 To N6
                For K = I + 1 To N6 + 1
                    AM(J, K) = AM(J, K) - AM(I, K) * AM(J, I)
                Next K
            Next J
            ' Swapping whole equations keeps the unknowns in order, so XM needs no remapping.
            Pivotizza(I + 1, I + 1, AM, StatoPivot)

        Next I

        ' Ricerca ultima soluzione
        For I = N6 To 1 Step -1
            S = 0
            For J = N6 To I + 1 Step -1
                S = S + AM(I, J) * XM(J)
            Next J

            ' In the example XM(2) = -0.5 / -0.5 = 1 and XM(1) = (7 - 3) / 4 = 1. A zero pivot
            ' raises a Decimal division error, caught at L0.
            XM(I) = (AM(I, N6 + 1) - S) / AM(I, I)
        Next I


        Stato = 1
        Exit Sub
L0:
        Stato = -1
        VBInizio.ShowError()
        For I = 1 To N6
            For J = 1 To N6

            Next J
        Next I

    End Sub



    Sub CalcolaSistemaCholesky(ByVal P As Double, ByVal CF(,) As Double, ByVal TN() As Double, ByVal XM() As Double, ByRef Stato As Integer)
        On Error GoTo L2
        Dim I As Integer, Imax As Integer, J As Integer, N6 As Integer, Somma As Double
        Dim MCOEF(,) As Object, MK(,) As Object, MY(,) As Object, ML(,) As Object, MV() As Object
        Dim K As Integer, L As Integer, D As Double

        N6 = UBound(TN)

        ReDim MCOEF(N6, N6 + 1), MK(N6, N6), MY(N6, N6)
        ReDim ML(N6, N6), MV(N6)

        P = 0.000003
        ' carica i coefficienti del sistema

        For I = 1 To N6
            For J = 1 To N6
                MCOEF(I, J) = CF(I, J)
            Next J
            MCOEF(I, N6 + 1) = TN(I)
        Next I
        GoTo 100

        ' decomposizione LU

        For I = 1 To N6
            Somma = 0
            For J = 1 To I - 1
                Somma = Somma + MK(I, J) ^ 2
            Next J
            MK(I, I) = (MCOEF(I, I) - Somma) ^ (1 / 2)

            For K = 1 To N6
                Somma = 0
                For L = 1 To I - 1
                    Somma = Somma + MK(I, L) * MK(K, L)
                Next L
                MK(K, I) = (MCOEF(I, K) - Somma) / MK(I, I)
            Next K
        Next I

        ' determinante
        D = 1
        For I = 1 To N6
            D = D * MK(I, I)
        Next I

        ' esecuzione della sostituzione in avanti
        For I = 1 To N6
            Somma = 0
            For J = 1 To I - 1
                Somma = Somma + MK(I, J) * MV(J)
            Next J
            MV(I) = (MCOEF(I, N6 + 1) - Somma) / MK(I, I)
        Next I

        ' esecuzione della sostituzione all'indietro
        For I = N6 To 1 Step -1
            Somma = 0
            For J = I + 1 To N6
                Somma = Somma + MK(I, J) * XM(J)
            Next J
            XM(I) = (MV(I) - Somma) / MK(I, I)
        Next I
        Exit Sub



100:    ' inizializzazione
        ' Starting guess: XM(1) is forced to 1; other unknowns keep the caller's values.
        XM(1) = 1
        Imax = 30
        J = 1
        K = 0
        P = 0.00000000001
        ReDim X(N6)


        For I = 1 To N6
            XM(I) = XM(I)
        Next I

        D = MCOEF(1, 1)
        For I = 1 To N6 + 1
            ' Dividing the whole first equation, right-hand side included, by its diagonal leaves
            ' the solution unchanged.
            MCOEF(1, I) = MCOEF(1, I) / D
        Next I


        ' Runs until every unknown meets the tolerance (K = N6) or J reaches Imax; J starts at 1,
        ' so at most 29 sweeps.
        While J < Imax And K < N6

            For I = 1 To N6
                X(I) = MCOEF(I, N6 + 1)

                For L = 1 To I - 1
                    ' Earlier unknowns use this sweep's values in X, later ones the previous
                    ' sweep's XM, as in Gauss-Seidel.
                    X(I) = X(I) - MCOEF(I, L) * X(L)
                Next L

                For L = I + 1 To N6
                    X(I) = X(I) - MCOEF(I, L) * XM(L)
                Next L

                X(I) = X(I) / MCOEF(I, I)
            Next I

            K = 0
            For I = 1 To N6
                ' An unknown is settled when its change is within P times its new value, e.g.
                ' 2e-11 for X(I) = 2; a new value of 0 needs an exact match.
                If Math.Abs(X(I) - XM(I)) <= Math.Abs(P * X(I)) Then K = K + 1
            Next I

            For I = 1 To N6
                XM(I) = X(I)
            Next I

            J = J + 1
        End While
        ' Stato is 1 whether the loop ended by convergence or by the sweep cap.
        Stato = 1
        Exit Sub
' Trapped errors, such as CF smaller than N6 by N6, give -1 with no message shown.
L2: Stato = -1
        Exit Sub
    End Sub


    ''' <summary>
    ''' Moves to row RigaIN the row at or below it with the largest absolute value in column
    ''' ColonnaIN, swapping columns 1 to C; ties keep the upper row. Stato becomes -1 or -2 for
    ''' indexes out of range and is otherwise left as passed.
    ''' </summary>
    Sub Pivotizza(ByVal RigaIN As Double, ByVal ColonnaIN As Double, ByVal AM(,) As Decimal, Optional ByRef Stato As Integer = 0)
        Dim R As Integer, C As Integer
        Dim AP As Integer, IND As Integer
        Dim RG As Double

        R = UBound(AM, 1) : C = UBound(AM, 2)
        'controllo Variabili
        If RigaIN < 1 Or ColonnaIN < 1 Then
            Stato = -1
        ElseIf RigaIN > R Or ColonnaIN > C Then
            Stato = -2
        End If

        If Stato < 0 Then Exit Sub
        IND = 1
        Dim V As Decimal = Math.Abs(AM(RigaIN, ColonnaIN))
        IND = CInt(RigaIN)

        For RG = RigaIN To R - 1
            Dim App As Decimal = Math.Abs(AM(RG + 1, ColonnaIN))

            If App <= V Then Continue For

            IND = CInt(RG + 1)
            V = App
        Next RG

        If IND <= RigaIN Then Exit Sub
        ' Eseguo lo Scambio tra le righe RigaIN e IND
        For AP = 1 To C
            Dim T As Decimal = AM(RigaIN, AP) : AM(RigaIN, AP) = AM(IND, AP) : AM(IND, AP) = T
        Next AP

    End Sub

End Module
