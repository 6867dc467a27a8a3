Public Class About

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        lblVersion.Text = "Version " & Me.GetType().Assembly.GetName().Version.ToString()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        AboutForm.Hide()
    End Sub
End Class
