''' <summary>
''' Runs a full-screen slide show of the JPEG files in the program's folder, changing the picture on
''' a timer. Load applies the settings for background colour, file-name label, order and interval,
''' sorts the pictures and shows the first one. Each timer tick then passes either the next index or
''' a random one to ShowPicture, which keeps PictureIndex as the shared position. A click on the
''' picture or label opens or closes the ConfirmExitForm default instance, depending on
''' Cursor_Visible, and that box's state also shows or hides the cursor.
''' </summary>
Public Class MELREVIO_SlideShow_Form
    Private Pictures() As String
    Private PictureIndex As Integer
    Private RandomOrder As Boolean
    Private ReadOnly RandomPicture As New System.Random

    Private Sub MELREVIO_SlideShow_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' No window manager may maximize a borderless form, so it takes the screen's bounds itself.
        Bounds = Screen.PrimaryScreen.Bounds
        PictureBox_Slide.BackColor = If(My.Settings.WhiteBackground, Color.White, Color.Black)
        FileName_Label.Visible = My.Settings.FileName
        RandomOrder = My.Settings.Random

        Pictures = IO.Directory.GetFiles(My.Application.Info.DirectoryPath, "*.jpg")
        ' Sorting by path makes the first picture and the sequential order follow file names.
        Array.Sort(Pictures)
        If Pictures.Length > 0 Then ShowPicture(0)
        ' Capping at Integer.MaxValue \ 1000 = 2147483 seconds keeps the millisecond product in
        ' range, so a setting of 3000000 becomes 2147483000.
        Slide_Timer.Interval = Math.Min(My.Settings.SlideTimer, Integer.MaxValue \ 1000) * 1000
        ' The timer stays off when there are no pictures, so the Mod and Next in the tick never
        ' get a length of zero.
        Slide_Timer.Enabled = Pictures.Length > 0
        Cursor.Hide()
    End Sub

    Private Sub Slide_Timer_Tick(sender As Object, e As EventArgs) Handles Slide_Timer.Tick
        If RandomOrder Then
            ShowPicture(RandomPicture.Next(Pictures.Length))
        Else
            ShowPicture((PictureIndex + 1) Mod Pictures.Length)
        End If
    End Sub

    Private Sub ShowPicture(ByVal Index As Integer)
        PictureIndex = Index
        ' Releases the previous image before it is replaced.
        If PictureBox_Slide.Image IsNot Nothing Then PictureBox_Slide.Image.Dispose()
        ' Read through a copy, so that the file stays free while it is shown.
        PictureBox_Slide.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Pictures(Index))))
        FileName_Label.Text = IO.Path.GetFileName(Pictures(Index))
    End Sub

    Private Sub Slide_Click(sender As Object, e As EventArgs) Handles PictureBox_Slide.Click, FileName_Label.Click
        If Cursor_Visible.Checked Then
            ConfirmExitForm.Close()
        Else
            ConfirmExitForm.Show()
        End If
    End Sub

    Private Sub Cursor_Visible_CheckedChanged(sender As Object, e As EventArgs) Handles Cursor_Visible.CheckedChanged
        If Cursor_Visible.Checked Then
            Cursor.Show()
        Else
            Cursor.Hide()
        End If
    End Sub
End Class
