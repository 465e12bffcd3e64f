' Clicking the tutorial button opens a fixed web page.
Imports ClassMethodAttributes
Imports Infrastructure

Namespace Hardware
Partial Class TutorialForm
    Private Sub TutorialButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutorialButton.Click
        ' Process.Start passes the URL to the shell, which opens it in the default browser.
        Process.Start("http://tutorial.example/")
    End Sub
End Class
End Namespace
