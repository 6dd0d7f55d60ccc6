''' <summary>
''' Shows the overturning check results when the form loads. It fills read-only text boxes with
''' shared acting and resisting moments and shears, each formatted to one decimal. It then sets six
''' verdict labels by comparing each resisting value with its acting value at the top and base. The
''' verdict wording is chosen from the shared lang setting.
''' </summary>
Public Class DettagliRibaltamento

    Private Sub DettagliRibaltamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim VERIFICASODDISFATTA As String
        Dim VERIFICANONSODDISFATTA As String

        ' Only the codes it-IT, en-EN and es-ES assign the two verdict strings.
        If lang = "it-IT" Then
            VERIFICASODDISFATTA = "VERIFICA SODDISFATTA"
            VERIFICANONSODDISFATTA = "VERIFICA NON SODDISFATTA"

        ElseIf lang = "en-EN" Then
            VERIFICASODDISFATTA = "VERIFICATION SATISFIED"
            VERIFICANONSODDISFATTA = "VERIFICATION NOT SATISFIED"

        ElseIf lang = "es-ES" Then
            VERIFICASODDISFATTA = "VERIFICACIÓN CONFORME"
            VERIFICANONSODDISFATTA = "VERIFICACIÓN NO CONFORME"

        End If


        ' "N1" rounds to one decimal and follows the current thread culture, not lang, so 1234.56
        ' may show as 1,234.6 or 1.234,6.
        MsdtopTB.Text = Msdtop_Global.ToString("N1")
        MsdbaseTB.Text = Msdbase_Global.ToString("N1")
        M0dbaseTB.Text = M0dbase_Global.ToString("N1")
        M0dtopTB.Text = M0dtop_Global.ToString("N1")

        ' The acting moments are shown a second time, next to the resisting moments.
        Msd2topTB.Text = Msdtop_Global.ToString("N1")
        Msd2BaseTB.Text = Msdbase_Global.ToString("N1")
        MrdTopTB.Text = Mrdtop_Global.ToString("N1")
        MRdBaseTB.Text = Mrdbase_Global.ToString("N1")

        ' One acting shear value serves both the top and base shear checks.
        VsdTB.Text = VsdRib_Global.ToString("N1")
        Vsd2TB.Text = VsdRib_Global.ToString("N1")
        VrdmtopTB.Text = Vrdmtop_Global.ToString("N1")
        VrdmbaseTB.Text = Vrdmbase_Global.ToString("N1")
        ' Equal values count as satisfied, so 120.0 against 120.0 turns green. The longer failure
        ' text starts further left, at x 23 instead of 39.
        If M0dbase_Global >= Msdbase_Global Then
            NRBASELBL.Text = VERIFICASODDISFATTA
            NRBASELBL.ForeColor = Color.Green
            NRBASELBL.Location = New Point(39, 92)

        Else
            NRBASELBL.Text = VERIFICANONSODDISFATTA
            NRBASELBL.ForeColor = Color.Red
            NRBASELBL.Location = New Point(23, 92)
        End If

        If M0dtop_Global >= Msdtop_Global Then
            NRTOPLBL.Text = VERIFICASODDISFATTA
            NRTOPLBL.ForeColor = Color.Green
            NRTOPLBL.Location = New Point(39, 92)

        Else
            NRTOPLBL.Text = VERIFICANONSODDISFATTA
            NRTOPLBL.ForeColor = Color.Red
            NRTOPLBL.Location = New Point(23, 92)
        End If

        ' The same acting base moment is checked against a second resisting value.
        If Mrdbase_Global >= Msdbase_Global Then
            RBASELBL.Text = VERIFICASODDISFATTA
            RBASELBL.ForeColor = Color.Green
            RBASELBL.Location = New Point(39, 92)

        Else
            RBASELBL.Text = VERIFICANONSODDISFATTA
            RBASELBL.ForeColor = Color.Red
            RBASELBL.Location = New Point(23, 92)
        End If


        If Mrdtop_Global >= Msdtop_Global Then
            RTOPLBL.Text = VERIFICASODDISFATTA
            RTOPLBL.ForeColor = Color.Green
            RTOPLBL.Location = New Point(39, 92)

        Else
            RTOPLBL.Text = VERIFICANONSODDISFATTA
            RTOPLBL.ForeColor = Color.Red
            RTOPLBL.Location = New Point(23, 92)
        End If

        ' Shear checks compare the top and base resisting shears with the single acting shear.
        If Vrdmbase_Global >= VsdRib_Global Then
            VRBASELBL.Text = VERIFICASODDISFATTA
            VRBASELBL.ForeColor = Color.Green
            VRBASELBL.Location = New Point(39, 92)

        Else
            VRBASELBL.Text = VERIFICANONSODDISFATTA
            VRBASELBL.ForeColor = Color.Red
            VRBASELBL.Location = New Point(23, 92)
        End If

        If Vrdmtop_Global >= VsdRib_Global Then
            VRTOPLBL.Text = VERIFICASODDISFATTA
            VRTOPLBL.ForeColor = Color.Green
            VRTOPLBL.Location = New Point(39, 92)

        Else
            VRTOPLBL.Text = VERIFICANONSODDISFATTA
            VRTOPLBL.ForeColor = Color.Red
            VRTOPLBL.Location = New Point(23, 92)
        End If
    End Sub
End Class
