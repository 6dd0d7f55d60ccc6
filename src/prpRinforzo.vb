Module prpRinforzo
    Public Sub propRinf()

        Dim prodSel As Object
        Dim xi As String
        Dim xf, xe, xt, xv, xu As Double
        prodSel = TipologiaRinforzo.ProdCB.SelectedItem
        If prodSel = "VELVODOR MESH GLASS 40x40" Then
            xi = "40x40"


            xf = CDbl(7.25)
            xe = CDbl(1000)
            xt = CDbl(30000)
            xv = CDbl(0.018)
            xu = CDbl(0.597)


        ElseIf prodSel = "VELVODOR MESH GLASS 80x80" Then
            xi = "80x80"
            xf = CDbl(8.3)
            xe = CDbl(1000)
            xt = CDbl(30000)
            xv = CDbl(0.018)
            xu = CDbl(0.67)
        ElseIf prodSel = "VELVODOR MESH GLASS 33x33" Then
            xi = "33x33"
            xf = CDbl(3.6)
            xe = CDbl(1055.7)
            xt = CDbl(27000)
            xv = CDbl(0.021)
            xu = CDbl(0.035)

        ElseIf prodSel = "VELVODOR MESH GLASS 66x66L" Then
            xi = "66x66"
            xf = CDbl(3.6)
            xe = CDbl(527.85)
            xt = CDbl(27000)
            xv = CDbl(0.021)
            xu = CDbl(0.035)
        ElseIf prodSel = "VELVODOR MESH GLASS 66x66W" Then
            xi = "66x66"
            xf = CDbl(5.4)
            xe = CDbl(1312.5)
            xt = CDbl(27000)
            xv = CDbl(0.021)
            xu = CDbl(0.035)
        ElseIf prodSel = "VELVODOR MESH GLASS 99x99" Then
            xi = "99x99"
            xf = CDbl(3.6)
            xe = CDbl(351.9)
            xt = CDbl(27000)
            xv = CDbl(0.021)
            xu = CDbl(0.035)
        End If


        With TipologiaRinforzo
            .DMagliaTB.Text = xi
            .AnTB.Text = xf.ToString
            .fTTB.Text = xe.ToString
            .EfTB.Text = xt.ToString
            .epsuTB.Text = xv.ToString
            .tfTB.Text = xu.ToString

        End With
    End Sub
End Module
