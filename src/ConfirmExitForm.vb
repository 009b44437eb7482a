''' <summary>
''' Lets the user edit the saved slideshow settings, then saves them and closes the application.
''' Load raises a stored slide time below five to five, saves, fills the controls, and checks
''' Cursor_Visible on the slideshow form. Disposal unchecks that box again. The exit button writes
''' the controls back into the same settings, saves, shows the cursor and exits.
''' </summary>
Public Class ConfirmExitForm
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click

        ' Val gives 0 for empty or non-numeric text, so such input falls to the five-second
        ' minimum; "7.6" is stored as 8, and a time longer than the timer can hold as its longest.
        If Val(TextBox_SlideTime.Text) < 5 Then
            My.Settings.SlideTimer = 5
        Else
            ' The cap, Integer.MaxValue \ 1000, is 2147483.
            My.Settings.SlideTimer = CInt(Math.Min(Val(TextBox_SlideTime.Text), Integer.MaxValue \ 1000))
        End If

        My.Settings.WhiteBackground = CheckBox_WhiteBars.Checked
        My.Settings.Random = CheckBox_Random.Checked
        My.Settings.FileName = CheckBox_FileName.Checked

        ' Saving must come before Application.Exit, or the choices are lost.
        My.Settings.Save()
        Cursor.Show()
        Application.Exit()
    End Sub

    Private Sub ConfirmExitForm_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Disposed
        MELREVIO_SlideShow_Form.Cursor_Visible.Checked = False
    End Sub

    Private Sub ConfirmExitForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.SlideTimer < 5 Then
            My.Settings.SlideTimer = 5
        End If
        My.Settings.Save()

        TextBox_SlideTime.Text = My.Settings.SlideTimer
        CheckBox_WhiteBars.Checked = My.Settings.WhiteBackground
        CheckBox_Random.Checked = My.Settings.Random
        CheckBox_FileName.Checked = My.Settings.FileName

        FolderName_TextBox.Text = My.Application.Info.DirectoryPath
        Dim AppVersion As String = "1.00"
        Try
            ' If reading ProductVersion throws, the "1.00" default is shown.
            AppVersion = System.Windows.Forms.Application.ProductVersion
        Catch ex As Exception

        End Try
        Version_TextBox.Text = "v" & AppVersion

        MELREVIO_SlideShow_Form.Cursor_Visible.Checked = True
    End Sub
End Class
