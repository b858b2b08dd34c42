' Finds file-based databases and prepares access to them through Jet OLE DB. AggiornaSettaggio
' looks for the named database in several places in turn: first the given path, then the startup
' folder or its "archivi" subfolder, and finally a file dialog opened through TrovaArchivi. It
' stores the path it finds with SaveSetting. The other routines build connection strings or
' bracketed SQL prefixes, read a table's column schema, and give an adapter generated update,
' delete and insert commands.
Imports System.Data.OleDb
Module VbArchivi
    Public Sub TrovaArchivi(ByRef CartellaDatabase As String, _
            ByRef Archivio As String, _
            ByVal TipoArchivio As String, _
            ByRef Database As String, _
            Optional ByRef Stato As Integer = 0)
        Dim ArchivioRichiesto As String
        Dim PosizioneUltimaBarra As Int16

        ' The requested name is kept here because Archivio can be overwritten further down.
        ArchivioRichiesto = Archivio
        ' Stato starts at 10, so a caller's "Stato > 0" test passes unless a -1 branch below runs.
        ' An exception caught below also leaves it at 10.
        Stato = 10
        If CartellaDatabase = "" Then
            'ricerca nella directory base 
            CartellaDatabase = Application.StartupPath
        End If
        Dim SchermoApero As New OpenFileDialog()
        Try
            With SchermoApero
                .Title = "Fornire la posizione del file " & Archivio
                .Filter = TipoArchivio
                .InitialDirectory = CartellaDatabase
                .FileName = Archivio
                .Multiselect = False
                .ShowReadOnly = True
                .DefaultExt = TipoArchivio
                ' A cancelled dialog keeps the preset name, so it is refused here.
                If .ShowDialog() <> DialogResult.OK Then Stato = -1 : Exit Sub
                If .FileName = "" Then
                    Stato = -1
                End If
                ' This is a case-insensitive suffix test. For example, a request for "dati.mdb"
                ' matches a chosen file "C:\X\DATI.MDB". If the requested name is empty, both
                ' sides are empty and any file matches.
                If Right$(UCase$(.FileName), Len(ArchivioRichiesto)) = UCase$(ArchivioRichiesto) Then
                    Database = .FileName
                    PosizioneUltimaBarra = CShort(Database.LastIndexOf("\"))
                    CartellaDatabase = Database.Substring(0, PosizioneUltimaBarra + 1)
                    If Archivio = "" Then Archivio = Database.Remove(0, PosizioneUltimaBarra)
                Else
                    Stato = -1
                End If

            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ricerca Archivi")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Selects a provider string by the uppercased type: MDB, DBF or XLS. Archivio is used directly
    ''' as the Data Source. For any other type, StringaConnessione is left as the caller passed it.
    ''' </summary>
    Public Sub ImpostaStringaPerConnessione(ByVal TipoArchivio As String, _
        ByVal Archivio As String, _
        ByRef StringaConnessione As String, _
        ByVal MiaPassword As String)
        Dim MiaCartella As String
        Try
            MiaCartella = Archivio
            If UCase(TipoArchivio) = "MDB" Then
                StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" _
                    & MiaCartella & "; Jet OLEDB:Database Password= '" & MiaPassword & "';Persist Security Info=False;"
            ElseIf UCase(TipoArchivio) = "DBF" Then
                StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " _
                & MiaCartella & ";Extended Properties=dBASE IV;User ID=Admin;Password=;"

            ElseIf UCase(TipoArchivio) = "XLS" Then
                StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & MiaCartella _
                & ";Extended Properties= Excel 5.0;"

            End If
        Catch ex As Exception
            MostraErrore(ex, "Connessione  archivi")
        End Try
    End Sub
    ''' <summary>
    ''' Builds a prefix such as "[Excel 8.0;Database=path]." that ends in a dot, so a table name can
    ''' be appended to it inside an SQL statement. For any other type, the string is left unchanged.
    ''' </summary>
    Public Sub StringaConnessioneBackup(ByVal TipoArchivio As String, _
                ByVal Archivio As String, _
                ByRef StringaConnessione As String, _
                ByVal MiaPassword As String)
        Dim MiaCartella As String
        Try
            MiaCartella = Archivio
            If UCase(TipoArchivio) = "XLS_8" Then

                StringaConnessione = "[Excel 8.0;Database=" & MiaCartella & "]."

            ElseIf UCase(TipoArchivio) = "DBF" Then

                StringaConnessione = "[dBase IV;Database=" & MiaCartella & "]."

            ElseIf UCase(TipoArchivio) = "PARAD" Then

                StringaConnessione = "[Paradox 4.X;database=" & MiaCartella & "]."

            End If
        Catch ex As Exception
            MostraErrore(ex, "Connessione  archivi")
        End Try
    End Sub
    Public Sub ControllaSchemaTabella(ByVal Connessione As String, _
        ByVal Tabella As String, _
        ByRef SchemaTabella As DataTable)
        Dim Conn As String = Connessione
        ' The table name is concatenated as given.
        Dim Sqlstring As String = "SELECT * FROM " & Tabella

        Dim Connessione1 As New OleDbConnection(Conn)
        Try
            Connessione1.Open()
            Dim DbCommand As New OleDbCommand(Sqlstring, Connessione1)
            ' The reader is opened only to obtain its schema. GetSchemaTable returns one row per
            ' column of the table. On error, SchemaTabella keeps whatever the caller passed, and
            ' Finally still closes the connection.
            Dim RIS As OleDbDataReader = DbCommand.ExecuteReader()
            SchemaTabella = RIS.GetSchemaTable()
            RIS.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            Connessione1.Close()
        End Try
    End Sub
    Public Sub AggiornaSettaggio(ByVal StringaDatabase As String, _
                          ByVal NomeDatabase As String, _
                          ByRef CartellaDataBase As String, _
                          ByVal StringaSettaggio As String)
        Dim TipoArchivio As String = "(*.mdb)|*.mdb"
        Dim R, Mancante As String
        Dim Stato As Short
        Dim Cartella As String

        ' Dir returns the bare file name only when the file exists, otherwise an empty string. The
        ' name it returns is compared with NomeDatabase.
        R = Dir(StringaDatabase)
        If StringaDatabase = "" Or UCase(R) <> UCase(NomeDatabase) Then
            'cerca nella sottocartella archivi

            R = ""
            Cartella = Application.StartupPath
            R = Dir(Cartella & "\" & NomeDatabase)
            ' If the file is not in the startup folder, the path falls back to the "archivi"
            ' subfolder without checking that the file is there.
            If R = "" Then
                Cartella = Cartella & "\archivi"
            End If
            StringaDatabase = Cartella & "\" & NomeDatabase

        End If

        R = Dir(StringaDatabase)
        If StringaDatabase = "" Or UCase(R) <> UCase(NomeDatabase) Then
            'DEVI RICERCARE NEL PERCORSO IMPOSTATO
            TrovaArchivi(CartellaDataBase, NomeDatabase, TipoArchivio, StringaDatabase, Stato)
            'Stato = -1 --> ANNULLA
            'Stato > 0  --> SALVATAGGIO IMPOSTAZIONI 
            If Stato > 0 Then
                ' The path is saved only if TrovaArchivi did not set Stato to -1 (a cancelled
                ' dialog or a name that does not match).
                SaveSetting(RegSezione, RegApplicazione, StringaSettaggio, StringaDatabase)
            End If
        Else
            SaveSetting(RegSezione, RegApplicazione, StringaSettaggio, StringaDatabase)
        End If
        'ANCORA NON TROVI IL PERCORSO 
        R = Dir(StringaDatabase)
        If StringaDatabase = "" Or UCase(R) <> UCase(NomeDatabase) Then
            ' The path is checked once more. The alert appears when every search above has failed.
            Mancante = MsgBox("Posizione archivio " & NomeDatabase & " sconosciuta", MsgBoxStyle.Critical, "Attenzione")
        End If
    End Sub
    Friend Sub CreaComandi(ByVal da As System.Data.OleDb.OleDbDataAdapter)

        ' The command builder derives its commands from the adapter's SelectCommand, so that
        ' command must already be set before this is called.
        Dim cb As New System.Data.OleDb.OleDbCommandBuilder(da)

        da.UpdateCommand = cb.GetUpdateCommand
        da.DeleteCommand = cb.GetDeleteCommand
        da.InsertCommand = cb.GetInsertCommand
    End Sub
End Module
