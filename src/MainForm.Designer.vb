Partial Class MainForm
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
    Friend WithEvents RecordsFolderLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents RecordsButton As System.Windows.Forms.Button
    Friend WithEvents RecorderButton As System.Windows.Forms.Button
    Friend WithEvents SetupButton As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.RecordsFolderLabel = New System.Windows.Forms.Label
        Me.ExitButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.RecordsButton = New System.Windows.Forms.Button
        Me.RecorderButton = New System.Windows.Forms.Button
        Me.SetupButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'RecordsFolderLabel
        '
        Me.RecordsFolderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordsFolderLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RecordsFolderLabel.Location = New System.Drawing.Point(24, 96)
        Me.RecordsFolderLabel.Name = "RecordsFolderLabel"
        Me.RecordsFolderLabel.Size = New System.Drawing.Size(480, 56)
        Me.RecordsFolderLabel.TabIndex = 17
        Me.RecordsFolderLabel.Text = "Race records are read from the *.rac files in c:\Program Files\MCM2 Recorder\"
        Me.RecordsFolderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.RecordsButton.BackColor = System.Drawing.SystemColors.Control
        Me.RecordsButton.Cursor = System.Windows.Forms.Cursors.Default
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
        Me.SetupButton.BackColor = System.Drawing.Color.Wheat
        Me.SetupButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetupButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupButton.Location = New System.Drawing.Point(8, 8)
        Me.SetupButton.Name = "SetupButton"
        Me.SetupButton.Size = New System.Drawing.Size(88, 32)
        Me.SetupButton.TabIndex = 12
        Me.SetupButton.Text = "Setup"
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(528, 253)
        Me.Controls.Add(Me.RecordsFolderLabel)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.RecordsButton)
        Me.Controls.Add(Me.RecorderButton)
        Me.Controls.Add(Me.SetupButton)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MCM2 Recorder"
        Me.ResumeLayout(False)

    End Sub

End Class
