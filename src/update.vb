''' <summary>
''' The window behind Updates and Check updates. It reads the newest version number from the
''' address in My.Settings.UpdateUrl and compares it with this program's own version.
''' </summary>
Public Class update

    Private Sub update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim newest As Version
            Using client As New System.Net.WebClient()
                newest = New Version(client.DownloadString(My.Settings.UpdateUrl).Trim())
            End Using
            If (newest > My.Application.Info.Version) Then
                Label1.Text = "Version " & newest.ToString() & " is available"
            Else
                Label1.Text = "Shutisstor is up to date"
            End If
        Catch ex As Exception
            Label1.Text = "Could not check for updates"
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
