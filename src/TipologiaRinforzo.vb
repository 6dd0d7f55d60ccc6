Public Class TipologiaRinforzo

    Private Sub TipologiaRinforzo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Riempi()
    End Sub

    ''' <summary>Chooses a product as the project file names it, so that its values follow.</summary>
    Public Sub ScegliProdotto(prodotto As String)
        Riempi()
        ProdCB.SelectedItem = prodotto
    End Sub

    Private Sub Riempi()
        If MaterialeCB.Items.Count = 0 Then
            ' The material name that SelRinf.chooseProd compares.
            Select Case lang
                Case "en-EN"
                    MaterialeCB.Items.Add("Glass")
                Case "es-ES"
                    MaterialeCB.Items.Add("Vidrio")
                Case Else
                    MaterialeCB.Items.Add("Vetro")
            End Select
            MaterialeCB.SelectedIndex = 0
            chooseMalta(MaltaCB)
        End If
    End Sub

    Private Sub MaterialeCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MaterialeCB.SelectedIndexChanged
        chooseProd(ProdCB, MaterialeCB)
    End Sub

    Private Sub ProdCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProdCB.SelectedIndexChanged
        propRinf()
    End Sub

    Private Sub TipologiaRinforzo_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' Mono keeps the DialogResult of the last showing, which would let closing pass for OK.
        If Visible Then DialogResult = DialogResult.None
    End Sub

    ' Annulla and the window's X give back the product that MainForm shows, and so its tf.
    Private Sub TipologiaRinforzo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If DialogResult <> DialogResult.OK Then ScegliProdotto(MainForm.ProdTB.Text)
    End Sub

    Private Sub OkBT_Click(sender As Object, e As EventArgs) Handles OkBT.Click
        With MainForm
            .ProdTB.Text = ProdCB.Text
            .MaltaTB.Text = MaltaCB.Text
            .DMagliaTB.Text = DMagliaTB.Text
            .AnTB.Text = AnTB.Text
            .fTTB.Text = fTTB.Text
            .EfTB.Text = EfTB.Text
            .epsuTB.Text = epsuTB.Text
        End With
    End Sub
End Class
