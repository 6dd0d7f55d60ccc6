Imports System.Net
Imports System.IO.Directory
Public Class SplashForm
    ''' <summary>
    ''' Hides the splash form rather than closing it, and shows MainForm.
    ''' </summary>
    Private Sub ParBT_Click(sender As Object, e As EventArgs) Handles ParBT.Click
        MainForm.Show()
        Me.Hide()
    End Sub


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Builds a resource manager for SplashForm on each pass and reapplies every control's
    ''' localized resources for the given culture. Only controls sitting directly on the form are
    ''' visited, not children nested inside containers.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal lang As String)
        For Each ctrl As Control In Me.Controls
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashForm))
            resources.ApplyResources(ctrl, ctrl.Name, New Globalization.CultureInfo(lang))
        Next
    End Sub

    ''' <summary>
    ''' Load resets the shared openWord flag, switches the UI culture, relocalizes the controls,
    ''' then runs the update check. The check therefore finishes, including any dialog, before the
    ''' splash first appears.
    ''' </summary>
    Private Sub SplashForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        openWord = False
        My.Application.ChangeUICulture(lang)
        ChangeLanguage(lang)
        ControllaAggiornamenti()
    End Sub

    ''' <summary>Shows the local version and offers the update when the server has a newer one.</summary>
    Public Sub ControllaAggiornamenti()
        Dim remoteVersion, localVersion As String
        ' Set before the Try so the Catch has a localized message even if the failure happens
        ' early. The language Select inside the Try assigns the same text again.
        Dim connectMessage As String
        Select Case lang
            Case "en-EN"
                connectMessage = "Connect to the Internet to check for new updates."
            Case "es-ES"
                connectMessage = "Conéctate a Internet para buscar nuevas actualizaciones"
            Case Else
                connectMessage = "Connettersi a internet per verificare la disponibilità di nuovi aggiornamenti."
        End Select
        Try

            ' Each language has its own folder under the update address, holding both version.txt
            ' and the installers.
            Dim urlVersion, asktoUpdate, upTitle, locationURL As String
            Select Case lang
                Case "en-EN"
                    urlVersion = My.Settings.IndirizzoAggiornamenti & "stonecrm_en/version.txt"
                    asktoUpdate = "A new version of the software is available. Do you want to upgrade now?"
                    upTitle = "Software update"
                    locationURL = My.Settings.IndirizzoAggiornamenti & "stonecrm_en/VelvodorStoneCRMApp_Setup_en_v"
                    connectMessage = "Connect to the Internet to check for new updates."

                Case "es-ES"
                    urlVersion = My.Settings.IndirizzoAggiornamenti & "stonecrm_es/version.txt"
                    asktoUpdate = "Hay una nueva versión del software disponible. ¿Quieres actualizar ahora?"
                    upTitle = "Actualización"
                    locationURL = My.Settings.IndirizzoAggiornamenti & "stonecrm_es/VelvodorStoneCRMApp_Setup_es_v"
                    connectMessage = "Conéctate a Internet para buscar nuevas actualizaciones"
                Case Else
                    urlVersion = My.Settings.IndirizzoAggiornamenti & "stonecrm/version.txt"
                    asktoUpdate = "E' disponibile una nuova versione del software. Vuoi aggiornare ora?"
                    upTitle = "Aggiornamento software"
                    locationURL = My.Settings.IndirizzoAggiornamenti & "stonecrm/VelvodorStoneCRMApp_Setup_v"
                    connectMessage = "Connettersi a internet per verificare la disponibilità di nuovi aggiornamenti."
            End Select
            ' A missing or unreadable local version file also lands in the Catch, so the connect
            ' message appears even when the network is fine.
            localVersion = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\bin\system\version.txt")
            VersLBL.Text = localVersion
            Using client As New WebClient

                remoteVersion = client.DownloadString(urlVersion)
            End Using
            Console.WriteLine("UpdatedVersion: " & remoteVersion)
            Console.WriteLine("LocalVersion: " & localVersion)

            ' Both version strings must parse as numbers under the current culture, or the Catch
            ' runs. For example, local 1.5 and remote 1.6 gives 1.5 < 1.6, so the prompt is shown;
            ' equal or older remote versions skip it.
            If Convert.ToDouble(localVersion) < Convert.ToDouble(remoteVersion) Then
                If MessageBox.Show(asktoUpdate, upTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    ' The installer address is the prefix plus the remote version plus ".exe". For
                    ' example, remote "1.6" gives ".../VelvodorStoneCRMApp_Setup_v1.6.exe", which
                    ' is handed to the shell to open.
                    System.Diagnostics.Process.Start(locationURL & remoteVersion & ".exe")
                    ' Closes the splash only when the user accepted the update; declining leaves
                    ' it open.
                    Me.Close()
                End If
            End If

        Catch ex As Exception

            ' Every failure in the check ends here, whether it is a download, file or parse error.
            ' After the message, loading continues normally.
            MsgBox(connectMessage)

            'go ahead and open the program

        End Try

    End Sub
End Class
