''' <summary>
''' The window behind About: the program's name and version, read from the assembly.
''' </summary>
Public Class about

    Private Sub about_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.ProductName
        Label2.Text = "V " & My.Application.Info.Version.ToString(3)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
