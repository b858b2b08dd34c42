''' <summary>
''' Lets the user pick a motor type, belt type, duty class and daily hours from four combo boxes,
''' and turns those choices into a service factor for V-belts. While the motor or duty combo has
''' focus, a label explains the machines each choice covers, and leaving any combo clears that
''' label. A text change in the focused combo builds a three-digit code: duty index, then hours
''' index, then a 0/1 motor group. The code is looked up in a fixed table. The factor is shown on
''' this form and copied into FrmCalcolaCinghie.
''' </summary>
Public Class FrmFattoreServizio
    Private Sub CmdChiude_Click(sender As Object, e As EventArgs) Handles CmdChiude.Click
        Me.Close()
    End Sub

    Private Sub FrmFattoreServizio_Load(sender As Object,
                                        e As EventArgs) Handles MyBase.Load
        ' Setting these indexes raises the combos' change events during Load, so the label ends up
        ' showing the text for duty index 0. CambiaIndice returns early here because no combo has
        ' focus yet, so the factor is not computed until the user changes a combo.
        CmbTipoMotore.SelectedIndex = 0
        CmbTipoCinghie.SelectedIndex = 0
        CmbTipoServizio.SelectedIndex = 0
        CmbOreServizio.SelectedIndex = 0

    End Sub

    Private Sub CmbTipoMotore_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbTipoMotore.SelectedIndexChanged
        Dim Indice As Integer
        Dim StringaMessaggio As String
        ' Read late-bound from sender, which is always CmbTipoMotore because this handler is wired
        ' only to that control.
        Indice = sender.SelectedIndex
        StringaMessaggio = ""
        ' Indexes 4, 5 and 7 have no case, so for those the label is set to the empty string.
        Select Case Indice
            Case 0
                StringaMessaggio = "Motori a corrente alternata:" & vbCrLf
                StringaMessaggio &= "a coppia normale," & vbCrLf
                StringaMessaggio &= "a gabbia di scoiattolo," & vbCrLf
                StringaMessaggio &= "sincrono. "
            Case 1
                StringaMessaggio = "Motori a corrente continua:" & vbCrLf
                StringaMessaggio &= "eccitazione in parallelo."
            Case 2
                StringaMessaggio = "Motori a corrente alternata:" & vbCrLf
                StringaMessaggio &= "ad alta coppia," & vbCrLf
                StringaMessaggio &= "ad alto scorrimento," & vbCrLf
                StringaMessaggio &= "monofasi," & vbCrLf
                StringaMessaggio &= "rotore avvolto," & vbCrLf
                StringaMessaggio &= "a collettore."
            Case 3
                StringaMessaggio = "Motori a corrente continua:" & vbCrLf
                StringaMessaggio &= "eccitazione in serie e composita."

            Case 6
                StringaMessaggio = "Motori monocilindrici con :" & vbCrLf
                StringaMessaggio &= "innesto diretto," & vbCrLf
                StringaMessaggio &= "o con controalbero."
        End Select
        EtiSpiegazione.Text = StringaMessaggio

    End Sub

    ''' <summary>
    ''' Also wired to Enter, so focusing the combo shows the text for the current choice before
    ''' anything is changed.
    ''' </summary>
    Private Sub CmbTipoServizio_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbTipoServizio.SelectedIndexChanged, CmbTipoServizio.Enter
        Dim Indice As Integer
        Dim StringaMessaggio As String

        Indice = sender.SelectedIndex
        StringaMessaggio = ""
        Select Case Indice
            Case 0
                StringaMessaggio = "Pompe centrifughe e compressori," & vbCrLf
                StringaMessaggio &= "convogliatrici a nastro (materiali leggeri)" & vbCrLf
                StringaMessaggio &= "ventilatori e pompe fino 7,5 kW "
            Case 1
                StringaMessaggio = "Cesoie per lamiere, presse," & vbCrLf
                StringaMessaggio &= "convogliatrici a nastro ed a catena," & vbCrLf
                StringaMessaggio &= "setacci (materiale pesante), gruppi generatori," & vbCrLf
                StringaMessaggio &= "macchine utensili, impastatrici," & vbCrLf
                StringaMessaggio &= "lavatrici(industriali, presse tipografiche," & vbCrLf
                StringaMessaggio &= "ventilatori e pompe oltre i 7,5 kW "
            Case 2
                StringaMessaggio = "Mulino a martelli, compressori a stantuffo," & vbCrLf
                StringaMessaggio &= "convogliatori a nastro di forte portata," & vbCrLf
                StringaMessaggio &= "montacarichi, macchine per l'industria tessile," & vbCrLf
                StringaMessaggio &= "macchine continue per l'industria cartaria," & vbCrLf
                StringaMessaggio &= "pompe per drenaggio, seghe alternative."
            Case 3
                StringaMessaggio = "Mulini ad alta potenza, frantoi da pietre," & vbCrLf
                StringaMessaggio &= "calandre, mescolatori, " & vbCrLf
                StringaMessaggio &= "macchine scavatrici, draghe" & vbCrLf
        End Select
        EtiSpiegazione.Text = StringaMessaggio


    End Sub

    ''' <summary>
    ''' Clearing on Leave keeps an explanation visible only while one of the four combos has focus.
    ''' </summary>
    Private Sub LasciaControllo(sender As System.Object, e As System.EventArgs) _
        Handles CmbTipoServizio.Leave,
                 CmbOreServizio.Leave,
                 CmbTipoMotore.Leave,
                 CmbTipoCinghie.Leave
        EtiSpiegazione.Text = ""
        Return
    End Sub

    ''' <summary>
    ''' Enter keeps the choice: under Mono its key press in a combo's text clears SelectedIndex.
    ''' </summary>
    Private Sub Combo_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbTipoServizio.KeyDown, CmbOreServizio.KeyDown, CmbTipoMotore.KeyDown, CmbTipoCinghie.KeyDown
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True
    End Sub

    Private Sub CambiaIndice(sender As System.Object,
                             e As System.EventArgs) _
        Handles CmbTipoServizio.TextChanged,
                CmbOreServizio.TextChanged,
                CmbTipoMotore.TextChanged,
                CmbTipoCinghie.TextChanged
        Dim IndiceMotore As String
        Dim IndiceOre As String
        Dim IndiceTipoServizio As String
        Dim Codice As String

        ' Ignores changes to a combo without focus, such as the assignments made in Load.
        If sender.focused = False Then
            Exit Sub
        End If
        IndiceMotore = "0"
        ' The table keys expect duty (0-3) first and hours (0-2) second.
        IndiceTipoServizio = CmbTipoServizio.SelectedIndex.ToString
        IndiceOre = CmbOreServizio.SelectedIndex.ToString
        ' Folds the eight motor kinds into two groups. Group 0 covers normal-torque AC, shunt DC,
        ' multi-cylinder engines and turbines. Group 1 covers high-torque AC, series DC,
        ' single-cylinder engines and steam engines. An index outside 0-7 keeps the default "0".
        Select Case CmbTipoMotore.SelectedIndex
            Case 0      'Elettrici corrente alternata coppia normale
                IndiceMotore = "0"
            Case 1      'Elettrici corrente continua eccitazione parallelo
                IndiceMotore = "0"
            Case 2      'Elettrici corrente  alternata alta coppia
                IndiceMotore = "1"
            Case 3      'Elettrici corrente continua eccitazione serie
                IndiceMotore = "1"
            Case 4      ''Termici pluricilindrici
                IndiceMotore = "0"
            Case 5      ''Turbine a gas o a vapore
                IndiceMotore = "0"
            Case 6      ''Termici monocilindrici
                IndiceMotore = "1"
            Case 7      ''Motrici a vapore
                IndiceMotore = "1"

        End Select
        ' Example: duty index 1, hours index 2 and motor index 2 (group 1) give "1"+"2"+"1" =
        ' "121", which the table maps to 1.4. A combo with no selection contributes "-1", so the
        ' code no longer matches any table entry.
        Codice = IndiceTipoServizio & IndiceOre & IndiceMotore
        EtiFatServTrapezie.Text = AggiornaFattoreTrapezie(Codice).ToString
        ' Writes into the default instance of FrmCalcolaCinghie, so the factor reaches that form
        ' without a reference being passed.
        FrmCalcolaCinghie.TxtFattoreServizio.Text = EtiFatServTrapezie.Text
        Return


    End Sub

    ''' <summary>
    ''' Each digit of the code adds to the factor: "000" gives 1.0 and "321" gives 1.8. Select Case
    ''' takes the first Case that lists the code. Any code not listed, including those built from an
    ''' unselected combo, returns the starting value 0.
    ''' </summary>
    Private Function AggiornaFattoreTrapezie(Codice As String) As Single
        Dim ValoreFattore As Single
        ValoreFattore = 0.0!
        Select Case Codice
            Case "000"
                ValoreFattore = 1.0!
            Case "010", "001", "100"
                ValoreFattore = 1.1!
            Case "020", "011", "110", "101", "200"
                ValoreFattore = 1.2!
            Case "021", "120", "111", "210", "300"
                ValoreFattore = 1.3!
            Case "121", "220", "201", "310"
                ValoreFattore = 1.4!
            Case "211", "310", "301", "320"
                ValoreFattore = 1.5!
            Case "221", "311"
                ValoreFattore = 1.6!
            Case "321"
                ValoreFattore = 1.8!

        End Select
        Return ValoreFattore
    End Function
    ''' <summary>
    ''' FatoreDenti starts at 1, and every Case that matches first also assigns 1. The Integer is
    ''' widened to Single on return.
    ''' </summary>
    Private Function AggiornaFattoreSincrone(Codice As String) As Single
        Dim FatoreDenti As Integer
        FatoreDenti = 1
        Select Case Codice
            Case "000"
                FatoreDenti = 1
            Case "001"
                FatoreDenti = 1
            Case "002"
                FatoreDenti = 1
            Case "003"
                FatoreDenti = 1
            Case "004"
                FatoreDenti = 1
            Case "001"
                FatoreDenti = 2
            Case "002"
                FatoreDenti = 2
            Case "003"
                FatoreDenti = 2
            Case "004"
                FatoreDenti = 2


            Case Else
        End Select
        Return FatoreDenti
    End Function

    Private Sub CmdInserisci_Click(sender As Object, e As EventArgs) Handles CmdInserisci.Click

    End Sub
End Class
