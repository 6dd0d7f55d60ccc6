''' <summary>
''' Drives the masonry and reinforcement dialogs through MainForm's menu items and buttons, checks
''' the values each choice copies into MainForm, and checks that Annulla copies nothing.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class MuraturaRinforzoTests
    <Test>
    Public Sub LaMuraturaSceltaRiempieMainForm()
        Dim m = Principale()
        Esegui(Sub() m.SelezionaMuraturaToolStripMenuItem.PerformClick(),
               Sub(f)
                   ' Index 6 of the masonry list, the full-brick masonry the other fixtures use
                   ' too.
                   DirectCast(f, TipologiaMuratura).TipoCB.SelectedIndex = MattoniPieni
                   DirectCast(f, TipologiaMuratura).OkBT.PerformClick()
               End Sub)
        Assert.AreEqual("Muratura in mattoni pieni e malta di calce", m.MatLB.Text)
        ' Decimal values are built with ToString, so the expected text follows the current
        ' culture.
        Assert.AreEqual({(2.6).ToString, (0.05).ToString, "1500", "500", "18"}, {m.ResCompTB.Text, m.ResTagTB.Text, m.ModElTB.Text, m.ModTraTB.Text, m.PeSpecTB.Text})
    End Sub

    <Test>
    Public Sub La66x66WRiempieDialogoEMainForm()
        Dim m = Principale()
        ' Kept outside the handler so tfTB can still be read once the dialog has closed.
        Dim dialogo As TipologiaRinforzo = Nothing
        Esegui(Sub() m.SelRinfBT.PerformClick(),
               Sub(f)
                   dialogo = DirectCast(f, TipologiaRinforzo)
                   ' The dialog's default material and mortar are checked before a product is
                   ' chosen.
                   Assert.AreEqual("Vetro", dialogo.MaterialeCB.Text)
                   Assert.AreEqual("VELVODOR WALL STRUKTURA", dialogo.MaltaCB.Text)
                   dialogo.ProdCB.SelectedIndex = Rete66x66W
                   dialogo.OkBT.PerformClick()
               End Sub)
        Assert.AreEqual((0.035).ToString, dialogo.tfTB.Text)
        Assert.AreEqual({"VELVODOR MESH GLASS 66x66W", "VELVODOR WALL STRUKTURA", "66x66", (5.4).ToString, (1312.5).ToString, "27000", (0.021).ToString},
                        {m.ProdTB.Text, m.MaltaTB.Text, m.DMagliaTB.Text, m.AnTB.Text, m.fTTB.Text, m.EfTB.Text, m.epsuTB.Text})
    End Sub

    <Test>
    Public Sub AnnullaLasciaMainFormComEra()
        Dim m = Principale()
        ScegliMateriali(MattoniPieni, Rete40x40)
        Esegui(Sub() m.TipModBTX.PerformClick(),
               Sub(f)
                   ' A different choice is made and then cancelled; the values from
                   ' ScegliMateriali must survive both dialogs.
                   DirectCast(f, TipologiaMuratura).TipoCB.SelectedIndex = 0
                   DirectCast(f, TipologiaMuratura).AnnullaBT.PerformClick()
               End Sub)
        Esegui(Sub() m.CaratteristicheRinforzoToolStripMenuItem.PerformClick(),
               Sub(f)
                   DirectCast(f, TipologiaRinforzo).ProdCB.SelectedIndex = Rete66x66W
                   DirectCast(f, TipologiaRinforzo).AnnullaBT.PerformClick()
               End Sub)
        ' Ef 30000 is the 40x40 mesh's value, not the 66x66W one.
        Assert.AreEqual({"Muratura in mattoni pieni e malta di calce", (2.6).ToString, "VELVODOR MESH GLASS 40x40", "30000"}, {m.MatLB.Text, m.ResCompTB.Text, m.ProdTB.Text, m.EfTB.Text})
    End Sub
End Class
