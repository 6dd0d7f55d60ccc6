''' <summary>
''' Refills the given combo box with its single fixed entry and selects it. The list is never empty,
''' so Items(0) exists.
''' </summary>
Module selMalta
    Sub chooseMalta(malta As ComboBox)
        Try
            Dim newList() As String = {"VELVODOR WALL STRUKTURA"}
            malta.Items.Clear()
            For Each element As String In newList
                malta.Items.Add(element)
            Next
            malta.SelectedItem = malta.Items(0)
        Catch ex As Exception

        End Try
    End Sub
End Module
