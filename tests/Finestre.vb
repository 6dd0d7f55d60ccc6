''' <summary>
''' Test helpers: the program's default form instances, the message boxes that a step shows
''' (answered and recorded, so that no modal box hangs a run) and its modal dialogs (handled by
''' the test's own code).
''' </summary>
Module Finestre
    ''' <summary>The texts of the message boxes shown during the last Esegui call.</summary>
    Public Messaggi As New List(Of String)

    Public ReadOnly Property Forms As Global.GaldaRel.My.MyProject.MyForms
        Get
            Return Global.GaldaRel.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs a step. Every message box it shows is recorded and answered with risposta; the first
    ''' modal dialog it opens is handed to dialogo.
    ''' </summary>
    Public Sub Esegui(azione As Action, Optional dialogo As Action(Of Form) = Nothing, Optional risposta As DialogResult = DialogResult.OK)
        Messaggi.Clear()
        Dim gestito As Boolean
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           ' Mono's message box draws its text: it is kept in the form's field msgbox_text.
                                           Messaggi.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.DialogResult = risposta
                                       ElseIf dialogo IsNot Nothing AndAlso Not gestito AndAlso f.Modal AndAlso f.Visible Then
                                           gestito = True
                                           dialogo(f)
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

    ''' <summary>A new project in a shown MainForm.</summary>
    Public Function Principale() As MainForm
        Forms.MainForm.Show()
        Forms.MainForm.NuovoProgetto()
        Return Forms.MainForm
    End Function

    ''' <summary>Chooses masonry type i (0-based) and reinforcement product p through MainForm's buttons.</summary>
    Public Sub ScegliMateriali(tipo As Integer, prodotto As Integer)
        Esegui(Sub() Forms.MainForm.TipModBTX.PerformClick(),
               Sub(f)
                   DirectCast(f, TipologiaMuratura).TipoCB.SelectedIndex = tipo
                   DirectCast(f, TipologiaMuratura).OkBT.PerformClick()
               End Sub)
        Esegui(Sub() Forms.MainForm.SelRinfBT.PerformClick(),
               Sub(f)
                   DirectCast(f, TipologiaRinforzo).ProdCB.SelectedIndex = prodotto
                   DirectCast(f, TipologiaRinforzo).OkBT.PerformClick()
               End Sub)
    End Sub

    ''' <summary>Enters the panel data through TaglioBT: l, t, h, N, Ved, Med, Msd,top, Msd,base, Vsd, b, d, D, Nsd.</summary>
    Public Sub ImpostaPannello(valori As String(), Optional circolare As Boolean = False)
        Esegui(Sub() Forms.MainForm.TaglioBT.PerformClick(),
               Sub(f)
                   Dim dati = DirectCast(f, DatiPannello)
                   dati.CircRB.Checked = circolare
                   dati.RettRB.Checked = Not circolare
                   For i As Integer = 0 To valori.Length - 1
                       dati.Caselle()(i).Text = valori(i)
                   Next
                   ' Clicked once the tick is over, so that the tick after it can answer a message box;
                   ' a dialog that refused its data is then closed with Annulla.
                   dati.BeginInvoke(Sub()
                                        dati.OkBT.PerformClick()
                                        If dati.DialogResult <> DialogResult.OK Then dati.AnnullaBT.PerformClick()
                                    End Sub)
               End Sub)
    End Sub

    ' The panel of the hand-worked cases: l 4 m, t 0.4 m, h 3 m, N 400 kN.
    Public Function Pannello(Ved As String, Med As String) As String()
        Return {"4", "0.4", "3", "400", Ved, Med, "5", "8", "20", "0.4", "0.4", "0.5", "200"}
    End Function

    Public Const MattoniPieni As Integer = 6
    Public Const Rete40x40 As Integer = 0
    Public Const Rete66x66W As Integer = 4

    Public Function Aperta(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function
End Module
