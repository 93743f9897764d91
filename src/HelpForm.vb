''' <summary>
''' The Help screen: short help on each screen of the recorder.
''' </summary>
Public Class HelpForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each screen change builds a new instance of the target form and only hides this one, so
    ''' every visit leaves another hidden form open until the program stops.
    ''' </summary>
    Private Sub SetupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupButton.Click
        Dim f As New MainForm
        f.Show()
        Me.Visible = False
    End Sub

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

    ''' <summary>
    ''' End stops the whole program at once, hidden screens included, without disposing any objects.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

End Class
