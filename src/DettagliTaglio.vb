''' <summary>
''' Shows the shear and masonry bending results that were computed elsewhere and stored in globals,
''' all formatted to one decimal place. Each of its three checks gets a localized verdict label:
''' green when resistance reaches demand, red otherwise.
''' </summary>
Public Class DettagliTaglio

    Private Sub DettagliTaglio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim verificasoddisfattastring As String
        Dim verificanonsoddisfattastring As String
        ' The verdict wording follows the global lang code, and only the Italian, English and
        ' Spanish codes are handled.
        If lang = "it-IT" Then
            verificasoddisfattastring = "VERIFICA SODDISFATTA"
            verificanonsoddisfattastring = "VERIFICA NON SODDISFATTA"
        ElseIf lang = "en-EN" Then
            verificasoddisfattastring = "VERIFICATION SATISFIED"
            verificanonsoddisfattastring = "VERIFICATION NOT SATISFIED"
        ElseIf lang = "es-ES" Then
            verificasoddisfattastring = "VERIFICACIÓN CONFORME"
            verificanonsoddisfattastring = "VERIFICACIÓN NO CONFORME"
        End If


        'TAGLIO

        VtTB.Text = Vt_Global.ToString("N1")
        ' "N1" gives one decimal digit with culture group separators, for example 1234.56 becomes
        ' "1,234.6" under an English culture.
        VtfTB.Text = Vtf_Global.ToString("N1")
        VtcTB.Text = Vtc_Global.ToString("N1")
        VtrTB.Text = Vtr_Global.ToString("N1")
        VedTB.Text = Ved_Global.ToString("N1")
        ' Equality counts as satisfied. Each outcome puts the label at its own x position.
        If Vtr_Global >= Ved_Global Then
            RLBL.Text = verificasoddisfattastring
            RLBL.ForeColor = Color.Green
            RLBL.Location = New Point(35, 183)
        Else
            RLBL.Text = verificanonsoddisfattastring
            RLBL.ForeColor = Color.Red
            RLBL.Location = New Point(20, 183)
        End If


        'MURATURA MALTA CEMENTIZIA NON RINFORZATA

        yn0TB.Text = yn0_Global.ToString("N1")
        Mrd0TB.Text = Mrd0_Global.ToString("N1")
        MedTB.Text = Med_Global.ToString("N1")

        ' The unreinforced check compares Mrd0_Global with the same Med_Global demand used below.
        If Mrd0_Global >= Med_Global Then
            MurNRLBL.Text = verificasoddisfattastring
            MurNRLBL.ForeColor = Color.Green
            MurNRLBL.Location = New Point(47, 145)
        Else
            MurNRLBL.Text = verificanonsoddisfattastring
            MurNRLBL.ForeColor = Color.Red
            MurNRLBL.Location = New Point(29, 145)
        End If

        'MURATURA MALTA CEMENTIZIA RINFORZATA

        ynTB.Text = yn_Global.ToString("N1")
        MrdTB.Text = Mrd_Global.ToString("N1")
        ' Med_Global appears in both masonry sections, so the two verdicts differ only through
        ' their resistances.
        Med2TB.Text = Med_Global.ToString("N1")

        If Mrd_Global >= Med_Global Then
            MurRLBL.Text = verificasoddisfattastring
            MurRLBL.ForeColor = Color.Green
            MurRLBL.Location = New Point(47, 145)
        Else
            MurRLBL.Text = verificanonsoddisfattastring
            MurRLBL.ForeColor = Color.Red
            MurRLBL.Location = New Point(29, 145)
        End If

    End Sub
End Class
