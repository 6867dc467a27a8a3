''' <summary>
''' Edits the shared password-length and type settings held in Startup, where each length combo
''' index plus 6 gives the length. Save stores the choices; Cancel puts the combos back to the
''' stored values. Both hide the shared OptionsForm rather than closing it, so it can be shown
''' again.
''' </summary>
Public Class Options

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Example: a stored minimum of 8 selects index 2, discarding any unsaved change.
        cboxMin.SelectedIndex = OptionsLengthMin - 6
        cboxMax.SelectedIndex = OptionsLengthMax - 6
        cboxType.SelectedIndex = OptionsType
        OptionsForm.Hide()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Equal minimum and maximum pass; only a larger minimum is rejected, and nothing is
        ' stored.
        If cboxMin.SelectedIndex + 6 > cboxMax.SelectedIndex + 6 Then
            MessageBox.Show("Minimum password length must be less than Maximum password length")
            Exit Sub
        End If
        OptionsLengthMin = cboxMin.SelectedIndex + 6
        OptionsLengthMax = cboxMax.SelectedIndex + 6
        OptionsType = cboxType.SelectedIndex
        OptionsForm.Hide()
    End Sub
End Class
