Public Class Form1

    ' One generator for the form's life, so that quick clicks don't repeat a password.
    Private rand As New Random

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click
        ' OptionsType is the index in the Options dialog's Password Type list.
        Const Letters As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Const Digits As String = "0123456789"
        Const Special As String = "!""#$%&'()*+,-./:;<=>?@[\]^_`{|}~"
        Dim chars As String
        Select Case OptionsType
            Case 2
                chars = Letters
            Case 3
                chars = Digits
            Case 4
                chars = Letters & Digits & Special
            Case Else
                chars = Letters & Digits
        End Select

        Dim password As String
        Do
            password = ""
            For i As Integer = 1 To rand.Next(OptionsLengthMin, OptionsLengthMax + 1)
                password &= chars.Chars(rand.Next(chars.Length))
            Next
            ' Alpha Numeric Forced draws again until it holds a letter and a digit.
        Loop Until OptionsType <> 1 OrElse (password.IndexOfAny(Letters.ToCharArray()) >= 0 AndAlso password.IndexOfAny(Digits.ToCharArray()) >= 0)
        txtPassword.Text = password
    End Sub

    Private Sub btnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptions.Click
        OptionsForm.ShowDialog()
        ' Mono leaves the owner disabled when a dialog ends by Hide(), as Options and About do.
        Me.Enabled = True
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        AboutForm.ShowDialog()
        Me.Enabled = True
    End Sub
End Class
