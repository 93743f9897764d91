''' <summary>
''' Serves as a menu whose buttons open the records, help or setup form and then hide this one, or
''' end the program outright.
''' </summary>
Public Class MainForm2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without raising the closing events of any open form.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

    Private Sub RecordsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordsButton.Click

        ' Each click builds a fresh form, so no earlier instance is reused.
        Dim f As New RecordsForm

        f.Show()

        ' Hiding instead of closing keeps this menu's instance alive behind the new form.
        Me.Visible = False

    End Sub

    Private Sub RecorderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click

        Dim f As New HelpForm

        f.Show()

        Me.Visible = False
    End Sub

    Private Sub WarningLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MainForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub SetupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupButton.Click
        ' MainForm is a different class from this MainForm2 menu.
        Dim f As New MainForm

        f.Show()

        Me.Visible = False
    End Sub

    Private Sub IntroLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroLabel.Click
    End Sub
End Class
