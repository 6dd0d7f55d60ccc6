''' <summary>
''' MainForm keeps the project's inputs in its own boxes and in those of DatiPannello and
''' TipologiaRinforzo, and runs the checks of Verifiche on them. Each check first calls LeggiDati,
''' which copies the inputs into Verifiche or stops with a message when some are not set; the
''' verdict then goes to a label through MostraEsito, and the Dettagli forms show the program-wide
''' results that the last check left. A project file is a "GaldaRel" line followed by Name=Text
''' lines for Campi, nfCB, RettRB and Impostati. ApriProgetto clears with NuovoProgetto before
''' filling the controls back. The report runs every check in turn and fills a Word template through
''' late-bound COM.
''' </summary>
Public Class MainForm

    ' The inputs that a project file holds, under their control names.
    Private Function Campi() As Control()
        ' The DatiPannello boxes follow those of MainForm. ApriProgetto looks each control up by
        ' its Name, so names must differ across both forms: a repeated name writes the same key
        ' twice, and ToDictionary throws when the file is read.
        Return New Control() {MatLB, ResCompTB, ResTagTB, ModElTB, ModTraTB, PeSpecTB, ProdTB, MaltaTB, DMagliaTB, AnTB, fTTB, EfTB, epsuTB, TipologiaRinforzo.tfTB}.Concat(DatiPannello.Caselle()).ToArray()
    End Function

    ''' <summary>An empty project: no input, verdict or result.</summary>
    Sub NuovoProgetto()
        ' tf stays with the product that TipologiaRinforzo shows.
        For Each campo As Control In Campi().Except({TipologiaRinforzo.tfTB}).Concat({TaglioLBL, PFLBL, LBL_Sper})
            ' The three verdict labels are cleared too, so no verdict outlives the inputs it came
            ' from.
            campo.Text = ""
        Next
        DatiPannello.nfCB.SelectedIndex = 0
        DatiPannello.RettRB.Checked = True
        ' With Impostati False, LeggiDati refuses every check until OK is pressed again in
        ' DatiPannello.
        DatiPannello.Impostati = False
        ' Every public Double of the module, whatever its name, goes back to 0, so a Dettagli form
        ' opened now shows no earlier result; lang, the Word objects and oRettSez are not Doubles
        ' and keep their values.
        For Each risultato As Reflection.FieldInfo In GetType(VariabiliGlobali).GetFields().Where(Function(f) f.FieldType Is GetType(Double))
            risultato.SetValue(Nothing, 0.0)
        Next
    End Sub

    Sub SalvaProgetto(file As String)
        ' ApriProgetto rejects any file whose first line is not exactly this.
        Dim righe As New List(Of String) From {"GaldaRel"}
        For Each campo As Control In Campi()
            ' Only the key must be free of "=": reading splits at the first one, so "MatLB=a=b"
            ' gives back the text "a=b".
            righe.Add(campo.Name & "=" & campo.Text)
        Next
        righe.Add("nfCB=" & DatiPannello.nfCB.Text)
        ' Concatenating a Boolean writes "True" or "False", which CBool in ApriProgetto reads
        ' back.
        righe.Add("RettRB=" & DatiPannello.RettRB.Checked)
        ' Saving Impostati lets a reopened project be checked without opening DatiPannello again.
        righe.Add("Impostati=" & DatiPannello.Impostati)
        IO.File.WriteAllLines(file, righe)
    End Sub

    Sub ApriProgetto(file As String)
        Dim righe As String() = IO.File.ReadAllLines(file)
        ' On an empty or foreign file nothing has been cleared yet, so the open project stays as
        ' it was.
        If righe.Length = 0 OrElse righe(0) <> "GaldaRel" Then
            Select Case lang
                Case "en-EN"
                    MsgBox("The file is not a project file.")
                Case "es-ES"
                    MsgBox("El archivo no es un archivo de proyecto.")
                Case Else
                    MsgBox("Il file non è un file di progetto.")
            End Select
            Return
        End If
        ' Lines without "=" are skipped. "lTB=4.5" gives the key "lTB" and the value "4.5"; a key
        ' that appears twice makes ToDictionary throw.
        Dim valori As Dictionary(Of String, String) = righe.Skip(1).Where(Function(r) r.Contains("=")).ToDictionary(Function(r) r.Split("="c)(0), Function(r) r.Substring(r.IndexOf("="c) + 1))
        NuovoProgetto()
        ' The product is chosen before the loop, so the texts that the loop writes, tfTB among
        ' them, are the ones that remain. An empty product is skipped and keeps the cleared state.
        If valori("ProdTB") <> "" Then TipologiaRinforzo.ScegliProdotto(valori("ProdTB"))
        For Each campo As Control In Campi()
            ' A file that lacks a line for any control in Campi throws here; files written by
            ' SalvaProgetto have every line.
            campo.Text = valori(campo.Name)
        Next
        DatiPannello.nfCB.Text = valori("nfCB")
        ' Setting RettRB also runs DatiPannello's CheckedChanged handler, which enables the boxes
        ' for the chosen section.
        DatiPannello.RettRB.Checked = CBool(valori("RettRB"))
        DatiPannello.Impostati = CBool(valori("Impostati"))
    End Sub

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NuovoProgetto()
    End Sub

    Private Sub MainForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The splash is the application's main form: closing it ends the program.
        SplashForm.Close()
    End Sub

    Private Sub NuovToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovToolStripMenuItem.Click
        NuovoProgetto()
    End Sub

    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        ' The second filter entry lets a project be opened whatever its extension; a cancelled
        ' dialog opens nothing.
        Using dialogo As New OpenFileDialog With {.Filter = "GaldaRel (*.gdr)|*.gdr|*.*|*.*"}
            If dialogo.ShowDialog(Me) = DialogResult.OK Then ApriProgetto(dialogo.FileName)
        End Using
    End Sub

    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click
        Using dialogo As New SaveFileDialog With {.Filter = "GaldaRel (*.gdr)|*.gdr"}
            If dialogo.ShowDialog(Me) = DialogResult.OK Then SalvaProgetto(dialogo.FileName)
        End Using
    End Sub

    Private Sub PannelloN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PannelloN1ToolStripMenuItem.Click
        ' The path is built from the program folder with Windows separators.
        ApriProgetto(My.Application.Info.DirectoryPath & "\bin\examples\PannelloN1.gdr")
    End Sub

    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub TipModBTX_Click(sender As Object, e As EventArgs) Handles TipModBTX.Click, SelezionaMuraturaToolStripMenuItem.Click
        TipologiaMuratura.ShowDialog(Me)
    End Sub

    Private Sub SelRinfBT_Click(sender As Object, e As EventArgs) Handles SelRinfBT.Click, CaratteristicheRinforzoToolStripMenuItem.Click
        TipologiaRinforzo.ShowDialog(Me)
    End Sub

    Private Sub TaglioBT_Click(sender As Object, e As EventArgs) Handles TaglioBT.Click
        ' OK there sets Impostati; Annulla or closing the window restores the values the dialog
        ' opened with.
        DatiPannello.ShowDialog(Me)
    End Sub

    Private Sub Ver_BTN_Click(sender As Object, e As EventArgs) Handles Ver_BTN.Click
        ' VerificaTaglio also sets the in-plane bending results that DettagliPressoFlessione
        ' shows.
        If LeggiDati() Then MostraEsito(TaglioLBL, VerificaTaglio(alfaT))
    End Sub

    Private Sub DetailsTaglioBT_Click(sender As Object, e As EventArgs) Handles DetailsTaglioBT.Click
        ' A new modeless instance opens on each click and runs no check, so it shows the results
        ' of the last check run.
        Call New DettagliTaglio().Show(Me)
    End Sub

    Private Sub VerPF_Click(sender As Object, e As EventArgs) Handles VerPF.Click
        If LeggiDati() Then MostraEsito(PFLBL, VerificaPressoFlessione())
    End Sub

    Private Sub DetailsPF_Click(sender As Object, e As EventArgs) Handles DetailsPF.Click
        Call New DettagliPressoFlessione().Show(Me)
    End Sub

    Private Sub BNT_VerSper_Click(sender As Object, e As EventArgs) Handles BNT_VerSper.Click
        ' This is the same shear check with alfaTSper (1.0) in place of alfaT (0.8).
        If LeggiDati() Then MostraEsito(LBL_Sper, VerificaTaglio(alfaTSper))
    End Sub

    Private Sub BTN_DetSper_Click(sender As Object, e As EventArgs) Handles BTN_DetSper.Click
        infoSperimentale.Show(Me)
    End Sub

    Private Sub RibaltamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RibaltamentoToolStripMenuItem.Click
        If Not LeggiDati() Then Return
        ' The check runs first, because the Dettagli form only shows the program-wide results.
        VerificaRibaltamento()
        Call New DettagliRibaltamento().Show(Me)
    End Sub

    Private Sub ConfinamentoColonnaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfinamentoColonnaToolStripMenuItem.Click
        If Not LeggiDati() Then Return
        VerificaConfinamento()
        Call New DettagliConfinamentoColonna().Show(Me)
    End Sub

    Private Sub GenRelazioneBT_Click(sender As Object, e As EventArgs) Handles GenRelazioneBT.Click
        If Not LeggiDati() Then Return
        ' The experimental run comes first and its Vtf and Vtr are copied, because the second
        ' VerificaTaglio overwrites the same globals. Vtf grows linearly with alfa, so with alfaT
        ' it is 0.8 times the experimental value.
        Dim sperimentale As Boolean = VerificaTaglio(alfaTSper)
        Dim VtfSper As Double = Vtf_Global, VtrSper As Double = Vtr_Global
        ' This run leaves the alfaT shear and bending results in the globals that the report
        ' reads.
        Dim taglio As Boolean = VerificaTaglio(alfaT)
        VerificaRibaltamento()
        VerificaConfinamento()
        ' oRettSez was set by LeggiDati from RettRB, so only the results of the chosen section
        ' reach the report.
        Dim NRmd As Double = If(oRettSez, NrmdCol_Global, NRmdCCol_Global)
        Dim NRmcd As Double = If(oRettSez, NrmcdCol_Global, NrmcdCCol_Global)
        ' Each key is replaced where it appears as "[key]" in the template. N1 gives one decimal
        ' with the current culture's separators, so 1234.56 becomes "1,234.6" under English
        ' settings. The ESITO values use the same >= comparisons as the checks.
        Dim valori As New Dictionary(Of String, String) From {
            {"MURATURA", MatLB.Text}, {"fm", ResCompTB.Text}, {"tau0", ResTagTB.Text}, {"E", ModElTB.Text}, {"G", ModTraTB.Text}, {"w", PeSpecTB.Text},
            {"PRODOTTO", ProdTB.Text}, {"MALTA", MaltaTB.Text}, {"DMAGLIA", DMagliaTB.Text}, {"An", AnTB.Text}, {"fT", fTTB.Text}, {"Ef", EfTB.Text}, {"epsu", epsuTB.Text}, {"tf", TipologiaRinforzo.tfTB.Text},
            {"l", DatiPannello.lTB.Text}, {"t", DatiPannello.tTB.Text}, {"h", DatiPannello.hTB.Text}, {"N", DatiPannello.NTB.Text}, {"nf", DatiPannello.nfCB.Text},
            {"b", DatiPannello.bTB.Text}, {"d", DatiPannello.dTB.Text}, {"D", DatiPannello.DiamTB.Text}, {"SEZIONE", If(oRettSez, DatiPannello.RettRB.Text, DatiPannello.CircRB.Text)},
            {"Ved", Ved_Global.ToString("N1")}, {"Med", Med_Global.ToString("N1")}, {"Msdtop", Msdtop_Global.ToString("N1")}, {"Msdbase", Msdbase_Global.ToString("N1")}, {"Vsd", VsdRib_Global.ToString("N1")}, {"Nsd", NsdCol_Global.ToString("N1")},
            {"Vt", Vt_Global.ToString("N1")}, {"Vtf", Vtf_Global.ToString("N1")}, {"Vtc", Vtc_Global.ToString("N1")}, {"Vtr", Vtr_Global.ToString("N1")}, {"ESITO_TAGLIO", Esito(taglio)},
            {"Vtf_SPER", VtfSper.ToString("N1")}, {"Vtr_SPER", VtrSper.ToString("N1")}, {"ESITO_SPER", Esito(sperimentale)},
            {"yn0", yn0_Global.ToString("N1")}, {"Mrd0", Mrd0_Global.ToString("N1")}, {"ESITO_PF_NR", Esito(Mrd0_Global >= Med_Global)},
            {"yn", yn_Global.ToString("N1")}, {"Mrd", Mrd_Global.ToString("N1")}, {"ESITO_PF_R", Esito(Mrd_Global >= Med_Global)},
            {"M0dtop", M0dtop_Global.ToString("N1")}, {"Mrdtop", Mrdtop_Global.ToString("N1")}, {"Vrdmtop", Vrdmtop_Global.ToString("N1")},
            {"M0dbase", M0dbase_Global.ToString("N1")}, {"Mrdbase", Mrdbase_Global.ToString("N1")}, {"Vrdmbase", Vrdmbase_Global.ToString("N1")},
            {"ESITO_RIB_NR_TOP", Esito(M0dtop_Global >= Msdtop_Global)}, {"ESITO_RIB_R_TOP", Esito(Mrdtop_Global >= Msdtop_Global)}, {"ESITO_RIB_V_TOP", Esito(Vrdmtop_Global >= VsdRib_Global)},
            {"ESITO_RIB_NR_BASE", Esito(M0dbase_Global >= Msdbase_Global)}, {"ESITO_RIB_R_BASE", Esito(Mrdbase_Global >= Msdbase_Global)}, {"ESITO_RIB_V_BASE", Esito(Vrdmbase_Global >= VsdRib_Global)},
            {"NRmd", NRmd.ToString("N1")}, {"NRmcd", NRmcd.ToString("N1")}, {"ESITO_COL_NR", Esito(NRmd >= NsdCol_Global)}, {"ESITO_COL_R", Esito(NRmcd >= NsdCol_Global)}}

        ' CreateObject needs Word installed and registered; every call after it is late bound.
        oWord = CreateObject("Word.Application")
        oDoc = oWord.Documents.Open(My.Application.Info.DirectoryPath & "\bin\models\Relazione.doc")
        For Each valore As KeyValuePair(Of String, String) In valori
            ' Replace:=2 is wdReplaceAll.
            oDoc.Content.Find.Execute(FindText:="[" & valore.Key & "]", ReplaceWith:=valore.Value, Replace:=2)
        Next
        oWord.Visible = True
        ' The flag records that a Word session is open and that oWord and oDoc refer to it.
        openWord = True
    End Sub

    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiServizioToolStripMenuItem.Click
        ' Any lang other than the two named cases, including the default "it-IT", gets the Italian
        ' text.
        Select Case lang
            Case "en-EN"
                MsgBox("GaldaRel is an aid to design: its results do not replace the judgement of the engineer, who checks the inputs and the results and signs the calculation. The software is provided as it is, with no warranty.", MsgBoxStyle.Information, "Terms of service")
            Case "es-ES"
                MsgBox("GaldaRel es una ayuda al proyecto: sus resultados no sustituyen el juicio del ingeniero, que comprueba los datos y los resultados y firma el cálculo. El software se entrega tal cual, sin garantía.", MsgBoxStyle.Information, "Términos de servicio")
            Case Else
                MsgBox("GaldaRel è un ausilio alla progettazione: i suoi risultati non sostituiscono il giudizio del progettista, che controlla i dati e i risultati e firma il calcolo. Il software è fornito così com'è, senza garanzia.", MsgBoxStyle.Information, "Termini di servizio")
        End Select
    End Sub

    Private Sub InformazioniSuVelvodorMasnoryAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuVelvodorMasnoryAppToolStripMenuItem.Click
        ' The file's text is shown exactly as it is.
        Dim versione As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\bin\system\version.txt")
        Select Case lang
            Case "en-EN"
                MsgBox("GaldaRel" & vbCrLf & "Version " & versione, MsgBoxStyle.Information, "About")
            Case "es-ES"
                MsgBox("GaldaRel" & vbCrLf & "Versión " & versione, MsgBoxStyle.Information, "Acerca de")
            Case Else
                MsgBox("GaldaRel" & vbCrLf & "Versione " & versione, MsgBoxStyle.Information, "Informazioni su")
        End Select
    End Sub

    Private Sub ControllaAggiornamentiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControllaAggiornamentiToolStripMenuItem.Click
        SplashForm.ControllaAggiornamenti()
    End Sub
End Class
