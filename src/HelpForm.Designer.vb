Partial Class HelpForm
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
    Friend WithEvents HelpTextBox As System.Windows.Forms.TextBox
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
        Me.HelpTextBox = New System.Windows.Forms.TextBox
        Me.ExitButton = New System.Windows.Forms.Button
        Me.HelpButton = New System.Windows.Forms.Button
        Me.RecordsButton = New System.Windows.Forms.Button
        Me.RecorderButton = New System.Windows.Forms.Button
        Me.SetupButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'HelpTextBox
        '
        Me.HelpTextBox.Location = New System.Drawing.Point(24, 56)
        Me.HelpTextBox.Multiline = True
        Me.HelpTextBox.Name = "HelpTextBox"
        Me.HelpTextBox.ReadOnly = True
        Me.HelpTextBox.Size = New System.Drawing.Size(480, 176)
        Me.HelpTextBox.TabIndex = 17
        Me.HelpTextBox.Text = "Recorder: the opening screen, with the notice on which race times the recorder captures." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & _
            "Records: shows the newest record first, with its position and the total. Next and Previous step through the records; Newest jumps to the newest and updates the listing." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & _
            "Setup: tells where the race records are read from." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & _
            "Exit: ends the program at once."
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
        Me.HelpButton.BackColor = System.Drawing.Color.Wheat
        Me.HelpButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.HelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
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
        Me.SetupButton.BackColor = System.Drawing.SystemColors.Control
        Me.SetupButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetupButton.Location = New System.Drawing.Point(8, 8)
        Me.SetupButton.Name = "SetupButton"
        Me.SetupButton.Size = New System.Drawing.Size(88, 32)
        Me.SetupButton.TabIndex = 12
        Me.SetupButton.Text = "Setup"
        '
        'HelpForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(528, 253)
        Me.Controls.Add(Me.HelpTextBox)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.RecordsButton)
        Me.Controls.Add(Me.RecorderButton)
        Me.Controls.Add(Me.SetupButton)
        Me.MaximizeBox = False
        Me.Name = "HelpForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MCM2 Recorder"
        Me.ResumeLayout(False)

    End Sub

End Class
