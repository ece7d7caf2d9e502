''' <summary>
''' Shows the program's title and version from the assembly information.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label1.Text = My.Application.Info.Title
        Me.Label2.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
