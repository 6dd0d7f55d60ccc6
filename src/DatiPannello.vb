Public Class DatiPannello
    ' True once OK has accepted the data; the values stay in the boxes for the next checks.
    Public Impostati As Boolean
    ' The values shown when the dialog opened, given back by Annulla and by closing the window.
    Private precedenti As String()

    Public Function Caselle() As TextBox()
        Return {lTB, tTB, hTB, NTB, VedTB, MedTB, MsdTopTB, MsdBaseTB, VsdTB, bTB, dTB, DiamTB, NsdTB}
    End Function

    Private Sub DatiPannello_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then Return
        ' Mono keeps the DialogResult of the last showing, which would let closing pass for OK.
        DialogResult = DialogResult.None
        precedenti = Caselle().Select(Function(c) c.Text).Concat({nfCB.Text, CStr(RettRB.Checked)}).ToArray()
    End Sub

    Private Sub RettRB_CheckedChanged(sender As Object, e As EventArgs) Handles RettRB.CheckedChanged
        bTB.Enabled = RettRB.Checked
        dTB.Enabled = RettRB.Checked
        DiamTB.Enabled = Not RettRB.Checked
        CircRB.Checked = Not RettRB.Checked
    End Sub

    Private Sub OkBT_Click(sender As Object, e As EventArgs) Handles OkBT.Click
        For Each casella As TextBox In Caselle().Where(Function(c) c.Enabled)
            If Not IsNumeric(casella.Text) Then
                Select Case lang
                    Case "en-EN"
                        MsgBox("Enter a number in every field.")
                    Case "es-ES"
                        MsgBox("Introduzca un número en cada campo.")
                    Case Else
                        MsgBox("Inserire un numero in ogni campo.")
                End Select
                casella.Focus()
                Return
            End If
        Next
        Impostati = True
        DialogResult = DialogResult.OK
    End Sub

    Private Sub DatiPannello_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If DialogResult = DialogResult.OK Then Return
        Dim caselle As TextBox() = Me.Caselle()
        For i As Integer = 0 To caselle.Length - 1
            caselle(i).Text = precedenti(i)
        Next
        nfCB.Text = precedenti(caselle.Length)
        RettRB.Checked = CBool(precedenti(caselle.Length + 1))
    End Sub
End Class
