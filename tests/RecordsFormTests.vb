''' <summary>
''' Checks the Records screen against .rac files written into the test's recorder folder.
''' WriteRecord and WriteRecords create the files, OpenRecords shows a new screen, and AssertShows
''' compares the screen's text box and labels with the file at a 1-based position in the folder's
''' listing. The screen is expected to read the folder when it opens and again when Newest is
''' pressed, so a test must write its files before the step that should see them.
''' </summary>
Public Class RecordsFormTests
    Inherits FormsTest

    Private Sub WriteRecord(ByVal name As String, ByVal ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(RecorderFolder, name), lines)
    End Sub

    Private Sub WriteRecords(ByVal ParamArray names() As String)
        For Each name As String In names
            ' Each record's third line is its own file name, so no two records match and
            ' AssertShows can tell which one is shown.
            WriteRecord(name, "2026-12-15", "10:00", name, "1/4 mile", "Standard", "Bracket", "65", "Dry")
        Next
    End Sub

    ''' <summary>
    ''' The record names in the order that the recorder folder lists them.
    ''' </summary>
    Private Function Listed() As String()
        Return New DirectoryInfo(RecorderFolder).GetFiles("*.rac").Select(Function(f) f.Name).ToArray()
    End Function

    ''' <summary>
    ''' Opens the Records screen as the program does and returns it.
    ''' </summary>
    Private Function OpenRecords() As RecordsForm
        Dim screen As New RecordsForm
        screen.Show()
        Return screen
    End Function

    ''' <summary>
    ''' Position counts from 1. For a.rac, b.rac and c.rac at position 3, it compares with names(2),
    ''' c.rac, and expects both labels to read "3".
    ''' </summary>
    Private Sub AssertShows(ByVal screen As RecordsForm, ByVal position As Integer)
        Dim names() As String = Listed()
        Assert.Equal(File.ReadAllLines(Path.Combine(RecorderFolder, names(position - 1))), screen.RecordTextBox.Lines)
        Assert.Equal(position.ToString(), screen.PositionLabel.Text)
        Assert.Equal(names.Length.ToString(), screen.TotalLabel.Text)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheLastListedRecordOrThePlaceholder()
        Dim empty As RecordsForm = OpenRecords()
        Assert.Equal("There are no records to display", empty.RecordTextBox.Text)
        Assert.Equal("0", empty.PositionLabel.Text)
        Assert.Equal("0", empty.TotalLabel.Text)

        ' A second screen is opened after writing, because the empty one read the folder before
        ' these files existed.
        WriteRecords("a.rac", "b.rac", "c.rac")
        AssertShows(OpenRecords(), 3)
    End Sub

    <Fact>
    Public Sub NextAndPreviousStepOneRecordAndHoldAtTheEnds()
        WriteRecords("a.rac", "b.rac", "c.rac")
        Dim screen As RecordsForm = OpenRecords()
        ' The screen opens on the last record, so Next must hold at 3 of 3.
        screen.NextButton.PerformClick()
        AssertShows(screen, 3)
        screen.PreviousButton.PerformClick()
        AssertShows(screen, 2)
        ' The second Previous starts at record 1 and must hold there.
        screen.PreviousButton.PerformClick()
        screen.PreviousButton.PerformClick()
        AssertShows(screen, 1)
        screen.NextButton.PerformClick()
        AssertShows(screen, 2)
    End Sub

    <Fact>
    Public Sub NewestShowsARecordAddedWhileTheScreenIsOpen()
        WriteRecords("a.rac", "b.rac")
        Dim screen As RecordsForm = OpenRecords()
        ' Moves to 1 of 2, so reaching 3 proves Newest re-reads the folder and does not just step
        ' forward.
        screen.PreviousButton.PerformClick()
        WriteRecords("c.rac")
        screen.NewestButton.PerformClick()
        AssertShows(screen, 3)
    End Sub

    <Fact>
    Public Sub AShortRecordShowsTheLinesItHas()
        WriteRecord("short.rac", "2026-12-15", "10:00", "Oval")
        Dim screen As RecordsForm = OpenRecords()
        ' TrimEnd drops any trailing line break, so only the three written lines are compared.
        Assert.Equal("2026-12-15" & ControlChars.NewLine & "10:00" & ControlChars.NewLine & "Oval", screen.RecordTextBox.Text.TrimEnd())
    End Sub

End Class
