''' <summary>
''' Loads the belt catalogue into the shared typed dataset DSCinghie over the single connection
''' CnCinghie. CaricaDatiCinghie first adds the trapezoidal and narrow section rows built in code to
''' TipoSezione. It then fills the length, pulley diameter and base power tables from the database.
''' AbakCreaDataAdapter builds adapters for the motor, service, section, section type and base power
''' tables, and BAKCreaDataSet fills four of them. Each loader opens the connection only around its
''' fills and closes it in Finally, so the connection is closed between calls.
''' </summary>
Module VbGestioneArchivi

    'Definizione delle variabili per la gestione degli Archivi
    Friend DaMotoriCinghia As New System.Data.OleDb.OleDbDataAdapter
    Friend DaServizioCinghia As New System.Data.OleDb.OleDbDataAdapter
    Friend DaSezioneCinghia As New System.Data.OleDb.OleDbDataAdapter
    Friend DaTipoSezione As New System.Data.OleDb.OleDbDataAdapter
    Friend DaPotenzaBase As New System.Data.OleDb.OleDbDataAdapter
    Friend DaDiametriPulegge As New System.Data.OleDb.OleDbDataAdapter
    Friend DaLunghezzeCinghie As New System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' ApreDatabase sets its connection string, and every loader here uses it. No loader leaves it
    ''' open.
    ''' </summary>
    Friend CnCinghie As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Typed dataset. Its TipoSezione table and the named columns must exist in the schema, because
    ''' the code-built rows index them by name.
    ''' </summary>
    Friend DSCinghie As New DataSetCinghie

    Friend Sub CaricaDatiCinghie()
        Dim Sql As String
        ' Code-built sections go in before the fills. Each helper ends with AcceptChanges, which
        ' marks every row in DSCinghie as unchanged, so an Update through an adapter would not
        ' insert them into the database.
        CaricaDatiCinghieTrapNorm()
        CaricaDatiCinghieTrapStrette()

        Sql = "SELECT * FROM LunghezzeCinghie"
        DaLunghezzeCinghie = New System.Data.OleDb.OleDbDataAdapter(Sql, CnCinghie)
        ' AddWithKey also reads the primary key, so filling the same table again refreshes rows
        ' with matching keys instead of appending duplicates.
        DaLunghezzeCinghie.MissingSchemaAction = System.Data.MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM DiametriPulegge"
        DaDiametriPulegge = New System.Data.OleDb.OleDbDataAdapter(Sql, CnCinghie)
        DaDiametriPulegge.MissingSchemaAction = System.Data.MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM PotenzaBase"
        DaPotenzaBase = New System.Data.OleDb.OleDbDataAdapter(Sql, CnCinghie)
        DaPotenzaBase.MissingSchemaAction = System.Data.MissingSchemaAction.AddWithKey

        Try
            ' One explicit Open serves all three fills. If one fill throws, tables filled before
            ' it keep their rows, later ones stay empty, and the error shows under the generic
            ' caption.
            CnCinghie.Open()

            DaLunghezzeCinghie.Fill(DSCinghie, "LunghezzeCinghie")
            DaDiametriPulegge.Fill(DSCinghie, "DiametriPulegge")
            DaPotenzaBase.Fill(DSCinghie, "PotenzaBase")

        Catch exp As Exception

            MostraErrore(exp, "")

        Finally
            CnCinghie.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Adds six rows with codiceTipoCinghia "TRAP" for sections Z, A, B, C, D and E. Each has
    ''' AngoloGradi 40, VelocitaMassima 33 and a negative DiffLPrimitiva. Running it twice adds the
    ''' same sections again, or throws a ConstraintException if the schema makes codiceTipoSezione
    ''' unique.
    ''' </summary>
    Private Sub CaricaDatiCinghieTrapNorm()
        Dim DwR As DataRow

        'CARICO TIPI DATI CINGHIE TRAP NORM

        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        ' Every codiceTipoSezione here is four characters: "TRA" plus the section letter, e.g.
        ' "TRAZ".
        DwR("codiceTipoCinghia") = "TRAP"
        DwR("codiceTipoSezione") = "TRAZ"
        DwR("nomeTipoSezione") = "Z"
        DwR("BaseMaggiore") = 10
        DwR("Altezza") = 6
        DwR("BasePrimitiva") = 8.5
        DwR("Massalineica") = 0.08
        DwR("AngoloGradi") = 40
        DwR("Dminimo") = 40
        DwR("Dmassimo") = 150
        DwR("LunghezzaRiferimento") = 1370
        DwR("DiffLPrimitiva") = -25
        DwR("DiffLe") = 38
        DwR("DiffLi") = 22
        DwR("VelocitaMassima") = 33

        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        ' DwR is reused for the next section. The previous row is already in the table, so
        ' reassigning the variable loses nothing.
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAP"
        DwR("codiceTipoSezione") = "TRAA"
        DwR("nomeTipoSezione") = "A"
        DwR("BaseMaggiore") = 13
        DwR("Altezza") = 8
        DwR("BasePrimitiva") = 11
        DwR("Massalineica") = 0.12
        DwR("AngoloGradi") = 40
        DwR("Dminimo") = 71
        DwR("Dmassimo") = 212
        DwR("LunghezzaRiferimento") = 1709
        DwR("DiffLPrimitiva") = -33
        DwR("DiffLe") = 50
        DwR("DiffLi") = 30
        DwR("VelocitaMassima") = 33

        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAP"
        DwR("codiceTipoSezione") = "TRAB"
        DwR("nomeTipoSezione") = "B"
        DwR("BaseMaggiore") = 17
        DwR("Altezza") = 11
        DwR("BasePrimitiva") = 14
        DwR("Massalineica") = 0.19
        DwR("AngoloGradi") = 40
        DwR("Dminimo") = 112
        DwR("Dmassimo") = 280
        DwR("LunghezzaRiferimento") = 2329
        DwR("DiffLPrimitiva") = -43
        ' DiffLi is set before DiffLe from here on. The order does not matter because each value
        ' is assigned by column name.
        DwR("DiffLi") = 42
        DwR("DiffLe") = 66
        DwR("VelocitaMassima") = 33

        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAP"
        DwR("codiceTipoSezione") = "TRAC"
        DwR("nomeTipoSezione") = "C"
        DwR("BaseMaggiore") = 22
        DwR("Altezza") = 14
        DwR("BasePrimitiva") = 19
        DwR("Massalineica") = 0.32
        DwR("AngoloGradi") = 40
        DwR("Dminimo") = 180
        DwR("Dmassimo") = 450
        DwR("LunghezzaRiferimento") = 3720
        DwR("DiffLPrimitiva") = -62
        DwR("DiffLi") = 55
        DwR("DiffLe") = 85
        DwR("VelocitaMassima") = 33

        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAP"
        DwR("codiceTipoSezione") = "TRAD"
        DwR("nomeTipoSezione") = "D"
        DwR("BaseMaggiore") = 32
        DwR("Altezza") = 19
        DwR("BasePrimitiva") = 27
        DwR("Massalineica") = 0.67
        DwR("AngoloGradi") = 40
        DwR("Dminimo") = 300
        DwR("Dmassimo") = 900
        DwR("LunghezzaRiferimento") = 6115
        DwR("DiffLPrimitiva") = -76
        DwR("DiffLi") = 75
        DwR("DiffLe") = 126
        DwR("VelocitaMassima") = 33

        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAP"
        DwR("codiceTipoSezione") = "TRAE"
        DwR("nomeTipoSezione") = "E"
        DwR("BaseMaggiore") = 40
        DwR("Altezza") = 25
        DwR("BasePrimitiva") = 32
        DwR("Massalineica") = 1
        DwR("AngoloGradi") = 40
        DwR("Dminimo") = 450
        DwR("Dmassimo") = 1250
        DwR("LunghezzaRiferimento") = 7265
        DwR("DiffLPrimitiva") = -105
        DwR("DiffLi") = 82
        DwR("DiffLe") = 157
        DwR("VelocitaMassima") = 33
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)

        ' Commits pending changes in the whole dataset, not only in TipoSezione.
        DSCinghie.AcceptChanges()
    End Sub


    ''' <summary>
    ''' Adds seven "TRAS" rows. SPZ, SPA, SPB and SPC have AngoloGradi 38, VelocitaMassima 42 and
    ''' DiffLe equal to DiffLPrimitiva. They are followed by 3V, 5V and 8V.
    ''' </summary>
    Private Sub CaricaDatiCinghieTrapStrette()
        Dim DwR As DataRow


        'Tipo SPZ
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAS"
        ' Codes here are "T" plus the section name, e.g. "TSPZ", and "TS" plus the name for the V
        ' sections, e.g. "TS3V", so each stays four characters.
        DwR("codiceTipoSezione") = "TSPZ"
        DwR("nomeTipoSezione") = "SPZ"
        DwR("BaseMaggiore") = 9.7
        DwR("Altezza") = 8
        DwR("BasePrimitiva") = 8.5
        DwR("Massalineica") = 0.065
        DwR("AngoloGradi") = 38
        DwR("Dminimo") = 63
        DwR("Dmassimo") = 710
        DwR("LunghezzaRiferimento") = 1600
        DwR("DiffLPrimitiva") = 13
        DwR("DiffLi") = 37
        DwR("DiffLe") = 13
        DwR("VelocitaMassima") = 42
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        'Tipo SPA
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAS"
        DwR("codiceTipoSezione") = "TSPA"
        DwR("nomeTipoSezione") = "SPA"
        DwR("BaseMaggiore") = 12.7
        DwR("Altezza") = 10
        DwR("BasePrimitiva") = 11
        DwR("Massalineica") = 0.115
        DwR("AngoloGradi") = 38
        DwR("Dminimo") = 90
        DwR("Dmassimo") = 1000
        DwR("LunghezzaRiferimento") = 2500
        DwR("DiffLPrimitiva") = 18
        DwR("DiffLi") = 45
        DwR("DiffLe") = 18
        DwR("VelocitaMassima") = 42
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        'Tipo SPB
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAS"
        DwR("codiceTipoSezione") = "TSPB"
        DwR("nomeTipoSezione") = "SPB"
        DwR("BaseMaggiore") = 16.3
        DwR("Altezza") = 13
        DwR("BasePrimitiva") = 14
        DwR("Massalineica") = 0.2
        DwR("AngoloGradi") = 38
        DwR("Dminimo") = 124
        DwR("Dmassimo") = 1600
        DwR("LunghezzaRiferimento") = 3550
        DwR("DiffLPrimitiva") = 22
        DwR("DiffLi") = 60
        DwR("DiffLe") = 22
        DwR("VelocitaMassima") = 42
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        'Tipo SPC
        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAS"
        DwR("codiceTipoSezione") = "TSPC"
        DwR("nomeTipoSezione") = "SPC"
        DwR("BaseMaggiore") = 22
        DwR("Altezza") = 18
        DwR("BasePrimitiva") = 19
        DwR("Massalineica") = 0.35
        DwR("AngoloGradi") = 38
        DwR("Dminimo") = 224
        DwR("Dmassimo") = 2000
        DwR("LunghezzaRiferimento") = 5600
        DwR("DiffLPrimitiva") = 30
        DwR("DiffLi") = 83
        DwR("DiffLe") = 30
        DwR("VelocitaMassima") = 42
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)
        'Tipo 3V


        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAS"
        DwR("codiceTipoSezione") = "TS3V"
        DwR("nomeTipoSezione") = "3V"
        DwR("BaseMaggiore") = 9
        DwR("Altezza") = 8
        DwR("Massalineica") = 0.07
        DwR("AngoloGradi") = 38
        DwR("Dminimo") = 63
        DwR("LunghezzaRiferimento") = 1600
        DwR("VelocitaMassima") = 42
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)


        'Tipo 5V


        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAS"
        DwR("codiceTipoSezione") = "TS5V"
        DwR("nomeTipoSezione") = "5V"
        DwR("BaseMaggiore") = 15
        DwR("Altezza") = 13
        DwR("Massalineica") = 0.185
        DwR("AngoloGradi") = 38
        DwR("Dminimo") = 140
        DwR("LunghezzaRiferimento") = 3175
        DwR("VelocitaMassima") = 42
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)




        'Tipo 8V


        DwR = DSCinghie.Tables("TipoSezione").NewRow()
        DwR("codiceTipoCinghia") = "TRAS"
        DwR("codiceTipoSezione") = "TS8V"
        DwR("nomeTipoSezione") = "8V"
        DwR("BaseMaggiore") = 25
        DwR("Altezza") = 23
        DwR("Massalineica") = 0.52
        DwR("AngoloGradi") = 38
        DwR("Dminimo") = 315
        DwR("LunghezzaRiferimento") = 6350
        DwR("VelocitaMassima") = 42
        DSCinghie.Tables("TipoSezione").Rows.Add(DwR)


        ' As in the trapezoidal loader, this commits every pending change in DSCinghie.
        DSCinghie.AcceptChanges()

    End Sub


    ''' <summary>
    ''' Creates adapters with only a select command and without AddWithKey, so their fills add
    ''' missing columns but no key information. DaPotenzaBase here replaces the adapter that
    ''' CaricaDatiCinghie set up with AddWithKey.
    ''' </summary>
    Private Sub AbakCreaDataAdapter()
        'Dichiarazioni del Data Adapter per file tabella cinghie
        Dim SQLTxt As String = ""    'Stringa SQL di select

        'DEFINISCO LE STRINGHE SELECT
        SQLTxt = "Select * from MotoriCinghia"
        DaMotoriCinghia = New System.Data.OleDb.OleDbDataAdapter(SQLTxt, CnCinghie)


        SQLTxt = "SELECT * FROM ServizioCinghia"
        DaServizioCinghia = New System.Data.OleDb.OleDbDataAdapter(SQLTxt, CnCinghie)

        SQLTxt = "SELECT * FROM SezioneCinghia "
        DaSezioneCinghia = New System.Data.OleDb.OleDbDataAdapter(SQLTxt, CnCinghie)


        SQLTxt = "SELECT * FROM TipoSezione"
        DaTipoSezione = New System.Data.OleDb.OleDbDataAdapter(SQLTxt, CnCinghie)

        SQLTxt = "SELECT * FROM PotenzaBase"
        DaPotenzaBase = New System.Data.OleDb.OleDbDataAdapter(SQLTxt, CnCinghie)

    End Sub

    ''' <summary>
    ''' Needs the adapters from AbakCreaDataAdapter. Without them they have no select command, and
    ''' the failure is only shown in a message. Filling TipoSezione adds to the rows built in code,
    ''' and if the schema has no primary key the same section appears twice.
    ''' </summary>
    Private Sub BAKCreaDataSet()
        Try
            CnCinghie.Open()
            ' Tables are filled in this order on one open connection. A failure stops the
            ' remaining fills but keeps the rows already loaded.
            DaMotoriCinghia.Fill(DSCinghie, "MotoriCinghia")
            DaServizioCinghia.Fill(DSCinghie, "ServizioCinghia")
            DaSezioneCinghia.Fill(DSCinghie, "SezioneCinghia")
            DaTipoSezione.Fill(DSCinghie, "TipoSezione")
        Catch exp As Exception
            MostraErrore(exp, "")
        Finally
            CnCinghie.Close()
        End Try
    End Sub

End Module
