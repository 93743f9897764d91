''' <summary>
''' Browses race record files (*.rac) in a fixed directory one at a time. Each record is shown as
''' its first eight lines in a text box, with its position and the total count beside it. The Load,
''' Previous, Next and Newest handlers each rescan the directory and build a list of file names in
''' the order GetFiles returns them. Each then passes the name at index ptr to LoadRace. counter is
''' a 1-based position, ptr is counter minus one, and maxrec is the latest file count. LoadRace
''' displays counter and maxrec, so both must be set before it is called.
''' </summary>
Public Class RecordsForm

    ''' <summary>
    ''' Latest count of .rac files. Next clamps against the value from the previous scan, before it
    ''' rescans.
    ''' </summary>
    Private maxrec As Integer
    ''' <summary>
    ''' 1-based position shown in PositionLabel; it is 0 only when the directory was empty at load.
    ''' </summary>
    Private counter As Integer
    Private ptr As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Hides rather than closes this form, so its fields keep their values while the other form is
    ''' open; the Recorder and Help handlers do the same.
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

    Private Sub HelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        Dim f As New HelpForm
        f.Show()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without running the forms' closing events.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

    Private Sub RecordsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim files As Integer
        Dim dirInfo As New System.IO.DirectoryInfo("c:\Program Files\MCM2 Recorder\")
        Dim fileInfo() As System.IO.FileInfo = dirInfo.GetFiles("*.rac")
        Dim fsFile As System.IO.FileInfo
        Dim x As Integer

        For Each fsFile In fileInfo
            files = files + 1
        Next

        ' An upper bound of files gives files+1 slots; only indexes 0 to files-1 are filled.
        Dim file(files) As String

        For Each fsFile In fileInfo
            file(x) = fsFile.Name
            x = x + 1
        Next

        counter = files
        maxrec = files
        ' Starts at the last entry: with 5 files, counter is 5 and ptr is 4, so file(4) is loaded.
        ' With 0 files, ptr is -1 and the handler exits before indexing.
        ptr = counter - 1

        If (files = 0) Then
            Exit Sub
        Else

            Call LoadRace(file(ptr))

        End If

    End Sub

    Private Sub PreviousButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviousButton.Click
        counter = counter - 1
        ' From position 1, counter drops to 0 and is clamped back to 1, so the first file is
        ' reloaded.
        If counter < 1 Then counter = 1

        Dim files As Integer
        Dim dirInfo As New System.IO.DirectoryInfo("c:\Program Files\MCM2 Recorder\")
        Dim fileInfo() As System.IO.FileInfo = dirInfo.GetFiles("*.rac")
        Dim fsFile As System.IO.FileInfo
        Dim x As Integer

        For Each fsFile In fileInfo
            files = files + 1
        Next

        Dim file(files) As String

        For Each fsFile In fileInfo
            file(x) = fsFile.Name
            x = x + 1
        Next

        maxrec = files

        ptr = counter - 1
        ' The fresh scan may find fewer files than when counter was set, so ptr is checked against
        ' the new count. An empty directory gives ptr 0 and files 0, which exits.
        If ptr < 0 Or ptr >= files Then Exit Sub

        Call LoadRace(file(ptr))

    End Sub

    Public Sub LoadRace(ByVal raceFile As String)
        Dim sr As New System.IO.StreamReader("c:\Program Files\MCM2 Recorder\" + raceFile)
        ' Expects one field per line in this fixed order; any lines after the eighth are ignored.
        Dim DateStr As String = sr.ReadLine()
        Dim TimesStr As String = sr.ReadLine()
        Dim TrackStr As String = sr.ReadLine()
        Dim DistStr As String = sr.ReadLine()
        Dim ConsStr As String = sr.ReadLine()
        Dim RaceTypeStr As String = sr.ReadLine()
        Dim WacStr As String = sr.ReadLine()
        Dim weatherStr As String = sr.ReadLine()

        sr.Close()

        RecordTextBox.Text = DateStr + ControlChars.NewLine + TimesStr + ControlChars.NewLine + TrackStr + ControlChars.NewLine + _
                                 DistStr + ControlChars.NewLine + ConsStr + ControlChars.NewLine + RaceTypeStr + ControlChars.NewLine + _
                                 WacStr + ControlChars.NewLine + weatherStr

        ' The Integer is converted implicitly to its string form.
        TotalLabel.Text = maxrec
        PositionLabel.Text = counter

    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        counter = counter + 1
        ' This clamp uses maxrec from the previous scan; the rescan below updates it afterwards.
        If counter > maxrec Then counter = maxrec

        Dim files As Integer
        Dim dirInfo As New System.IO.DirectoryInfo("c:\Program Files\MCM2 Recorder\")
        Dim fileInfo() As System.IO.FileInfo = dirInfo.GetFiles("*.rac")
        Dim fsFile As System.IO.FileInfo
        Dim x As Integer

        For Each fsFile In fileInfo
            files = files + 1
        Next

        Dim file(files) As String

        For Each fsFile In fileInfo
            file(x) = fsFile.Name
            x = x + 1
        Next

        maxrec = files

        ptr = counter - 1
        If ptr < 0 Or ptr >= files Then Exit Sub

        Call LoadRace(file(ptr))

    End Sub

    Private Sub NewestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewestButton.Click
        Dim files As Integer
        Dim dirInfo As New System.IO.DirectoryInfo("c:\Program Files\MCM2 Recorder\")
        Dim fileInfo() As System.IO.FileInfo = dirInfo.GetFiles("*.rac")
        Dim fsFile As System.IO.FileInfo
        Dim x As Integer

        For Each fsFile In fileInfo
            files = files + 1
        Next

        Dim file(files) As String

        For Each fsFile In fileInfo
            file(x) = fsFile.Name
            x = x + 1
        Next

        maxrec = files
        ' Jumps to the last index in the list, the same entry Load shows first.
        counter = maxrec

        ptr = counter - 1
        If ptr < 0 Or ptr >= files Then Exit Sub

        Call LoadRace(file(ptr))
    End Sub

    Private Sub StatusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusTextBox.TextChanged

    End Sub

End Class
