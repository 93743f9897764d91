''' <summary>
''' Checks that the program starts on the recorder screen and which screen each navigation button
''' opens. Click shows a fresh screen, presses one button and finds the form that the press added to
''' Application.OpenForms. Each button test pairs one screen with its four buttons; the button for
''' the screen itself is expected to add no form and to leave that screen shown.
''' </summary>
Public Class ScreenTests
    Inherits FormsTest

    <Fact>
    Public Sub ProgramStartsOnTheRecorderScreen()
        Dim started As Form = Nothing
        ' The entry point runs a message loop that blocks, so it is run on its own STA thread, as
        ' Windows Forms needs.
        Dim program As New Thread(
            Sub()
                ' Idle fires once the loop has shown its first form; the handler records that
                ' form, and ExitThread ends the loop so that Invoke returns.
                AddHandler Application.Idle,
                    Sub()
                        started = Application.OpenForms(0)
                        Application.ExitThread()
                    End Sub
                GetType(MainForm2).Assembly.EntryPoint.Invoke(Nothing, Nothing)
            End Sub)
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        ' The 30-second wait fails the test rather than hanging it if the loop never exits.
        Assert.True(program.Join(30000))
        Assert.IsType(Of MainForm2)(started)
    End Sub

    ''' <summary>
    ''' Opens a new screen T, clicks the button that pick names and returns the screen that the
    ''' click showed, or Nothing; the clicked screen must be hidden just when another is shown.
    ''' </summary>
    Private Function Click(Of T As {Form, New})(ByVal pick As Func(Of T, Button)) As Form
        Dim screen As New T
        screen.Show()
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        pick(screen).PerformClick()
        ' SingleOrDefault throws if the click adds more than one form.
        Dim shown As Form = Application.OpenForms.Cast(Of Form)().Except(before).SingleOrDefault()
        ' A click that opened nothing must leave the screen visible, and one that opened a form
        ' must hide it.
        Assert.Equal(shown Is Nothing, screen.Visible)
        Return shown
    End Function

    <Fact>
    Public Sub RecorderScreenButtons()
        Assert.IsType(Of MainForm)(Click(Of MainForm2)(Function(f) f.SetupButton))
        Assert.Null(Click(Of MainForm2)(Function(f) f.RecorderButton))
        Assert.IsType(Of RecordsForm)(Click(Of MainForm2)(Function(f) f.RecordsButton))
        Assert.IsType(Of HelpForm)(Click(Of MainForm2)(Function(f) f.HelpButton))
    End Sub

    <Fact>
    Public Sub RecordsScreenButtons()
        Assert.IsType(Of MainForm)(Click(Of RecordsForm)(Function(f) f.SetupButton))
        Assert.IsType(Of MainForm2)(Click(Of RecordsForm)(Function(f) f.RecorderButton))
        Assert.Null(Click(Of RecordsForm)(Function(f) f.RecordsButton))
        Assert.IsType(Of HelpForm)(Click(Of RecordsForm)(Function(f) f.HelpButton))
    End Sub

    <Fact>
    Public Sub SetupScreenButtons()
        Assert.Null(Click(Of MainForm)(Function(f) f.SetupButton))
        Assert.IsType(Of MainForm2)(Click(Of MainForm)(Function(f) f.RecorderButton))
        Assert.IsType(Of RecordsForm)(Click(Of MainForm)(Function(f) f.RecordsButton))
        Assert.IsType(Of HelpForm)(Click(Of MainForm)(Function(f) f.HelpButton))
    End Sub

    <Fact>
    Public Sub HelpScreenButtons()
        Assert.IsType(Of MainForm)(Click(Of HelpForm)(Function(f) f.SetupButton))
        Assert.IsType(Of MainForm2)(Click(Of HelpForm)(Function(f) f.RecorderButton))
        Assert.IsType(Of RecordsForm)(Click(Of HelpForm)(Function(f) f.RecordsButton))
        Assert.Null(Click(Of HelpForm)(Function(f) f.HelpButton))
    End Sub

End Class
