''' <summary>
''' Reads the product chosen in TipologiaRinforzo's ProdCB and picks a fixed set of six values for
''' that exact product name. It then writes them into the form's text boxes. The names must match
''' the strings SelRinf puts in the list. The two 66x66 products share the same mesh text but differ
''' in two values.
''' </summary>
Module prpRinforzo
    Public Sub propRinf()

        Dim prodSel As Object
        Dim maglia As String
        Dim an, fT, ef, epsu, tf As Double
        prodSel = TipologiaRinforzo.ProdCB.SelectedItem
        If prodSel = "VELVODOR MESH GLASS 40x40" Then
            maglia = "40x40"


            an = 7.25
            fT = 1000
            ef = 30000
            epsu = 0.018
            tf = 0.597


        ElseIf prodSel = "VELVODOR MESH GLASS 80x80" Then
            maglia = "80x80"
            an = 8.3
            fT = 1000
            ef = 30000
            epsu = 0.018
            tf = 0.67
        ElseIf prodSel = "VELVODOR MESH GLASS 33x33" Then
            maglia = "33x33"
            an = 3.6
            fT = 1055.7
            ef = 27000
            epsu = 0.021
            tf = 0.035

        ElseIf prodSel = "VELVODOR MESH GLASS 66x66L" Then
            maglia = "66x66"
            an = 3.6
            fT = 527.85
            ef = 27000
            epsu = 0.021
            tf = 0.035
        ElseIf prodSel = "VELVODOR MESH GLASS 66x66W" Then
            maglia = "66x66"
            an = 5.4
            fT = 1312.5
            ef = 27000
            epsu = 0.021
            tf = 0.035
        ElseIf prodSel = "VELVODOR MESH GLASS 99x99" Then
            maglia = "99x99"
            an = 3.6
            fT = 351.9
            ef = 27000
            epsu = 0.021
            tf = 0.035
        End If


        With TipologiaRinforzo
            .DMagliaTB.Text = maglia
            ' ToString follows the current culture, so 0.018 may appear as "0,018" where the
            ' decimal separator is a comma.
            .AnTB.Text = an.ToString
            .fTTB.Text = fT.ToString
            .EfTB.Text = ef.ToString
            .epsuTB.Text = epsu.ToString
            .tfTB.Text = tf.ToString

        End With
    End Sub
End Module
