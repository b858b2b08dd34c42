''' <summary>
''' Starts the program and holds its shared settings and helpers. Main records the decimal
''' separator, checks that the belt database can be opened, loads the belt tables into the shared
''' dataset, then shows two dialogs one after the other. The settings helpers read, update and
''' delete the archive paths under the RegSezione and RegApplicazione keys. The message helpers show
''' errors in message boxes and status text on the first panel of FRmInizio's status bar.
''' </summary>
Module VBInizio
    ''' <summary>
    ''' Character code of the current culture's decimal separator. SepC holds the other of '.' (46)
    ''' and ',' (44), so with an Italian ',' Sep is 44 and SepC is 46.
    ''' </summary>
    Friend Sep As Integer
    Friend SepC As Integer
    Friend RegSezione As String = "ProgrammiEvdaDor"
    Friend RegApplicazione As String = "CalcoliMeccanici"
    Friend DataBaseDatiCinghie As String = ""
    Friend CartellaArchivi As String = ""
    Friend ConnessioneDatiMeccanica As String = ""
    Friend ConnessioneDatiCinghia As String = ""

    'definizione delle variabili generali di programma
    Friend FattoreDiServizio As Single = 1 ' Fattore di servizio è 1 come standard

    'Dichiarazioni delle variabili per la gestione delle date
    Friend DataOggi As Date = Date.Today
    Friend DataCorrente As Date = Date.Today
    Friend DataFiltro As Date = Date.Today

    Friend DeltaPercNG As Single = 1.0
    ''' <summary>
    ''' Integer field, so the 2.0 literal is stored as 2.
    ''' </summary>
    Friend DeltaPercInt As Integer = 2.0


    Private FlagMemorizzaArchivi As Boolean = False

    
    Public Sub Main()
        'Istruzioni normali nel sub Main

        Separatore_Decimale()

        ' A False result ends the program before anything is loaded, so CaricaDatiCinghie only
        ' runs once the connection string has been set and a test open has succeeded.
        If ApreDatabase() = False Then
            MsgBox("Impossibile trovare l'archivio DatiCinghie", vbCritical, "Errore Archivi")
            End
        End If

        CaricaDatiCinghie()

        ' ShowDialog is modal, so FRmInizio only appears after FRMAvvioCalcoli closes, and Main
        ' returns when FRmInizio closes.
        FRMAvvioCalcoli.ShowDialog()

        FRmInizio.ShowDialog()

    End Sub

    Public Sub MsgBar(ByRef rsMsg As String, Optional ByRef rPauseFlag As Short = 0)
        ' An empty message resets the panel to "Pronto". A pause flag of -1 appends a wait notice,
        ' so "Calcolo" becomes "Calcolo, attendere...".
        If Len(rsMsg) = 0 Then
            FRmInizio.BarraStato.Panels(0).Text = "Pronto"
        ElseIf rPauseFlag = -1 Then
            FRmInizio.BarraStato.Panels(0).Text = rsMsg & ", attendere..."
        Else
            FRmInizio.BarraStato.Panels(0).Text = rsMsg
        End If
    End Sub

    Public Sub MostraErrore(ByVal ex As Exception, ByVal Posizione As String)
        Dim sPosizione As String = ""

        ' An empty position falls back to a generic caption for the message box.
        If Posizione = "" Then
            sPosizione = "Errore Generale "
        Else
            sPosizione = Posizione
        End If

        MsgBox(ex.Message, vbCritical, sPosizione)

    End Sub

    Public Sub ShowError()
        ' Visualizza un messaggio con un messaggio di presentazione personalizzato, il
        ' testo dell'errore vero e proprio e il numero di errore.
        Dim messaggio As String
        messaggio = "Si è verificato il seguente errore:" & vbTab & vbCr & vbCr
        ' Reads the global Err object, so this must be called from an On Error handler before Err
        ' is cleared. With no error it shows only "Numero: 0".
        If Err.Number > 0 Then
            messaggio = messaggio & ErrorToString() & vbCr
        End If
        messaggio = messaggio & "Numero: " & Err.Number
        Beep()
        MsgBox(messaggio, vbOKOnly)
    End Sub

    Private Function ApreDatabase() As Boolean
        'Apre Database
        If DataBaseDatiCinghie = "" Then
            DataBaseDatiCinghie = "DatiCinghie.mdb"
        End If


        Try
            ' apre il database del cliente
            Dim Ruolo As String = "MDB" 'cliente'
            Call ImpostaStringaPerConnessione(Ruolo, DataBaseDatiCinghie, ConnessioneDatiCinghia, "")


            ' The connection takes its string from My.Settings, not from ConnessioneDatiCinghia.
            CnCinghie.ConnectionString = My.Settings.DatiCinghieConnectionString

        Catch exp As Exception
            MostraErrore(exp, "Connessione database cinghie")
            Return False

        End Try

        ' Opening is only a test. Finally closes the connection on success as well, so later loads
        ' open it again themselves.
        Try
            CnCinghie.Open()
        Catch exp As Exception
            MostraErrore(exp, "Connessione database cinghie")
            Return False

        Finally
            CnCinghie.Close()
        End Try

        Return True
    End Function


    Sub LeggeSettaggio()
        ' Legge i riferimenti del database
        Dim Valore, NomeDOS, Strutt As String       'Nome Archivio in MAIUSCOLO Minuscolo e Struttura Campo
        On Error GoTo LeggeSettaggioErr

        ' The stored path is read from the settings only when FlagMemorizzaArchivi is True.
        ' Otherwise AggiornaSettaggio is called straight away with the current path.
        If FlagMemorizzaArchivi = True Then

            DataBaseDatiCinghie = GetSetting(RegSezione, RegApplicazione, "DataBaseDatiCinghie", "")

            NomeDOS = "DatiCinghie.Mdb"
            Strutt = "DataBaseDatiCinghie"
            ' Dir returns an empty name when the path does not exist, so a missing file fails the
            ' comparison and leads to AggiornaSettaggio.
            Valore = UCase(Dir(DataBaseDatiCinghie))
            If Valore <> NomeDOS.ToUpper Then
                Call AggiornaSettaggio(DataBaseDatiCinghie, NomeDOS, CartellaArchivi, Strutt)
                If CartellaArchivi > "" Then
                    SaveSetting(RegSezione, RegApplicazione, "CartellaArchivi", CartellaArchivi)
                    DataBaseDatiCinghie = GetSetting(RegSezione, RegApplicazione, "DataBaseDatiCinghie", "")
                End If
            End If
        Else
            Dim Valore2 As String = ""

            Strutt = "DatiCinghie.Mdb"
            NomeDOS = "DataBaseDatiCinghie"
            Call AggiornaSettaggio(DataBaseDatiCinghie, Strutt, CartellaArchivi, NomeDOS)
            Valore = UCase(Dir(DataBaseDatiCinghie))
            If Valore <> Strutt.ToUpper Then
                Call AggiornaSettaggio(Valore2, Strutt, CartellaArchivi, NomeDOS)
            End If
        End If
        Exit Sub

LeggeSettaggioErr:
        ShowError()
        ' Resume Next continues after the failing statement, so one error does not stop the
        ' remaining steps.
        Resume Next

    End Sub

    Public Sub CancellaSettaggio()
        ' Elimina i Riferimenti Archivi
        On Error GoTo CancellaSettaggioErr

        DeleteSetting(RegSezione, RegApplicazione, "DataBaseDatiMeccanica")
        DeleteSetting(RegSezione, RegApplicazione, "DataBaseDatiCinghie")

        Exit Sub
CancellaSettaggioErr:
        ShowError()
        Resume Next
    End Sub

    Function NomeInMinuscolo(DatoIn As String, Flag As Integer, Stato As Integer) As String
        'Modifica della stringa di in maiuscolo , minuscolo o MaiuscoliMinuscoli
        Stato = "-1" ' inizializz STATO ai valore iniziale
        If DatoIn = "" Then Stato = -1 : Return ""

        ' Input is lowered and trimmed first, so Flag 3 returns the trimmed upper-case text. Any
        ' Flag other than 1, 2 or 3 falls through and returns Nothing.
        DatoIn = DatoIn.ToLower.Trim

        If Flag = 1 Then 'minuscolo
            Stato = 0
            Return DatoIn
        ElseIf Flag = 2 Then
            'MaiscoliMinuscoli
            Dim culture As Globalization.CultureInfo
            Dim t As Globalization.TextInfo
            culture = New Globalization.CultureInfo("it-IT")
            t = culture.TextInfo
            ' ToTitleCase with the Italian culture capitalises each word, e.g. "ruota dentata"
            ' becomes "Ruota Dentata".
            Return t.ToTitleCase(DatoIn)

        ElseIf Flag = 3 Then
            'maiuscolo
            Return DatoIn.ToUpper

        End If
    End Function

    Sub Separatore_Decimale()
        Sep = Asc(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator)

        ' If the separator is neither '.' nor ',', SepC keeps its previous value, which is 0 at
        ' start.
        If Sep = 46 Then
            SepC = 44
        ElseIf Sep = 44 Then
            SepC = 46
        End If

    End Sub

End Module
