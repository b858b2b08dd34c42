''' <summary>Job 1: the start, on the program's own database.</summary>
Public Class AvvioTest

    <Fact>
    Public Sub AvvioLeggeLArchivioEMostraLaPresentazione()
        ' A start on the real database must load exactly thirteen section types, and each of the
        ' three archive tables must hold rows for every one of them.
        Avvia()
        Assert.Equal(13, DSCinghie.TipoSezione.Count)
        ' Every section has its lengths, diameters and base powers (other tests change some rows).
        For Each tabella In {"LunghezzeCinghie", "DiametriPulegge", "PotenzaBase"}
            ' ToTable with distinct set to True keeps one row per section code, so this counts
            ' sections rather than rows; a section left with no rows in any table fails here.
            Assert.Equal(13, DSCinghie.Tables(tabella).DefaultView.ToTable(True, "CodiceTipoSezione").Rows.Count)
        Next
        Dim versione As String = ""
        ' The presentation dialog is read and then closed with its own Avanti button, so
        ' ShowDialog returns.
        Esegui(Sub() Dialoghi(Sub() Forms.FRMAvvioCalcoli.ShowDialog(),
                              Sub(f)
                                  versione = Trova(Of Label)(f, "EtiVersione").Text
                                  Trova(Of Button)(f, "CmdAvanti").PerformClick()
                              End Sub))
        ' The expected text keeps its double space, because the label text is compared exactly.
        Assert.Equal("Versione  n. 1. 0", versione)
    End Sub

    <Fact>
    Public Sub UnArchivioMancanteERifiutato()
        Avvia()
        Dim vuota = IO.Path.Combine(CartellaDati, "vuota")
        IO.Directory.CreateDirectory(vuota)
        Esegui(Sub()
                   ' DataDirectory now points at an empty folder, so the connection string
                   ' resolves to a database file that does not exist, and opening it must fail.
                   AppDomain.CurrentDomain.SetData("DataDirectory", vuota)
                   Try
                       Dim messaggi = Dialoghi(Sub() Assert.False(ApreDatabase()))
                       Assert.StartsWith("Connessione database cinghie: ", Assert.Single(messaggi))
                   Finally
                       ' The data folder is restored in Finally so that later tests open the real
                       ' database even if an assertion above failed.
                       AppDomain.CurrentDomain.SetData("DataDirectory", CartellaDati)
                       Assert.True(ApreDatabase())
                   End Try
               End Sub)
        ' Opening a missing database must not create an empty file in its place.
        Assert.False(IO.File.Exists(IO.Path.Combine(vuota, "DatiCinghie.mdb")))
    End Sub
End Class
