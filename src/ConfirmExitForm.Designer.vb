<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfirmExitForm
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
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.TextBox_SlideTime = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox_WhiteBars = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Random = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox_FileName = New System.Windows.Forms.CheckBox()
        Me.Title_TextBox = New System.Windows.Forms.TextBox()
        Me.FolderName_TextBox = New System.Windows.Forms.TextBox()
        Me.Version_TextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button_Exit
        '
        Me.Button_Exit.Location = New System.Drawing.Point(12, 2)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(92, 40)
        Me.Button_Exit.TabIndex = 2
        Me.Button_Exit.Text = "Click to QUIT"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'TextBox_SlideTime
        '
        Me.TextBox_SlideTime.Location = New System.Drawing.Point(146, 14)
        Me.TextBox_SlideTime.Name = "TextBox_SlideTime"
        Me.TextBox_SlideTime.Size = New System.Drawing.Size(28, 20)
        Me.TextBox_SlideTime.TabIndex = 99
        Me.TextBox_SlideTime.TabStop = False
        Me.TextBox_SlideTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(133, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Slide Time"
        '
        'CheckBox_WhiteBars
        '
        Me.CheckBox_WhiteBars.AutoSize = True
        Me.CheckBox_WhiteBars.Location = New System.Drawing.Point(226, 12)
        Me.CheckBox_WhiteBars.Name = "CheckBox_WhiteBars"
        Me.CheckBox_WhiteBars.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox_WhiteBars.TabIndex = 3
        Me.CheckBox_WhiteBars.Text = "White Bars"
        Me.CheckBox_WhiteBars.UseVisualStyleBackColor = True
        '
        'CheckBox_Random
        '
        Me.CheckBox_Random.AutoSize = True
        Me.CheckBox_Random.Location = New System.Drawing.Point(338, 12)
        Me.CheckBox_Random.Name = "CheckBox_Random"
        Me.CheckBox_Random.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox_Random.TabIndex = 5
        Me.CheckBox_Random.Text = "Random"
        Me.CheckBox_Random.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(136, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Seconds"
        '
        'CheckBox_FileName
        '
        Me.CheckBox_FileName.AutoSize = True
        Me.CheckBox_FileName.Location = New System.Drawing.Point(444, 12)
        Me.CheckBox_FileName.Name = "CheckBox_FileName"
        Me.CheckBox_FileName.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox_FileName.TabIndex = 7
        Me.CheckBox_FileName.Text = "File Name"
        Me.CheckBox_FileName.UseVisualStyleBackColor = True
        '
        'Title_TextBox
        '
        Me.Title_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Title_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Title_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title_TextBox.Location = New System.Drawing.Point(101, 67)
        Me.Title_TextBox.Name = "Title_TextBox"
        Me.Title_TextBox.Size = New System.Drawing.Size(349, 19)
        Me.Title_TextBox.TabIndex = 8
        Me.Title_TextBox.Text = "JPG SlideShow    by CalnoNo"
        Me.Title_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FolderName_TextBox
        '
        Me.FolderName_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FolderName_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FolderName_TextBox.Location = New System.Drawing.Point(-2, 48)
        Me.FolderName_TextBox.Name = "FolderName_TextBox"
        Me.FolderName_TextBox.Size = New System.Drawing.Size(568, 13)
        Me.FolderName_TextBox.TabIndex = 9
        Me.FolderName_TextBox.Text = "Folder Name..."
        Me.FolderName_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Version_TextBox
        '
        Me.Version_TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Version_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Version_TextBox.Location = New System.Drawing.Point(444, 72)
        Me.Version_TextBox.Name = "Version_TextBox"
        Me.Version_TextBox.Size = New System.Drawing.Size(100, 13)
        Me.Version_TextBox.TabIndex = 10
        Me.Version_TextBox.Text = "Version"
        Me.Version_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ConfirmExitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 87)
        Me.ControlBox = False
        Me.Controls.Add(Me.Version_TextBox)
        Me.Controls.Add(Me.FolderName_TextBox)
        Me.Controls.Add(Me.Title_TextBox)
        Me.Controls.Add(Me.CheckBox_FileName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox_Random)
        Me.Controls.Add(Me.CheckBox_WhiteBars)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_SlideTime)
        Me.Controls.Add(Me.Button_Exit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(335, 93)
        Me.Name = "ConfirmExitForm"
        Me.Opacity = 0.7R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents TextBox_SlideTime As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_WhiteBars As CheckBox
    Friend WithEvents CheckBox_Random As CheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents CheckBox_FileName As CheckBox
    Friend WithEvents Title_TextBox As TextBox
    Friend WithEvents FolderName_TextBox As TextBox
    Friend WithEvents Version_TextBox As TextBox
End Class
