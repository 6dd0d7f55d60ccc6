''' <summary>
''' Test helpers: the program's default form instances, and the message boxes that a step shows
''' (answered and recorded, so that no modal box hangs a run).
''' </summary>
Module Finestre
    ''' <summary>The texts of the message boxes shown during the last Esegui call.</summary>
    Public Messaggi As New List(Of String)

    ''' <summary>Runs a step; every message box it shows is recorded and answered with the given button.</summary>
    Public Sub Esegui(azione As Action, Optional risposta As DialogResult = DialogResult.OK)
        Messaggi.Clear()
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           ' Mono's message box draws its text: it is kept in the form's field msgbox_text.
                                           Messaggi.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.DialogResult = risposta
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            azione()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
    End Sub
End Module
