Imports Microsoft.Office.Interop
Public Class infoSperimentale

    Private Sub ApriRelaz_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub RelSpeBTN_Click(sender As Object, e As EventArgs) Handles RelSpeBTN.Click
        Try
            ' Word is started through late-bound automation, and the instance and document are
            ' kept in the shared oWord and oDoc.
            oWord = CreateObject("Word.Application")
            oDoc = oWord.Documents.Open(My.Application.Info.DirectoryPath & "\bin\models\SperimentaleMinoza.doc")
            oWord.Visible = True
        Catch ex As Exception
            ' A missing Word installation or model file shows the exception text.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
