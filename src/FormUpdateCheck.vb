''' <summary>
''' Update-check window opened from the About box. On load it asks the author's website (the
''' appSettings key UpdateCheckUrl) for the latest version and shows the result in its label.
''' </summary>
Public Class FormUpdateCheck

    Private Sub FormUpdateCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim Latest As Version
            Using Client As New System.Net.WebClient()
                Latest = New Version(Client.DownloadString(ConfigurationManager.AppSettings("UpdateCheckUrl")).Trim())
            End Using
            If Latest > My.Application.Info.Version Then
                LabelResult.Text = String.Format("Version {0} is available.", Latest)
            Else
                LabelResult.Text = String.Format("You already have the latest version ({0}).", My.Application.Info.Version)
            End If
        Catch ex As Exception
            LabelResult.Text = "The update check failed: " & ex.Message
        End Try
    End Sub
End Class
