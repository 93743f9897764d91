''' <summary>
''' The Setup screen: tells where the program reads its race records.
''' </summary>
Public Class MainForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' As on the Help screen, every click creates a new target form and hides this one instead of
    ''' closing it, so earlier screens stay open, hidden, while the program runs.
    ''' </summary>
    Private Sub RecorderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecorderButton.Click
        Dim f As New MainForm2
        f.Show()
        Me.Visible = False
    End Sub

    Private Sub RecordsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordsButton.Click
        Dim f As New RecordsForm
        f.Show()
        Me.Visible = False
    End Sub

    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        Dim f As New HelpForm
        f.Show()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' End ends the program outright, so every hidden screen goes with it and none is disposed.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

End Class
