<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class AggiornamentiTests
    Const Porta As Integer = 8765
    Private cartella As String
    Private server As Process
    Private nuova As String

    ' The update server stand-in: a copy of stubs/updates served by python3 -m http.server.
    <OneTimeSetUp>
    Public Sub AvviaServer()
        ' A fresh folder per run, so rewriting version.txt never touches the checked-in stubs.
        cartella = Path.Combine(Path.GetTempPath(), "galdarel-updates-" & Guid.NewGuid().ToString("N"))
        My.Computer.FileSystem.CopyDirectory(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "stubs", "updates"), cartella)
        ' The version the stub tree offers, read before any test overwrites it.
        nuova = File.ReadAllText(Path.Combine(cartella, "stonecrm", "version.txt"))
        server = Process.Start(New ProcessStartInfo("python3", $"-m http.server {Porta} --bind 127.0.0.1 --directory {cartella}") With {.UseShellExecute = False, .RedirectStandardError = True})
        ' Waits until the server accepts a TCP connection, polling up to 100 times, 100 ms apart.
        For i As Integer = 1 To 100
            Try
                Using client As New Net.Sockets.TcpClient("127.0.0.1", Porta)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    <OneTimeTearDown>
    Public Sub FermaServer()
        server.Kill()
        Directory.Delete(cartella, True)
        ' Leaves the shared setting at the no-server address that other fixtures also use, not at
        ' the port of the stopped server.
        Global.GaldaRel.My.MySettings.Default("IndirizzoAggiornamenti") = "http://127.0.0.1:9/"
    End Sub

    Private Sub ServeVersione(versione As String)
        Global.GaldaRel.My.MySettings.Default("IndirizzoAggiornamenti") = $"http://127.0.0.1:{Porta}/"
        File.WriteAllText(Path.Combine(cartella, "stonecrm", "version.txt"), versione)
    End Sub

    <Test>
    Public Sub UnaVersionePiuNuovaVieneOfferta()
        ServeVersione(nuova)
        ' Answered No; the test checks only that this single question was shown.
        Esegui(Sub() Principale().ControllaAggiornamentiToolStripMenuItem.PerformClick(), risposta:=DialogResult.No)
        Assert.AreEqual({"E' disponibile una nuova versione del software. Vuoi aggiornare ora?"}, Messaggi)
    End Sub

    <Test>
    Public Sub IlProgrammaPrendeLIndirizzoDalSuoFileDiConfigurazione()
        ' README's step: GaldaRel.exe.config points the setting at the server; the program started on its own asks it.
        ServeVersione(nuova)
        Dim config = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GaldaRel.exe.config")
        Dim originale = File.ReadAllText(config)
        ' Points the config file next to the test binaries at the local server; the Finally block
        ' puts the original text back.
        File.WriteAllText(config, originale.Replace("https://updates.example/", $"http://127.0.0.1:{Porta}/"))
        Dim programma = Process.Start(New ProcessStartInfo("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GaldaRel.exe")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            Dim riga = programma.StandardOutput.ReadLineAsync()
            ' Expects a first output line naming the served version within 30 seconds.
            Assert.IsTrue(riga.Wait(TimeSpan.FromSeconds(30)), "the program asked no server")
            Assert.AreEqual("UpdatedVersion: " & nuova, riga.Result)
        Finally
            programma.Kill()
            File.WriteAllText(config, originale)
        End Try
    End Sub

    <Test>
    Public Sub LaStessaVersioneNonVieneOfferta()
        ' Serves the program's own version.txt, so there is nothing newer to offer.
        ServeVersione(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bin", "system", "version.txt")))
        Esegui(Sub() Forms.SplashForm.Show(), risposta:=DialogResult.No)
        Assert.IsEmpty(Messaggi)
    End Sub

    <Test>
    Public Sub SenzaServerChiedeDiConnettersi()
        Global.GaldaRel.My.MySettings.Default("IndirizzoAggiornamenti") = "http://127.0.0.1:9/"
        Esegui(Sub() Forms.SplashForm.ControllaAggiornamenti())
        Assert.AreEqual({"Connettersi a internet per verificare la disponibilità di nuovi aggiornamenti."}, Messaggi)
    End Sub

    <Test>
    Public Sub InformazioniSuMostraLaVersione()
        Esegui(Sub() Principale().InformazioniSuVelvodorMasnoryAppToolStripMenuItem.PerformClick())
        Assert.AreEqual({"GaldaRel" & vbCrLf & "Versione " & File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bin", "system", "version.txt"))}, Messaggi)
    End Sub
End Class
