''' <summary>
''' Fills the shared result globals with hand-worked figures, opens each details form directly and
''' checks a formatted value plus the verdict labels' texts and colours.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class DettagliTests
    <SetUp>
    Public Sub Italiano()
        ' The expected verdict texts are Italian, so every test runs with lang set to it-IT.
        lang = "it-IT"
    End Sub

    <Test>
    Public Sub DettagliTaglioMostraValoriEVerdetti()
        ' Ved 400 exceeds Vtr 385.2, so RLBL is expected red and failing.
        Vt_Global = 140.5 : Vtf_Global = 343.9 : Vtc_Global = 385.2 : Vtr_Global = 385.2 : Ved_Global = 400
        ' Med 600 exceeds Mrd0 555.7 but not Mrd 1038.3: the first verdict fails, the reinforced
        ' one passes.
        Mrd0_Global = 555.7 : Mrd_Global = 1038.3 : Med_Global = 600
        Using f As New DettagliTaglio
            f.Show()
            ' ToString("N1") follows the current culture, as the form's text is expected to.
            Assert.AreEqual((385.2).ToString("N1"), f.VtrTB.Text)
            Assert.AreEqual({"VERIFICA NON SODDISFATTA", "VERIFICA NON SODDISFATTA", "VERIFICA SODDISFATTA"}, {f.RLBL.Text, f.MurNRLBL.Text, f.MurRLBL.Text})
            Assert.AreEqual({Color.Red, Color.Green}, {f.RLBL.ForeColor, f.MurRLBL.ForeColor})
        End Using
    End Sub

    <Test>
    Public Sub DettagliPressoFlessioneMostraValoriEVerdetti()
        yn0_Global = 1527.1 : Mrd0_Global = 555.7 : yn_Global = 2641.7 : Mrd_Global = 1038.3 : Med_Global = 555.7
        Using f As New DettagliPressoFlessione
            f.Show()
            Assert.AreEqual((2641.7).ToString("N1"), f.ynTB.Text)
            ' Equality passes.
            Assert.AreEqual({"VERIFICA SODDISFATTA", "VERIFICA SODDISFATTA"}, {f.MurNRLBL.Text, f.MurRLBL.Text})
        End Using
    End Sub

    <Test>
    Public Sub DettagliConfinamentoMostraLaSezioneScelta()
        ' Nsd 200 exceeds both NRmd values (154.1, 189.1) and stays below both NRmcd values, so
        ' each shape gives fail then pass.
        NsdCol_Global = 200 : NrmdCol_Global = 154.1 : NrmcdCol_Global = 299.2 : NRmdCCol_Global = 189.1 : NrmcdCCol_Global = 498.8
        ' False selects the circular values, hence 189.1 below; True switches to the rectangular
        ' 154.1.
        oRettSez = False
        Using f As New DettagliConfinamentoColonna
            f.Show()
            Assert.AreEqual((189.1).ToString("N1"), f.NRmdTB.Text)
            Assert.AreEqual({Color.Red, Color.Green}, {f.NRLBL.ForeColor, f.RLBL.ForeColor})
        End Using
        oRettSez = True
        Using f As New DettagliConfinamentoColonna
            f.Show()
            Assert.AreEqual((154.1).ToString("N1"), f.NRmdTB.Text)
            Assert.AreEqual({"VERIFICA NON SODDISFATTA", "VERIFICA SODDISFATTA"}, {f.NRLBL.Text, f.RLBL.Text})
            Assert.AreEqual(Color.Red, f.NRLBL.ForeColor)
        End Using
    End Sub

    <Test>
    Public Sub DettagliRibaltamentoMostraValoriEVerdetti()
        ' The expected verdicts agree with Msd against M0d (top 5 ≤ 13.9 passes, base 20 > 15.3
        ' fails) and VsdRib 36 against Vrdm (35.1 fails, 38.4 passes).
        Msdtop_Global = 5 : Msdbase_Global = 20 : M0dtop_Global = 13.9 : M0dbase_Global = 15.3
        Mrdtop_Global = 45.4 : Mrdbase_Global = 41.1 : VsdRib_Global = 36 : Vrdmtop_Global = 35.1 : Vrdmbase_Global = 38.4
        Using f As New DettagliRibaltamento
            f.Show()
            Assert.AreEqual((15.3).ToString("N1"), f.M0dbaseTB.Text)
            Assert.AreEqual({"VERIFICA SODDISFATTA", "VERIFICA NON SODDISFATTA", "VERIFICA NON SODDISFATTA", "VERIFICA SODDISFATTA"}, {f.NRTOPLBL.Text, f.NRBASELBL.Text, f.VRTOPLBL.Text, f.VRBASELBL.Text})
            Assert.AreEqual(Color.Red, f.VRTOPLBL.ForeColor)
        End Using
    End Sub

    <Test>
    Public Sub InfoSperimentaleSiApre()
        Using f As New infoSperimentale
            f.Show()
            Assert.AreEqual("Visualizza relazione", f.RelSpeBTN.Text)
        End Using
    End Sub
End Class
