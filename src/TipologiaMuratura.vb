''' <summary>
''' Lets the user pick a masonry type from a fixed table and, on OK, copies that row's name and five
''' values into MainForm's masonry boxes, where LeggiDati reads them. The combo is filled from
''' column 0 of the table, so combo index i is always table row i.
''' </summary>
Public Class TipologiaMuratura
    ' The masonry types with fm, tau0 [N/mm2], E, G [N/mm2] and w [kN/m3]: the lower strength of
    ' each range and the mean moduli.
    Private ReadOnly tipologie As Object(,) = {
        {"Muratura in pietrame disordinata", 1.0, 0.018, 870, 290, 19},
        {"Muratura a conci sbozzati", 2.0, 0.035, 1230, 410, 20},
        {"Muratura in pietre a spacco con buona tessitura", 2.6, 0.056, 1740, 580, 21},
        {"Muratura irregolare di pietra tenera", 1.4, 0.028, 1080, 360, 16},
        {"Muratura a conci regolari di pietra tenera", 2.0, 0.04, 1410, 450, 16},
        {"Muratura a blocchi lapidei squadrati", 5.8, 0.09, 2850, 950, 22},
        {"Muratura in mattoni pieni e malta di calce", 2.6, 0.05, 1500, 500, 18},
        {"Muratura in mattoni semipieni con malta cementizia", 5.0, 0.08, 4550, 1138, 15}}

    Private Sub TipologiaMuratura_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling only an empty list keeps the names from being added twice if Load runs again on
        ' the same instance.
        If TipoCB.Items.Count = 0 Then
            For i As Integer = 0 To tipologie.GetUpperBound(0)
                TipoCB.Items.Add(tipologie(i, 0))
            Next
            TipoCB.SelectedIndex = 0
        End If
    End Sub

    Private Sub OkBT_Click(sender As Object, e As EventArgs) Handles OkBT.Click
        Dim i As Integer = TipoCB.SelectedIndex
        With MainForm
            .MatLB.Text = tipologie(i, 0)
            ' ToString follows the current culture, so 2.6 becomes "2,6" under Italian settings;
            ' CDbl in LeggiDati reads it back under the same culture.
            .ResCompTB.Text = tipologie(i, 1).ToString
            .ResTagTB.Text = tipologie(i, 2).ToString
            .ModElTB.Text = tipologie(i, 3).ToString
            .ModTraTB.Text = tipologie(i, 4).ToString
            .PeSpecTB.Text = tipologie(i, 5).ToString
        End With
    End Sub
End Class
