<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class AvvioTests
    <Test>
    Public Sub LoSplashMostraLaVersioneEParApreMainForm()
        Dim splash = Global.GaldaRel.My.MyProject.Forms.SplashForm
        Esegui(Sub() splash.Show())
        Console.WriteLine(String.Join("|", Messaggi))
        Assert.AreEqual(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bin", "system", "version.txt")), splash.VersLBL.Text)
        splash.ParBT.PerformClick()
        Assert.IsTrue(Global.GaldaRel.My.MyProject.Forms.MainForm.Visible)
    End Sub
End Class
