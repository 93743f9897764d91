Partial Class MainForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents IntroLabel As System.Windows.Forms.Label
    Friend WithEvents RecordsButton As System.Windows.Forms.Button
    Friend WithEvents RecorderButton As System.Windows.Forms.Button
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SetupButton As System.Windows.Forms.Button
    Friend WithEvents ImportantLabel As System.Windows.Forms.Label
    Friend WithEvents DividerLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ExitButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.RecordsButton = New System.Windows.Forms.Button
        Me.RecorderButton = New System.Windows.Forms.Button
        Me.SetupButton = New System.Windows.Forms.Button
        Me.NotesTextBox = New System.Windows.Forms.TextBox
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.DividerLabel = New System.Windows.Forms.Label
        Me.IntroLabel = New System.Windows.Forms.Label
        Me.ImportantLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(424, 8)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(88, 32)
        Me.ExitButton.TabIndex = 9
        Me.ExitButton.Text = "Exit"
        '
        'HelpButton
        '
        Me.HelpButton.BackColor = System.Drawing.SystemColors.Control
        Me.HelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Location = New System.Drawing.Point(320, 8)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(88, 32)
        Me.HelpButton.TabIndex = 8
        Me.HelpButton.Text = "Help"
        '
        'RecordsButton
        '
        Me.RecordsButton.BackColor = System.Drawing.SystemColors.Control
        Me.RecordsButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.RecordsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordsButton.Location = New System.Drawing.Point(216, 8)
        Me.RecordsButton.Name = "RecordsButton"
        Me.RecordsButton.Size = New System.Drawing.Size(88, 32)
        Me.RecordsButton.TabIndex = 7
        Me.RecordsButton.Text = "Records"
        '
        'RecorderButton
        '
        Me.RecorderButton.BackColor = System.Drawing.Color.Wheat
        Me.RecorderButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecorderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecorderButton.Location = New System.Drawing.Point(112, 8)
        Me.RecorderButton.Name = "RecorderButton"
        Me.RecorderButton.Size = New System.Drawing.Size(88, 32)
        Me.RecorderButton.TabIndex = 6
        Me.RecorderButton.Text = "Recorder"
        '
        'SetupButton
        '
        Me.SetupButton.BackColor = System.Drawing.SystemColors.Control
        Me.SetupButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupButton.Location = New System.Drawing.Point(8, 8)
        Me.SetupButton.Name = "SetupButton"
        Me.SetupButton.Size = New System.Drawing.Size(88, 32)
        Me.SetupButton.TabIndex = 5
        Me.SetupButton.Text = "Setup"
        '
        'NotesTextBox
        '
        Me.NotesTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotesTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.NotesTextBox.ForeColor = System.Drawing.Color.White
        Me.NotesTextBox.Location = New System.Drawing.Point(0, 233)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(528, 20)
        Me.NotesTextBox.TabIndex = 11
        Me.NotesTextBox.Text = "Recorder Notes"
        '
        'WarningLabel
        '
        Me.WarningLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.WarningLabel.Location = New System.Drawing.Point(32, 176)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(456, 48)
        Me.WarningLabel.TabIndex = 14
        Me.WarningLabel.Text = "If race times do not post, review the RECORDS tab for information that may indicat" & _
            "e the issue preventing record posting.  Otherwise contact timingleague.example"
        Me.WarningLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DividerLabel
        '
        Me.DividerLabel.BackColor = System.Drawing.Color.Khaki
        Me.DividerLabel.Location = New System.Drawing.Point(24, 160)
        Me.DividerLabel.Name = "DividerLabel"
        Me.DividerLabel.Size = New System.Drawing.Size(472, 4)
        Me.DividerLabel.TabIndex = 17
        '
        'IntroLabel
        '
        Me.IntroLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntroLabel.ForeColor = System.Drawing.Color.Snow
        Me.IntroLabel.Location = New System.Drawing.Point(32, 88)
        Me.IntroLabel.Name = "IntroLabel"
        Me.IntroLabel.Size = New System.Drawing.Size(472, 56)
        Me.IntroLabel.TabIndex = 18
        Me.IntroLabel.Text = "This Recorder will capture times run with both STANDARD preset and with Valid Cus" & _
            "tom power Curves. Valid Custom limits are published at timingleague.example."
        Me.IntroLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImportantLabel
        '
        Me.ImportantLabel.BackColor = System.Drawing.SystemColors.Desktop
        Me.ImportantLabel.Font = New System.Drawing.Font("Bradley Hand ITC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportantLabel.ForeColor = System.Drawing.Color.Yellow
        Me.ImportantLabel.Location = New System.Drawing.Point(128, 48)
        Me.ImportantLabel.Name = "ImportantLabel"
        Me.ImportantLabel.Size = New System.Drawing.Size(264, 32)
        Me.ImportantLabel.TabIndex = 19
        Me.ImportantLabel.Text = "I M P O R T A N T"
        Me.ImportantLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(528, 253)
        Me.Controls.Add(Me.ImportantLabel)
        Me.Controls.Add(Me.IntroLabel)
        Me.Controls.Add(Me.DividerLabel)
        Me.Controls.Add(Me.WarningLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.RecordsButton)
        Me.Controls.Add(Me.RecorderButton)
        Me.Controls.Add(Me.SetupButton)
        Me.MaximizeBox = False
        Me.Name = "MainForm2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MCM2 Recorder"
        Me.ResumeLayout(False)

    End Sub

End Class
