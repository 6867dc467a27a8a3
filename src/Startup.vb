''' <summary>
''' Entry point that creates one shared instance of each form, sets default settings with matching
''' combo selections, then shows the main form modally until it closes.
''' </summary>
Module Startup
#Region ": Options "
    'main vars
    Public AboutForm As New About
    Public OptionsForm As New Options
    Public MainForm As New Form1

    <STAThread()> _
    Public Sub main()

        OptionsLengthMin = 6
        OptionsLengthMax = 10
        OptionsType = 1

        OptionsForm.cboxType.SelectedIndex = 1
        OptionsForm.cboxMin.SelectedIndex = 0
        ' Index 4 plus 6 gives the default maximum of 10; index 0 gives the minimum of 6.
        OptionsForm.cboxMax.SelectedIndex = 4

        MainForm.ShowDialog()
    End Sub
    Public OptionsLengthMin As Integer
    Public OptionsLengthMax As Integer
    Public OptionsType As Integer
#End Region

End Module
