''' <summary>
''' Starts from the splash form, checks its version label and that its continue button hands over to
''' the main form.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class AvvioTests
    <Test>
    Public Sub LoSplashMostraLaVersioneEParApreMainForm()
        Global.GaldaRel.My.MySettings.Default("IndirizzoAggiornamenti") = "http://127.0.0.1:9/"
        Dim splash = Forms.SplashForm
        ' Esegui answers any box the startup check shows.
        Esegui(Sub() splash.Show())
        Assert.AreEqual(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bin", "system", "version.txt")), splash.VersLBL.Text)
        splash.ParBT.PerformClick()
        Assert.IsTrue(Forms.MainForm.Visible)
        Assert.IsFalse(splash.Visible)
    End Sub
End Class
