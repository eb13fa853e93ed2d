''' <summary>
''' Shows the application title and version in a label on load.
''' </summary>
Public NotInheritable Class About

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title + " " + My.Application.Info.Version.ToString()
    End Sub
End Class
