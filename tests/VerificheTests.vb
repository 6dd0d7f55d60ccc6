' Expected values worked out by hand from the formulas of src/Verifiche.vb for the panel l 4 m,
' t 0.4 m, h 3 m, N 400 kN, one reinforced face, brick masonry (fm 2.6, tau0 0.05, w 18) and the
' 40x40 mesh (Ef 30000, epsu 0.018, tf 0.597): fmd 0.963, tau0d 0.01852, epsfd 0.012.
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class VerificheTests
    Private m As MainForm

    <SetUp>
    Public Sub Pannello40x40()
        ' Every test starts from a new project with full-brick masonry and the 40x40 mesh, so the
        ' figures in the file header apply.
        m = Principale()
        ScegliMateriali(MattoniPieni, Rete40x40)
    End Sub

    <Test>
    Public Sub TaglioSoddisfattoENonSoddisfatto()
        ' Vt 140.5, Vtf 343.9, Vtc 385.2 -> Vtr 385.2 kN.
        ImpostaPannello(Pannello("300", "600"))
        ' Ved 300 is at most Vtr 385.2, so the verdict passes; with Ved 400 further down it fails.
        m.Ver_BTN.PerformClick()
        Assert.AreEqual("VERIFICA SODDISFATTA", m.TaglioLBL.Text)
        Assert.AreEqual(Color.Green, m.TaglioLBL.ForeColor)
        ' Globals are rounded to one decimal to meet the hand-worked figures.
        Assert.AreEqual({140.5, 343.9, 385.2, 385.2}, {Vt_Global, Vtf_Global, Vtc_Global, Vtr_Global}.Select(Function(v) Math.Round(v, 1)))
        m.DetailsTaglioBT.PerformClick()
        ' Aperta returns the most recently opened DettagliTaglio, the one this click showed.
        Assert.AreEqual((385.2).ToString("N1"), Aperta(Of DettagliTaglio).VtrTB.Text)

        ImpostaPannello(Pannello("400", "600"))
        m.Ver_BTN.PerformClick()
        Assert.AreEqual("VERIFICA NON SODDISFATTA", m.TaglioLBL.Text)
        Assert.AreEqual(Color.Red, m.TaglioLBL.ForeColor)
    End Sub

    <Test>
    Public Sub PressoflessioneGiudicaIlPannelloRinforzato()
        ' yn0 1527.1 mm, Mrd0 555.7 kNm; k 214.9 N/mm, yn 2641.7 mm, Mrd 1038.3 kNm.
        ImpostaPannello(Pannello("300", "600"))
        ' Med 600: Mrd 1038.3 passes for the reinforced panel, while the details form's MurNRLBL
        ' is expected to fail, as Mrd0 555.7 is below 600.
        m.VerPF.PerformClick()
        Assert.AreEqual("VERIFICA SODDISFATTA", m.PFLBL.Text)
        Assert.AreEqual({1527.1, 555.7, 2641.7, 1038.3}, {yn0_Global, Mrd0_Global, yn_Global, Mrd_Global}.Select(Function(v) Math.Round(v, 1)))
        m.DetailsPF.PerformClick()
        Assert.AreEqual("VERIFICA NON SODDISFATTA", Aperta(Of DettagliPressoFlessione).MurNRLBL.Text)

        ' Med 1100 exceeds Mrd 1038.3.
        ImpostaPannello(Pannello("300", "1100"))
        m.VerPF.PerformClick()
        Assert.AreEqual("VERIFICA NON SODDISFATTA", m.PFLBL.Text)
    End Sub

    <Test>
    Public Sub TaglioSperimentaleUsaAlfaUno()
        ' 66x66W mesh (Ef 27000, epsu 0.021, tf 0.035): Vtf 21.2 kN with alfaT 0.8, 26.5 kN with 1.0;
        ' Vtr 161.7 and 167.0 kN against Ved 165 kN.
        ScegliMateriali(MattoniPieni, Rete66x66W)
        ImpostaPannello(Pannello("165", "600"))
        m.Ver_BTN.PerformClick()
        ' The standard run fails (161.7 < 165); the experimental run passes (167.0 ≥ 165) and
        ' leaves its own Vtr in Vtr_Global.
        m.BNT_VerSper.PerformClick()
        Assert.AreEqual("VERIFICA NON SODDISFATTA", m.TaglioLBL.Text)
        Assert.AreEqual("VERIFICA SODDISFATTA", m.LBL_Sper.Text)
        Assert.AreEqual(167.0, Math.Round(Vtr_Global, 1))
        m.BTN_DetSper.PerformClick()
        Assert.IsTrue(Forms.infoSperimentale.Visible)
    End Sub

    <Test>
    Public Sub RibaltamentoPerMetro()
        ' Ntop 100 kN/m, Nbase 121.6 kN/m; T 214.9 N/mm.
        ImpostaPannello(Pannello("300", "600"))
        ' Pannello gives Msd,top 5, Msd,base 8 and Vsd 20; the details form is expected to open
        ' with this command.
        m.RibaltamentoToolStripMenuItem.PerformClick()
        Assert.AreEqual({13.9, 45.4, 35.1, 15.3, 41.1, 38.4}, {M0dtop_Global, Mrdtop_Global, Vrdmtop_Global, M0dbase_Global, Mrdbase_Global, Vrdmbase_Global}.Select(Function(v) Math.Round(v, 1)))
        Dim dettagli = Aperta(Of DettagliRibaltamento)()
        Assert.AreEqual((41.1).ToString("N1"), dettagli.MRdBaseTB.Text)
        ' Vsd 20 is at most Vrdmbase 38.4.
        Assert.AreEqual("VERIFICA SODDISFATTA", dettagli.VRBASELBL.Text)
    End Sub

    <Test>
    Public Sub ConfinamentoColonnaRettangolareECircolare()
        ' 0.4 x 0.4 m: A 160000 mm2, fl 1.075, keff 0.46, k' 1.835 -> NRmd 154.1, NRmcd 299.2 kN.
        ImpostaPannello(Pannello("300", "600"))
        ' Nsd 200 lies between NRmd 154.1 and NRmcd 299.2: the first check fails, the confined one
        ' passes.
        m.ConfinamentoColonnaToolStripMenuItem.PerformClick()
        Assert.IsTrue(oRettSez)
        Assert.AreEqual({154.1, 299.2}, {NrmdCol_Global, NrmcdCol_Global}.Select(Function(v) Math.Round(v, 1)))
        Dim dettagli = Aperta(Of DettagliConfinamentoColonna)()
        Assert.AreEqual({"VERIFICA NON SODDISFATTA", "VERIFICA SODDISFATTA"}, {dettagli.NRLBL.Text, dettagli.RLBL.Text})

        ' D 0.5 m: A 196350 mm2, fl 0.86 -> NRmd 189.1, NRmcd 498.8 kN.
        ImpostaPannello(Pannello("300", "600"), circolare:=True)
        m.ConfinamentoColonnaToolStripMenuItem.PerformClick()
        ' oRettSez follows the shape chosen in DatiPannello: True for rectangular, False for
        ' circular.
        Assert.IsFalse(oRettSez)
        Assert.AreEqual({189.1, 498.8}, {NRmdCCol_Global, NrmcdCCol_Global}.Select(Function(v) Math.Round(v, 1)))
        Assert.AreEqual((498.8).ToString("N1"), Aperta(Of DettagliConfinamentoColonna).NRmcdTB.Text)
    End Sub

    <Test>
    Public Sub DatiMancantiNonCalcolanoNulla()
        ' Materials are set, the panel data are not.
        Esegui(Sub() m.Ver_BTN.PerformClick())
        ' Only the missing panel data are named, because the materials were chosen in SetUp.
        Assert.AreEqual({"Impostare prima i dati del pannello."}, Messaggi)
        Assert.AreEqual("", m.TaglioLBL.Text)
        ' Vt_Global is expected at 0: the refused run computed nothing.
        Assert.AreEqual(0.0, Vt_Global)

        ' After NuovoProgetto nothing is set, so the message lists all three inputs.
        m.NuovoProgetto()
        Esegui(Sub() m.RibaltamentoToolStripMenuItem.PerformClick())
        Assert.AreEqual({"Impostare prima la tipologia di muratura, il rinforzo, i dati del pannello."}, Messaggi)
    End Sub

    <Test>
    Public Sub ChiusuraEAnnullaDelRinforzoLascianoTfDelProdottoInMainForm()
        ImpostaPannello(Pannello("300", "600"))
        ' Both ways of leaving the dialog without OK: closing it and Annulla.
        For Each chiudi As Action(Of TipologiaRinforzo) In {Sub(f As TipologiaRinforzo) f.Close(), Sub(f As TipologiaRinforzo) f.AnnullaBT.PerformClick()}
            Esegui(Sub() m.CaratteristicheRinforzoToolStripMenuItem.PerformClick(),
                   Sub(f)
                       DirectCast(f, TipologiaRinforzo).ProdCB.SelectedIndex = Rete66x66W
                       chiudi(DirectCast(f, TipologiaRinforzo))
                   End Sub)
            m.Ver_BTN.PerformClick()
            ' 343.9 is Vtf with the 40x40 mesh, so the 66x66W choice did not reach the
            ' verification.
            Assert.AreEqual(343.9, Math.Round(Vtf_Global, 1))
        Next
    End Sub

    <Test>
    Public Sub ChiudereDatiPannelloRidaIValoriPrecedenti()
        ImpostaPannello(Pannello("300", "600"))
        Esegui(Sub() m.TaglioBT.PerformClick(),
               Sub(f)
                   ' An unparsable length, then the dialog is closed without OK.
                   DirectCast(f, DatiPannello).lTB.Text = "abc"
                   f.Close()
               End Sub)
        Esegui(Sub() m.Ver_BTN.PerformClick())
        ' No message and the earlier Vtf: the verification used the values entered before.
        Assert.IsEmpty(Messaggi)
        Assert.AreEqual(343.9, Math.Round(Vtf_Global, 1))
    End Sub

    <Test>
    Public Sub DatiPannelloAccettaSoloNumeri()
        Dim valori = Pannello("300", "600")
        ' A word where the thickness goes; ImpostaPannello then closes the refusing dialog with
        ' Annulla.
        valori(1) = "quaranta"
        ImpostaPannello(valori)
        Assert.AreEqual({"Inserire un numero in ogni campo."}, Messaggi)
        ' Impostati stays False after the refusal.
        Assert.IsFalse(Forms.DatiPannello.Impostati)
    End Sub
End Class
