''' <summary>
''' On load, shows the global values yn0, Mrd0, yn, Mrd and Med to one decimal, then marks two
''' checks as passed in green or failed in red. The checks compare Mrd0_Global and Mrd_Global
''' against Med_Global, with wording chosen by lang.
''' </summary>
Public Class DettagliPressoFlessione

    Private Sub DettagliPressoFlessione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim VerificaSoddisfatta As String
        Dim VerificaNonSoddisfatta As String

        ' Verdict wording exists only for these three culture codes.
        If lang = "it-IT" Then
            VerificaSoddisfatta = "VERIFICA SODDISFATTA"
            VerificaNonSoddisfatta = "VERIFICA NON SODDISFATTA"
        ElseIf lang = "en-EN" Then
            VerificaSoddisfatta = "VERIFICATION SATISFIED"
            VerificaNonSoddisfatta = "VERIFICATION NOT SATISFIED"
        ElseIf lang = "es-ES" Then
            VerificaSoddisfatta = "VERIFICACIÓN CONFORME"
            VerificaNonSoddisfatta = "VERIFICACIÓN NO CONFORME"
        End If

        ' "N1" rounds to one decimal with group separators, e.g. 1234.56 shows as 1,234.6 in
        ' English.
        yn0TB.Text = yn0_Global.ToString("N1")
        Mrd0TB.Text = Mrd0_Global.ToString("N1")
        MedTB.Text = Med_Global.ToString("N1")

        ynTB.Text = yn_Global.ToString("N1")
        MrdTB.Text = Mrd_Global.ToString("N1")
        ' Med appears twice, once beside each check.
        Med2TB.Text = Med_Global.ToString("N1")

        ' Equality passes, e.g. Mrd0 = Med = 50.0 is satisfied.
        If Mrd0_Global >= Med_Global Then
            MurNRLBL.Text = VerificaSoddisfatta
            MurNRLBL.ForeColor = Color.Green
            ' The failed text starts further left than the satisfied text.
            MurNRLBL.Location = New Point(47, 145)
        Else
            MurNRLBL.Text = VerificaNonSoddisfatta
            MurNRLBL.ForeColor = Color.Red
            MurNRLBL.Location = New Point(29, 145)
        End If

        ' Same rule as above, applied to Mrd.
        If Mrd_Global >= Med_Global Then
            MurRLBL.Text = VerificaSoddisfatta
            MurRLBL.ForeColor = Color.Green
            MurRLBL.Location = New Point(47, 145)
        Else
            MurRLBL.Text = VerificaNonSoddisfatta
            MurRLBL.ForeColor = Color.Red
            MurRLBL.Location = New Point(29, 145)
        End If

    End Sub

End Class
