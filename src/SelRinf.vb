''' <summary>
''' Fills the product combo box with the fixed list of mesh products, but only when the material box
''' shows the glass material name for the current language. Otherwise the box is left empty.
''' </summary>
Module SelRinf
    Sub chooseProd(prodotti As ComboBox, material As ComboBox)
        'populate the combo boxes based on chosen material
        Try
            Dim newList() As String = {"VELVODOR MESH GLASS 40x40", "VELVODOR MESH GLASS 80x80", "VELVODOR MESH GLASS 33x33", "VELVODOR MESH GLASS 66x66L", "VELVODOR MESH GLASS 66x66W", "VELVODOR MESH GLASS 99x99"}
            Dim tipoMat As String
            ' The material name compared below depends on the shared lang setting. Any culture
            ' other than English or Spanish falls back to the Italian name.
            Select Case lang
                Case "en-EN"
                    tipoMat = "Glass"
                Case "es-ES"
                    tipoMat = "Vidrio"
                Case Else
                    tipoMat = "Vetro"
            End Select
            prodotti.Items.Clear()
            If material.Text = tipoMat Then
                For Each element As String In newList
                    prodotti.Items.Add(element)
                Next
            End If
            ' When the list stayed empty, Items(0) throws and the empty Catch swallows it, leaving
            ' the box cleared with nothing selected.
            prodotti.SelectedItem = prodotti.Items(0)
        Catch ex As Exception

        End Try
    End Sub
End Module
