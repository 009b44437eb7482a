<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MELREVIO_SlideShow_Form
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
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox_Slide = New System.Windows.Forms.PictureBox()
        Me.FileName_Label = New System.Windows.Forms.Label()
        Me.Cursor_Visible = New System.Windows.Forms.CheckBox()
        Me.Slide_Timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox_Slide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox_Slide
        '
        Me.PictureBox_Slide.BackColor = System.Drawing.Color.Black
        Me.PictureBox_Slide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox_Slide.Name = "PictureBox_Slide"
        Me.PictureBox_Slide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_Slide.TabStop = False
        '
        'FileName_Label
        '
        Me.FileName_Label.AutoSize = True
        Me.FileName_Label.BackColor = System.Drawing.Color.Black
        Me.FileName_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.FileName_Label.ForeColor = System.Drawing.Color.White
        Me.FileName_Label.Location = New System.Drawing.Point(8, 8)
        Me.FileName_Label.Name = "FileName_Label"
        '
        'Cursor_Visible
        '
        Me.Cursor_Visible.Name = "Cursor_Visible"
        Me.Cursor_Visible.Visible = False
        '
        'MELREVIO_SlideShow_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.Controls.Add(Me.FileName_Label)
        Me.Controls.Add(Me.Cursor_Visible)
        Me.Controls.Add(Me.PictureBox_Slide)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MELREVIO_SlideShow_Form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PictureBox_Slide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox_Slide As System.Windows.Forms.PictureBox
    Friend WithEvents FileName_Label As System.Windows.Forms.Label
    Friend WithEvents Cursor_Visible As System.Windows.Forms.CheckBox
    Friend WithEvents Slide_Timer As System.Windows.Forms.Timer
End Class
