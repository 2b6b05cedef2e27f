<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Paybox = New System.Windows.Forms.GroupBox()
        Me.GrossText = New System.Windows.Forms.TextBox()
        Me.OvertimeText = New System.Windows.Forms.TextBox()
        Me.RegularText = New System.Windows.Forms.TextBox()
        Me.GrossLabel = New System.Windows.Forms.Label()
        Me.OvertimeLabel = New System.Windows.Forms.Label()
        Me.RegularLabel = New System.Windows.Forms.Label()
        Me.Quit = New System.Windows.Forms.Button()
        Me.Clear = New System.Windows.Forms.Button()
        Me.Calculate = New System.Windows.Forms.Button()
        Me.HoursLabel = New System.Windows.Forms.Label()
        Me.RateLabel = New System.Windows.Forms.Label()
        Me.HoursComboBox = New System.Windows.Forms.ComboBox()
        Me.RateComboBox = New System.Windows.Forms.ComboBox()
        Me.Holiday = New System.Windows.Forms.CheckBox()
        Me.Paybox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Paybox
        '
        Me.Paybox.BackColor = System.Drawing.Color.Black
        Me.Paybox.Controls.Add(Me.GrossText)
        Me.Paybox.Controls.Add(Me.OvertimeText)
        Me.Paybox.Controls.Add(Me.RegularText)
        Me.Paybox.Controls.Add(Me.GrossLabel)
        Me.Paybox.Controls.Add(Me.OvertimeLabel)
        Me.Paybox.Controls.Add(Me.RegularLabel)
        Me.Paybox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paybox.ForeColor = System.Drawing.Color.DarkRed
        Me.Paybox.Location = New System.Drawing.Point(8, 40)
        Me.Paybox.Name = "Paybox"
        Me.Paybox.Size = New System.Drawing.Size(369, 87)
        Me.Paybox.TabIndex = 0
        Me.Paybox.TabStop = False
        '
        'GrossText
        '
        Me.GrossText.Location = New System.Drawing.Point(228, 47)
        Me.GrossText.Name = "GrossText"
        Me.GrossText.Size = New System.Drawing.Size(100, 29)
        Me.GrossText.TabIndex = 5
        '
        'OvertimeText
        '
        Me.OvertimeText.Location = New System.Drawing.Point(122, 47)
        Me.OvertimeText.Name = "OvertimeText"
        Me.OvertimeText.Size = New System.Drawing.Size(100, 29)
        Me.OvertimeText.TabIndex = 4
        '
        'RegularText
        '
        Me.RegularText.Location = New System.Drawing.Point(16, 47)
        Me.RegularText.Name = "RegularText"
        Me.RegularText.Size = New System.Drawing.Size(100, 29)
        Me.RegularText.TabIndex = 3
        '
        'GrossLabel
        '
        Me.GrossLabel.AutoSize = True
        Me.GrossLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrossLabel.Location = New System.Drawing.Point(224, 20)
        Me.GrossLabel.Name = "GrossLabel"
        Me.GrossLabel.Size = New System.Drawing.Size(88, 18)
        Me.GrossLabel.TabIndex = 2
        Me.GrossLabel.Text = "Gross Pay"
        '
        'OvertimeLabel
        '
        Me.OvertimeLabel.AutoSize = True
        Me.OvertimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OvertimeLabel.Location = New System.Drawing.Point(118, 20)
        Me.OvertimeLabel.Name = "OvertimeLabel"
        Me.OvertimeLabel.Size = New System.Drawing.Size(109, 18)
        Me.OvertimeLabel.TabIndex = 1
        Me.OvertimeLabel.Text = "Overtime Pay"
        '
        'RegularLabel
        '
        Me.RegularLabel.AutoSize = True
        Me.RegularLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegularLabel.Location = New System.Drawing.Point(12, 20)
        Me.RegularLabel.Name = "RegularLabel"
        Me.RegularLabel.Size = New System.Drawing.Size(99, 18)
        Me.RegularLabel.TabIndex = 0
        Me.RegularLabel.Text = "Regular Pay"
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.Color.Black
        Me.Quit.ForeColor = System.Drawing.Color.DarkRed
        Me.Quit.Location = New System.Drawing.Point(295, 133)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(78, 29)
        Me.Quit.TabIndex = 5
        Me.Quit.Text = "&Quit"
        Me.Quit.UseVisualStyleBackColor = False
        '
        'Clear
        '
        Me.Clear.BackColor = System.Drawing.Color.Black
        Me.Clear.ForeColor = System.Drawing.Color.DarkRed
        Me.Clear.Location = New System.Drawing.Point(211, 133)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(78, 28)
        Me.Clear.TabIndex = 4
        Me.Clear.Text = "Clea&r"
        Me.Clear.UseVisualStyleBackColor = False
        '
        'Calculate
        '
        Me.Calculate.BackColor = System.Drawing.Color.Black
        Me.Calculate.ForeColor = System.Drawing.Color.DarkRed
        Me.Calculate.Location = New System.Drawing.Point(122, 133)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(83, 29)
        Me.Calculate.TabIndex = 3
        Me.Calculate.Text = "&Calculate"
        Me.Calculate.UseVisualStyleBackColor = False
        '
        'HoursLabel
        '
        Me.HoursLabel.AutoSize = True
        Me.HoursLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.HoursLabel.Location = New System.Drawing.Point(21, 8)
        Me.HoursLabel.Name = "HoursLabel"
        Me.HoursLabel.Size = New System.Drawing.Size(40, 13)
        Me.HoursLabel.TabIndex = 9
        Me.HoursLabel.Text = "Hours"
        '
        'RateLabel
        '
        Me.RateLabel.AutoSize = True
        Me.RateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.RateLabel.Location = New System.Drawing.Point(232, 8)
        Me.RateLabel.Name = "RateLabel"
        Me.RateLabel.Size = New System.Drawing.Size(34, 13)
        Me.RateLabel.TabIndex = 10
        Me.RateLabel.Text = "Rate"
        '
        'HoursComboBox
        '
        Me.HoursComboBox.FormattingEnabled = True
        Me.HoursComboBox.Items.AddRange(New Object() {"20"})
        Me.HoursComboBox.Location = New System.Drawing.Point(24, 24)
        Me.HoursComboBox.Name = "HoursComboBox"
        Me.HoursComboBox.Size = New System.Drawing.Size(121, 21)
        Me.HoursComboBox.TabIndex = 11
        '
        'RateComboBox
        '
        Me.RateComboBox.FormattingEnabled = True
        Me.RateComboBox.Items.AddRange(New Object() {"7.50", "12.00"})
        Me.RateComboBox.Location = New System.Drawing.Point(235, 24)
        Me.RateComboBox.Name = "RateComboBox"
        Me.RateComboBox.Size = New System.Drawing.Size(121, 21)
        Me.RateComboBox.TabIndex = 12
        '
        'Holiday
        '
        Me.Holiday.AutoSize = True
        Me.Holiday.ForeColor = System.Drawing.Color.DarkRed
        Me.Holiday.Location = New System.Drawing.Point(152, 24)
        Me.Holiday.Name = "Holiday"
        Me.Holiday.Size = New System.Drawing.Size(67, 17)
        Me.Holiday.TabIndex = 13
        Me.Holiday.Text = "Holiday?"
        Me.Holiday.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(389, 163)
        Me.Controls.Add(Me.Holiday)
        Me.Controls.Add(Me.RateComboBox)
        Me.Controls.Add(Me.HoursComboBox)
        Me.Controls.Add(Me.RateLabel)
        Me.Controls.Add(Me.HoursLabel)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.Paybox)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.Calculate)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Paybox.ResumeLayout(False)
        Me.Paybox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Paybox As GroupBox
    Friend WithEvents Quit As Button
    Friend WithEvents Clear As Button
    Friend WithEvents Calculate As Button
    Friend WithEvents GrossLabel As Label
    Friend WithEvents OvertimeLabel As Label
    Friend WithEvents RegularLabel As Label
    Friend WithEvents GrossText As TextBox
    Friend WithEvents OvertimeText As TextBox
    Friend WithEvents RegularText As TextBox
    Friend WithEvents HoursLabel As Label
    Friend WithEvents RateLabel As Label
    Friend WithEvents HoursComboBox As ComboBox
    Friend WithEvents RateComboBox As ComboBox
    Friend WithEvents Holiday As CheckBox
End Class
