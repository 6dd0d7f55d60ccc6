<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class WordTests
    ''' <summary>What Word shows (the stand-in writes a visible document to standard output).</summary>
    Private Function Mostrato(azione As Action) As String
        ' Console.Out is restored in Finally even if the action throws, so later output is not
        ' swallowed.
        Dim uscita As New StringWriter, prima = Console.Out
        Console.SetOut(uscita)
        Try
            azione()
        Finally
            Console.SetOut(prima)
        End Try
        Return uscita.ToString()
    End Function

    <Test>
    Public Sub LaRelazioneRiportaIValoriDelPannello()
        Dim m = Principale()
        ScegliMateriali(MattoniPieni, Rete40x40)
        ImpostaPannello(Pannello("300", "600"))
        Dim testo = Mostrato(Sub() m.GenRelazioneBT.PerformClick())
        StringAssert.Contains("Tipologia: Muratura in mattoni pieni e malta di calce", testo)
        ' Numbers use N1 in the current culture, as the report's text is expected to.
        StringAssert.Contains("Vtr = min(Vt + Vtf; Vtc) = " & (385.2).ToString("N1") & " kN >= Ved = " & (300).ToString("N1") & " kN: VERIFICA SODDISFATTA", testo)
        StringAssert.Contains("Mrd0 = " & (555.7).ToString("N1") & " kNm >= Med = " & (600).ToString("N1") & " kNm: VERIFICA NON SODDISFATTA", testo)
        StringAssert.Contains("NRmcd = " & (299.2).ToString("N1"), testo)
        ' Fails on any word still inside square brackets.
        Assert.IsFalse(Text.RegularExpressions.Regex.IsMatch(testo, "\[\w+\]"), testo)
        Assert.IsTrue(openWord)
    End Sub

    <Test>
    Public Sub LaRelazioneSperimentaleSiVede()
        Dim testo = Mostrato(Sub() Forms.infoSperimentale.RelSpeBTN.PerformClick())
        StringAssert.Contains("alfaT,sper = 1,0", testo)
    End Sub
End Class
