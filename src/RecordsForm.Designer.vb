Partial Class RecordsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents RecordsButton As System.Windows.Forms.Button
    Friend WithEvents RecorderButton As System.Windows.Forms.Button
    Friend WithEvents SetupButton As System.Windows.Forms.Button
    Friend WithEvents PreviousButton As System.Windows.Forms.Button
    Friend WithEvents RecordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents NewestButton As System.Windows.Forms.Button
    Friend WithEvents OfLabel As System.Windows.Forms.Label
    Friend WithEvents NextButton As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.ExitButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.RecordsButton = New System.Windows.Forms.Button
        Me.RecorderButton = New System.Windows.Forms.Button
        Me.SetupButton = New System.Windows.Forms.Button
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.PositionLabel = New System.Windows.Forms.Label
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.OfLabel = New System.Windows.Forms.Label
        Me.NextButton = New System.Windows.Forms.Button
        Me.PreviousButton = New System.Windows.Forms.Button
        Me.NewestButton = New System.Windows.Forms.Button
        Me.RecordTextBox = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'StatusTextBox
        '
        Me.StatusTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StatusTextBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusTextBox.ForeColor = System.Drawing.Color.White
        Me.StatusTextBox.Location = New System.Drawing.Point(0, 233)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(528, 20)
        Me.StatusTextBox.TabIndex = 18
        Me.StatusTextBox.Text = "Click 'Newest' to update listing"
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Location = New System.Drawing.Point(424, 8)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(88, 32)
        Me.ExitButton.TabIndex = 16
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
        Me.HelpButton.TabIndex = 15
        Me.HelpButton.Text = "Help"
        '
        'RecordsButton
        '
        Me.RecordsButton.BackColor = System.Drawing.Color.Wheat
        Me.RecordsButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.RecordsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecordsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordsButton.Location = New System.Drawing.Point(216, 8)
        Me.RecordsButton.Name = "RecordsButton"
        Me.RecordsButton.Size = New System.Drawing.Size(88, 32)
        Me.RecordsButton.TabIndex = 14
        Me.RecordsButton.Text = "Records"
        '
        'RecorderButton
        '
        Me.RecorderButton.BackColor = System.Drawing.SystemColors.Control
        Me.RecorderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecorderButton.Location = New System.Drawing.Point(112, 8)
        Me.RecorderButton.Name = "RecorderButton"
        Me.RecorderButton.Size = New System.Drawing.Size(88, 32)
        Me.RecorderButton.TabIndex = 13
        Me.RecorderButton.Text = "Recorder"
        '
        'SetupButton
        '
        Me.SetupButton.BackColor = System.Drawing.SystemColors.Control
        Me.SetupButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupButton.Location = New System.Drawing.Point(8, 8)
        Me.SetupButton.Name = "SetupButton"
        Me.SetupButton.Size = New System.Drawing.Size(88, 32)
        Me.SetupButton.TabIndex = 12
        Me.SetupButton.Text = "Setup"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DescriptionLabel.Location = New System.Drawing.Point(0, 40)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(208, 48)
        Me.DescriptionLabel.TabIndex = 19
        Me.DescriptionLabel.Text = "MCM2 Recorder keeps a sequential, viewable record of your last 50 recorded races."
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PositionLabel
        '
        Me.PositionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PositionLabel.Location = New System.Drawing.Point(216, 56)
        Me.PositionLabel.Name = "PositionLabel"
        Me.PositionLabel.Size = New System.Drawing.Size(32, 24)
        Me.PositionLabel.TabIndex = 20
        Me.PositionLabel.Text = "0"
        Me.PositionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TotalLabel
        '
        Me.TotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalLabel.Location = New System.Drawing.Point(280, 56)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(32, 24)
        Me.TotalLabel.TabIndex = 21
        Me.TotalLabel.Text = "0"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OfLabel
        '
        Me.OfLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OfLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OfLabel.Location = New System.Drawing.Point(256, 56)
        Me.OfLabel.Name = "OfLabel"
        Me.OfLabel.Size = New System.Drawing.Size(16, 24)
        Me.OfLabel.TabIndex = 22
        Me.OfLabel.Text = "of"
        Me.OfLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.SystemColors.Control
        Me.NextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Location = New System.Drawing.Point(312, 56)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(64, 24)
        Me.NextButton.TabIndex = 23
        Me.NextButton.Text = "Next"
        '
        'PreviousButton
        '
        Me.PreviousButton.BackColor = System.Drawing.SystemColors.Control
        Me.PreviousButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviousButton.Location = New System.Drawing.Point(384, 56)
        Me.PreviousButton.Name = "PreviousButton"
        Me.PreviousButton.Size = New System.Drawing.Size(64, 24)
        Me.PreviousButton.TabIndex = 24
        Me.PreviousButton.Text = "Previous"
        '
        'NewestButton
        '
        Me.NewestButton.BackColor = System.Drawing.SystemColors.Control
        Me.NewestButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewestButton.Location = New System.Drawing.Point(456, 56)
        Me.NewestButton.Name = "NewestButton"
        Me.NewestButton.Size = New System.Drawing.Size(64, 24)
        Me.NewestButton.TabIndex = 25
        Me.NewestButton.Text = "Newest"
        '
        'RecordTextBox
        '
        Me.RecordTextBox.Location = New System.Drawing.Point(24, 96)
        Me.RecordTextBox.Multiline = True
        Me.RecordTextBox.Name = "RecordTextBox"
        Me.RecordTextBox.Size = New System.Drawing.Size(480, 128)
        Me.RecordTextBox.TabIndex = 26
        Me.RecordTextBox.Text = "There are no records to display"
        '
        'RecordsForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(528, 253)
        Me.Controls.Add(Me.RecordTextBox)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.NewestButton)
        Me.Controls.Add(Me.PreviousButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.OfLabel)
        Me.Controls.Add(Me.TotalLabel)
        Me.Controls.Add(Me.PositionLabel)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.RecordsButton)
        Me.Controls.Add(Me.RecorderButton)
        Me.Controls.Add(Me.SetupButton)
        Me.MaximizeBox = False
        Me.Name = "RecordsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MCM2 Recorder"
        Me.ResumeLayout(False)

    End Sub

End Class
