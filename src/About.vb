''' <summary>
''' Shows the application's product name and version in NameLabel when the window loads, and closes
''' the window when OK is clicked.
''' </summary>
Public Class About
    Private Sub About_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        NameLabel.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString()

    End Sub

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click
        Me.Close()

    End Sub
End Class
