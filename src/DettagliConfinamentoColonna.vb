''' <summary>
''' When the form loads, it fills four text boxes from shared globals and compares two resistance
''' values with NsdCol_Global, setting each result label to a green pass text or a red fail text in
''' the language given by lang.
''' </summary>
Public Class DettagliConfinamentoColonna

    Private Sub DettagliConfinamentoColonna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim valid As String
        Dim invalid As String

        ' Only these three lang codes set the texts; any other code leaves valid and invalid as
        ' Nothing, so both labels show empty text.
        If lang = "it-IT" Then
            valid = "VERIFICA SODDISFATTA"
            invalid = "VERIFICA NON SODDISFATTA"
        ElseIf lang = "en-EN" Then
            valid = "VERIFICATION SATISFIED"
            invalid = "VERIFICATION NOT SATISFIED"
        ElseIf lang = "es-ES" Then
            valid = "VERIFICACIÓN CONFORME"
            invalid = "VERIFICACIÓN NO CONFORME"
        End If

        ' oRettSez picks the pair of globals behind the resistance boxes and checks: the
        ' ...Col_Global pair when True, the ...CCol_Global pair otherwise; the load shown is the
        ' same either way.
        If oRettSez Then
            ' N1 gives one decimal with group separators from the current culture, e.g. 1234.56
            ' shows as 1,234.6 under en-US.
            NsdTB.Text = NsdCol_Global.ToString("N1")
            Nsd2TB.Text = NsdCol_Global.ToString("N1")
            NRmdTB.Text = NrmdCol_Global.ToString("N1")
            NRmcdTB.Text = NrmcdCol_Global.ToString("N1")

            ' Equality passes: 1200.0 against a load of 1200.0 gets the valid text in green.
            If NrmdCol_Global >= NsdCol_Global Then
                NRLBL.Text = valid
                NRLBL.ForeColor = Color.Green
                NRLBL.Visible = True
                ' The label sits at x 39 for the pass text and at x 23 for the fail text; y stays
                ' 92.
                NRLBL.Location = New Point(39, 92)
            Else
                NRLBL.Text = invalid
                NRLBL.ForeColor = Color.Red
                NRLBL.Visible = True
                NRLBL.Location = New Point(23, 92)
            End If

            If NrmcdCol_Global >= NsdCol_Global Then
                RLBL.Text = valid
                RLBL.ForeColor = Color.Green
                RLBL.Visible = True
                RLBL.Location = New Point(39, 92)
            Else
                RLBL.Text = invalid
                RLBL.ForeColor = Color.Red
                RLBL.Visible = True
                RLBL.Location = New Point(23, 92)
            End If
        Else
            NsdTB.Text = NsdCol_Global.ToString("N1")
            Nsd2TB.Text = NsdCol_Global.ToString("N1")
            NRmdTB.Text = NRmdCCol_Global.ToString("N1")
            NRmcdTB.Text = NrmcdCCol_Global.ToString("N1")

            ' Same rule as above, applied to the alternative resistance globals.
            If NRmdCCol_Global >= NsdCol_Global Then
                NRLBL.Text = valid
                NRLBL.ForeColor = Color.Green
                NRLBL.Visible = True
                NRLBL.Location = New Point(39, 92)
            Else
                NRLBL.Text = invalid
                NRLBL.ForeColor = Color.Red
                NRLBL.Visible = True
                NRLBL.Location = New Point(23, 92)
            End If

            If NrmcdCCol_Global >= NsdCol_Global Then
                RLBL.Text = valid
                RLBL.ForeColor = Color.Green
                RLBL.Visible = True
                RLBL.Location = New Point(39, 92)
            Else
                RLBL.Text = invalid
                RLBL.ForeColor = Color.Red
                RLBL.Visible = True
                RLBL.Location = New Point(23, 92)
            End If
        End If
    End Sub

End Class
