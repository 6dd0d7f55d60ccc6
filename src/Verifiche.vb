''' <summary>
''' The checks of the wall: shear, in-plane bending, overturning and column confinement. They read
''' the masonry and reinforcement boxes of MainForm, tf from TipologiaRinforzo and the inputs of
''' DatiPannello, compute in N and mm and set the program-wide results (kN, kNm, kN/m, kNm/m, yn in
''' mm) that the Dettagli forms and the report show.
''' </summary>
Module Verifiche
    Const FC As Double = 1.35
    Const gammaM As Double = 2
    Const gammaF As Double = 1.5
    Const gammaRd As Double = 2
    Public Const alfaT As Double = 0.8
    ' The experimental coefficient (bin\models\SperimentaleMinoza.doc).
    Public Const alfaTSper As Double = 1.0

    Private fmd, tau0d, w, Ef, epsfd, tf As Double
    Private l, t, h, N, nf As Double

    ''' <summary>Reads the inputs; when some are not set it says which and gives False.</summary>
    Function LeggiDati() As Boolean
        ' The names of the three inputs and the message around them, in the current language.
        Dim nomi As String(), messaggio As String
        Select Case lang
            Case "en-EN"
                nomi = {"the masonry type", "the reinforcement", "the panel data"}
                messaggio = "Set {0} first."
            Case "es-ES"
                nomi = {"el tipo de mampostería", "el refuerzo", "los datos del panel"}
                messaggio = "Primero seleccione {0}."
            Case Else
                nomi = {"la tipologia di muratura", "il rinforzo", "i dati del pannello"}
                messaggio = "Impostare prima {0}."
        End Select
        Dim impostati As Boolean() = {MainForm.ResCompTB.Text <> "", MainForm.EfTB.Text <> "", DatiPannello.Impostati}
        Dim mancanti As IEnumerable(Of String) = nomi.Where(Function(nome, i) Not impostati(i))
        If mancanti.Any() Then
            MsgBox(String.Format(messaggio, String.Join(", ", mancanti)))
            Return False
        End If

        fmd = CDbl(MainForm.ResCompTB.Text) / (FC * gammaM)
        tau0d = CDbl(MainForm.ResTagTB.Text) / (FC * gammaM)
        w = CDbl(MainForm.PeSpecTB.Text)
        Ef = CDbl(MainForm.EfTB.Text)
        epsfd = CDbl(MainForm.epsuTB.Text) / gammaF
        tf = CDbl(TipologiaRinforzo.tfTB.Text)
        With DatiPannello
            l = CDbl(.lTB.Text) * 1000
            t = CDbl(.tTB.Text) * 1000
            h = CDbl(.hTB.Text) * 1000
            N = CDbl(.NTB.Text) * 1000
            nf = CDbl(.nfCB.Text)
            Ved_Global = CDbl(.VedTB.Text)
            Med_Global = CDbl(.MedTB.Text)
            Msdtop_Global = CDbl(.MsdTopTB.Text)
            Msdbase_Global = CDbl(.MsdBaseTB.Text)
            VsdRib_Global = CDbl(.VsdTB.Text)
            NsdCol_Global = CDbl(.NsdTB.Text)
            oRettSez = .RettRB.Checked
        End With
        Return True
    End Function

    ''' <summary>Shear with the given alfaT (it sets the in-plane bending results too).</summary>
    Function VerificaTaglio(alfa As Double) As Boolean
        Dim sigma0 As Double = N / (l * t)
        Dim b As Double = Math.Min(Math.Max(h / l, 1), 1.5)
        Vt_Global = l * t * (1.5 * tau0d / b) * Math.Sqrt(1 + sigma0 / (1.5 * tau0d)) / 1000
        Vtf_Global = 1 / gammaRd * nf * tf * l * alfa * epsfd * Ef / 1000
        Vtc_Global = 0.25 * fmd * t * l / 1000
        Vtr_Global = Math.Min(Vt_Global + Vtf_Global, Vtc_Global)
        VerificaPressoFlessione()
        Return Vtr_Global >= Ved_Global
    End Function

    ''' <summary>In-plane bending; the verdict is that of the reinforced panel.</summary>
    Function VerificaPressoFlessione() As Boolean
        yn0_Global = N / (0.68 * fmd * t)
        Mrd0_Global = N * (l / 2 - 0.4 * yn0_Global) / 1000000.0
        Dim k As Double = nf * tf * Ef * epsfd
        yn_Global = (N + k * l) / (0.68 * fmd * t + k)
        Mrd_Global = (0.68 * fmd * t * yn_Global * (l / 2 - 0.4 * yn_Global) + k * (l - yn_Global) * yn_Global / 2) / 1000000.0
        Return Mrd_Global >= Med_Global
    End Function

    ''' <summary>Out-of-plane overturning per metre of wall, at the top and at the base.</summary>
    Sub VerificaRibaltamento()
        Dim Ntop As Double = N * 1000 / l
        Dim Nbase As Double = Ntop + w / 1000000.0 * 1000 * t * h
        SezioneRibaltamento(Ntop, M0dtop_Global, Mrdtop_Global, Vrdmtop_Global)
        SezioneRibaltamento(Nbase, M0dbase_Global, Mrdbase_Global, Vrdmbase_Global)
    End Sub

    Private Sub SezioneRibaltamento(Nx As Double, ByRef M0d As Double, ByRef Mrd As Double, ByRef Vrdm As Double)
        Dim yn0 As Double = Nx / (0.68 * fmd * 1000)
        M0d = Nx * (t / 2 - 0.4 * yn0) / 1000000.0
        Dim TT As Double = tf * 1000 * Ef * epsfd
        Dim yn As Double = (Nx + TT) / (0.68 * fmd * 1000)
        Mrd = (0.68 * fmd * 1000 * yn * (t / 2 - 0.4 * yn) + TT * t / 2) / 1000000.0
        Vrdm = 1000 * t * 1.5 * tau0d * Math.Sqrt(1 + Nx / (1000 * t) / (1.5 * tau0d)) / 1000
    End Sub

    ''' <summary>Column confinement, rectangular (oRettSez) or circular section.</summary>
    Sub VerificaConfinamento()
        Dim kk As Double = w * 1000 / 9.81 / 1000
        With DatiPannello
            If oRettSez Then
                Dim b As Double = CDbl(.bTB.Text) * 1000
                Dim d As Double = CDbl(.dTB.Text) * 1000
                Dim A As Double = b * d
                Dim fl As Double = 2 * tf * Ef * epsfd / Math.Max(b, d)
                Dim keff As Double = 1 - ((b - 40) ^ 2 + (d - 40) ^ 2) / (3 * A)
                NrmdCol_Global = fmd * A / 1000
                NrmcdCol_Global = (fmd + kk * keff * fl) * A / 1000
            Else
                Dim D As Double = CDbl(.DiamTB.Text) * 1000
                Dim A As Double = Math.PI * D ^ 2 / 4
                Dim fl As Double = 2 * tf * Ef * epsfd / D
                NRmdCCol_Global = fmd * A / 1000
                NrmcdCCol_Global = (fmd + kk * fl) * A / 1000
            End If
        End With
    End Sub

    ''' <summary>The verdict as the Dettagli forms write it.</summary>
    Function Esito(soddisfatta As Boolean) As String
        Select Case lang
            Case "en-EN"
                Return If(soddisfatta, "VERIFICATION SATISFIED", "VERIFICATION NOT SATISFIED")
            Case "es-ES"
                Return If(soddisfatta, "VERIFICACIÓN CONFORME", "VERIFICACIÓN NO CONFORME")
            Case Else
                Return If(soddisfatta, "VERIFICA SODDISFATTA", "VERIFICA NON SODDISFATTA")
        End Select
    End Function

    Sub MostraEsito(etichetta As Label, soddisfatta As Boolean)
        etichetta.Text = Esito(soddisfatta)
        etichetta.ForeColor = If(soddisfatta, Color.Green, Color.Red)
    End Sub
End Module
