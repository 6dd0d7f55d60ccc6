''' <summary>
''' Checks that saving and reopening a project restores every input, that a new project clears them,
''' that the sample panel verifies at once, that a file which is not a project file is refused, and
''' that exiting disposes both forms.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ProgettoTests
    ''' <summary>
    ''' Gathers every input the round-trip must keep, from MainForm and both dialogs' default
    ''' instances, as one string array compared element by element.
    ''' </summary>
    Private Function Ingressi(m As MainForm) As String()
        Return New Control() {m.MatLB, m.ResCompTB, m.PeSpecTB, m.ProdTB, m.MaltaTB, m.EfTB, m.epsuTB, Forms.TipologiaRinforzo.tfTB}.Select(Function(c) c.Text).
            Concat(Forms.DatiPannello.Caselle().Select(Function(c) c.Text)).
            Concat({Forms.DatiPannello.nfCB.Text, CStr(Forms.DatiPannello.CircRB.Checked), CStr(Forms.DatiPannello.Impostati)}).ToArray()
    End Function

    <Test>
    Public Sub SalvaApriRendeOgniIngressoENuovoLiSvuota()
        Dim m = Principale()
        ScegliMateriali(MattoniPieni, Rete66x66W)
        ImpostaPannello(Pannello("300", "600"), circolare:=True)
        ' A non-default choice set after the dialog has closed, so the saved file has to carry it.
        Forms.DatiPannello.nfCB.SelectedIndex = 1
        m.Ver_BTN.PerformClick()
        Dim prima = Ingressi(m)
        Dim file = Path.GetTempFileName()
        m.SalvaProgetto(file)

        ' Different materials and a fresh verification, so reopening must overwrite changed
        ' values.
        ScegliMateriali(MattoniPieni, Rete40x40)
        m.Ver_BTN.PerformClick()
        m.ApriProgetto(file)
        Assert.AreEqual(prima, Ingressi(m))
        Assert.AreEqual("66x66", Forms.TipologiaRinforzo.DMagliaTB.Text)
        ' Opening the file leaves no verification result behind: the label is empty and Vtr_Global
        ' is 0.
        Assert.AreEqual("", m.TaglioLBL.Text)
        Assert.AreEqual(0.0, Vtr_Global)

        m.NuovToolStripMenuItem.PerformClick()
        Assert.AreEqual({"", "", "", "False"}, {m.ResCompTB.Text, m.ProdTB.Text, Forms.DatiPannello.lTB.Text, CStr(Forms.DatiPannello.Impostati)})
    End Sub

    <Test>
    Public Sub PannelloN1SiVerificaSubito()
        Dim m = Principale()
        m.PannelloN1ToolStripMenuItem.PerformClick()
        Assert.AreEqual("Muratura in mattoni pieni e malta di calce", m.MatLB.Text)
        m.Ver_BTN.PerformClick()
        Assert.AreEqual("VERIFICA SODDISFATTA", m.TaglioLBL.Text)
    End Sub

    <Test>
    Public Sub UnFileNonDiProgettoERifiutato()
        Dim m = Principale()
        m.PannelloN1ToolStripMenuItem.PerformClick()
        Dim estraneo = Path.GetTempFileName()
        ' A single key=value line; the test expects it refused with MatLB left unchanged.
        File.WriteAllText(estraneo, "MatLB=altro" & vbLf)
        Esegui(Sub() m.ApriProgetto(estraneo))
        Assert.AreEqual({"Il file non è un file di progetto."}, Messaggi)
        Assert.AreEqual("Muratura in mattoni pieni e malta di calce", m.MatLB.Text)
    End Sub

    <Test>
    Public Sub EsciChiudeIlProgramma()
        Global.GaldaRel.My.MySettings.Default("IndirizzoAggiornamenti") = "http://127.0.0.1:9/"
        Dim splash = Forms.SplashForm
        Esegui(Sub() splash.Show())
        splash.ParBT.PerformClick()
        Dim m = Forms.MainForm
        m.EsciToolStripMenuItem.PerformClick()
        Assert.IsTrue(m.IsDisposed)
        ' The splash is the application's main form: once it is closed the program ends.
        Assert.IsTrue(splash.IsDisposed)
    End Sub
End Class
