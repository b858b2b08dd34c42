''' <summary>Jobs 11 and 12: the belt type chart and the service factor.</summary>
Public Class GraficoServizioTest

    <Fact>
    Public Sub IlDiagrammaIndicaLaSezioneDelPuntoDiLavoro()
        ApreFinestre()
        Dim zone As New List(Of String)
        Dim anteprima As Boolean
        For Each famiglia In {"OpzTipoStretteSP", "OpzTipoStretteV", "OpzClassiche"}
            Esegui(Sub()
                       Dim inizio = Forms.FRmInizio
                       ' The family's option button sits under either the classic or the narrow
                       ' choice, so that outer choice is set first.
                       If famiglia = "OpzClassiche" Then inizio.OpzClassiche.Checked = True Else inizio.OpzStrette.Checked = True
                       Trova(Of RadioButton)(inizio, famiglia).Checked = True
                       Forms.FrmCalcolaCinghie.CmdProva.PerformClick()
                   End Sub)
            ' Every window the click opens comes to this handler. For the classic family this
            ' includes the print preview that Button1 opens; the preview is only refreshed and
            ' flagged, not worked as a chart.
            Dim messaggi = ApreDaCinghie("CmdSCegliTipo",
                 Sub(f)
                     If TypeOf f Is PrintPreviewDialog Then
                         CType(f, PrintPreviewDialog).PrintPreviewControl.Refresh()
                         anteprima = True
                         Return
                     End If
                     Dim nome = Trova(Of Label)(f, "EtiTipoCinghia")
                     Assert.Equal("41.6", Trova(Of TextBox)(f, "TxtPotenza").Text)
                     Assert.Equal("1200", Trova(Of TextBox)(f, "TxtNumeroGiri").Text)
                     ' Pending messages are handled before the label is read, so it holds the
                     ' computed zone.
                     Attendi()
                     zone.Add(nome.Text)
                     f.Size = New Size(f.Width + 40, f.Height + 30)
                     ' The resize handler is run directly. The zone must come out the same as
                     ' before the resize.
                     Gestore(f, "FrmSceltaTipoCinghia_ResizeEnd1")
                     Assert.Equal(zone.Last(), nome.Text)
                     Dim potenza = Trova(Of TextBox)(f, "TxtPotenza")
                     potenza.Text = "1"
                     Trova(Of Button)(f, "CdmCalcola").PerformClick()
                     zone.Add(nome.Text)
                     ' Off the chart, the point lies on its right edge, in no zone.
                     potenza.Text = "5000"
                     Trova(Of Button)(f, "CdmCalcola").PerformClick()
                     zone.Add(nome.Text)
                     ' Only the classic family's Button1 is clicked, which makes anteprima true.
                     If famiglia = "OpzClassiche" Then Trova(Of Button)(f, "Button1").PerformClick()
                 End Sub)
            ' The print preview needs a printer: CUPS with a queue, as .ci/run sets up.
            Assert.Empty(messaggi)
        Next
        ' The forms are shared default instances that stay open between tests, so the classic
        ' family is put back.
        Esegui(Sub() Forms.FRmInizio.OpzClassiche.Checked = True)
        ' Three entries per family, in family order. For the SP family: SPA at the working point,
        ' SPZ at power 1, and empty off the chart.
        Assert.Equal({"SPA", "SPZ", "", "5V", "3V", "", "C", "A", ""}, zone)
        Assert.True(anteprima)
    End Sub

    <Fact>
    Public Sub IlFattoreDiServizioPassaAllaFinestraCinghie()
        ApreFinestre()
        Dim fattori As New List(Of String)
        Dim spiegazione As String = ""
        ApreDaCinghie("CmdApriServizio",
             Sub(f)
                 ' Each choice focuses its combo before setting the index, as a user's click
                 ' would.
                 Dim scegli = Sub(nome As String, indice As Integer)
                                  Dim scelta = Trova(Of ComboBox)(f, nome)
                                  scelta.Focus()
                                  scelta.SelectedIndex = indice
                              End Sub
                 scegli("CmbTipoMotore", 2)
                 spiegazione = Trova(Of Label)(f, "EtiSpiegazione").Text
                 scegli("CmbTipoServizio", 2)
                 scegli("CmbOreServizio", 1)
                 ' Traced: motor 2, service 2, hours 1 gives 1.5. Service 3, hours 2 gives 1.8.
                 ' All at 0 gives 1.0. Two arrow-downs from 0 (service 2) with hours 1 gives 1.3.
                 ' Motor 2 again gives 1.5.
                 fattori.Add(Trova(Of Label)(f, "EtiFatServTrapezie").Text)
                 scegli("CmbTipoServizio", 3)
                 scegli("CmbOreServizio", 2)
                 fattori.Add(Trova(Of Label)(f, "EtiFatServTrapezie").Text)
                 scegli("CmbTipoMotore", 0)
                 scegli("CmbTipoServizio", 0)
                 scegli("CmbOreServizio", 0)
                 fattori.Add(Trova(Of Label)(f, "EtiFatServTrapezie").Text)
                 ' Chosen with the keyboard, as a user does: arrows, then Enter.
                 Premi(Trova(Of ComboBox)(f, "CmbTipoServizio"), "{DOWN}{DOWN}{ENTER}")
                 scegli("CmbOreServizio", 1)
                 fattori.Add(Trova(Of Label)(f, "EtiFatServTrapezie").Text)
                 scegli("CmbTipoServizio", 2)
                 scegli("CmbOreServizio", 1)
                 scegli("CmbTipoMotore", 2)
                 fattori.Add(Trova(Of Label)(f, "EtiFatServTrapezie").Text)
             End Sub)
        Assert.Contains("ad alta coppia", spiegazione)
        ' The factors are compared as text, formatted the same way the labels show them.
        Assert.Equal({1.5F, 1.8F, 1.0F, 1.3F, 1.5F}.Select(Function(v) v.ToString()), fattori)
        ' Once the window closes, the last factor, 1.5, must have reached the belt window and
        ' multiplied the driving power.
        Esegui(Sub()
                   Dim cinghie = Forms.FrmCalcolaCinghie
                   Assert.Equal(1.5F.ToString(), cinghie.TxtFattoreServizio.Text)
                   Assert.Equal(1.5F, cinghie.FattorediServizio)
                   Assert.Equal(cinghie.PotenzaMotrice * 1.5F, cinghie.PotenzaCorretta)
               End Sub)
    End Sub
End Class
