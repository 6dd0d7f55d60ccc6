' Stand-in for Word (a host program that can't be had here). CreateObject("Word.Application") makes
' its Application. A document is the text of its file; Content.Find.Execute replaces text in it;
' making Word visible "shows" each open document by writing its text to standard output.
Namespace Word

    <ProgId("Word.Application")>
    Public Class Application
        Public ReadOnly Property Documents As New Documents
        Private mostrata As Boolean

        Public Property Visible As Boolean
            Get
                Return mostrata
            End Get
            Set(value As Boolean)
                mostrata = value
                If value Then
                    For Each documento As Document In Documents.Aperti
                        Console.WriteLine(documento.Content.Text)
                    Next
                End If
            End Set
        End Property
    End Class

    Public Class Documents
        Friend ReadOnly Aperti As New List(Of Document)

        Public Function Open(FileName As String) As Document
            Dim documento As New Document(File.ReadAllText(FileName))
            Aperti.Add(documento)
            Return documento
        End Function
    End Class

    Public Class Document
        Public ReadOnly Property Content As Range

        Friend Sub New(testo As String)
            Content = New Range With {.Text = testo}
        End Sub
    End Class

    Public Class Range
        Friend Text As String

        Public ReadOnly Property Find As Find
            Get
                Return New Find(Me)
            End Get
        End Property
    End Class

    Public Class Find
        Private ReadOnly ambito As Range

        Friend Sub New(ambito As Range)
            Me.ambito = ambito
        End Sub

        ''' <summary>Finds FindText; Replace 1 replaces its first occurrence, 2 (wdReplaceAll) all of them.</summary>
        Public Function Execute(Optional FindText As String = "", Optional ReplaceWith As String = "", Optional Replace As Integer = 0) As Boolean
            Dim i As Integer = ambito.Text.IndexOf(FindText, StringComparison.Ordinal)
            If i < 0 Then Return False
            If Replace = 2 Then
                ambito.Text = ambito.Text.Replace(FindText, ReplaceWith)
            ElseIf Replace = 1 Then
                ambito.Text = ambito.Text.Remove(i, FindText.Length).Insert(i, ReplaceWith)
            End If
            Return True
        End Function
    End Class

End Namespace
