' Drives the real forms through their default instances, as the program joins them; needs a display (Xvfb).
Public Class SlideShowTests
    Implements IDisposable

    ''' <summary>
    ''' These are the same My.Forms and My.Settings objects the program uses, so the tests see the
    ''' settings the forms read and write.
    ''' </summary>
    Private ReadOnly Forms As Global.SlideShow.My.MyProject.MyForms = Global.SlideShow.My.MyProject.Forms
    Private ReadOnly Settings As Global.SlideShow.My.MySettings = Global.SlideShow.My.Settings
    Private ReadOnly Folder As String = Global.SlideShow.My.MyProject.Application.Info.DirectoryPath
    Private ReadOnly Written As New List(Of String)

    Public Sub New()
        ' Each test starts from the default settings.
        Settings.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a My.Forms default instance to Nothing disposes it, and the next access builds a
        ' new form that runs Load again.
        Forms.ConfirmExitForm = Nothing
        Forms.MELREVIO_SlideShow_Form = Nothing
        Settings.Reset()
        For Each Picture In Written
            IO.File.Delete(Picture)
        Next
    End Sub

    Private Sub WritePicture(Name As String, Width As Integer)
        ' Pictures go into the program's folder because that is the only place the show looks for
        ' them.
        Dim Picture = IO.Path.Combine(Folder, Name)
        ' Each picture has a distinct width, so the test can tell which one is shown from the
        ' image alone.
        Using Bitmap As New Bitmap(Width, 50)
            Bitmap.Save(Picture, Imaging.ImageFormat.Jpeg)
        End Using
        Written.Add(Picture)
    End Sub

    Private Function StartShow() As Global.SlideShow.MELREVIO_SlideShow_Form
        ' Reading the default instance creates the form, and Show raises Load.
        StartShow = Forms.MELREVIO_SlideShow_Form
        StartShow.Show()
    End Function

    ' Raises a protected event raiser (OnTick, OnClick) as the message loop would.
    Private Shared Sub Raise(Target As Object, Raiser As String)
        Target.GetType().GetMethod(Raiser, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    Private Sub QuitWith(SlideTime As String)
        Forms.ConfirmExitForm.Show()
        Forms.ConfirmExitForm.TextBox_SlideTime.Text = SlideTime
        Forms.ConfirmExitForm.Button_Exit.PerformClick()
        ' Dropping the panel makes the next access build a new one that starts from the stored
        ' settings.
        Forms.ConfirmExitForm = Nothing
    End Sub

    <Fact>
    Public Sub QuitStoresThePanelsValuesAndThePanelShowsThem()
        Dim Panel = Forms.ConfirmExitForm
        Panel.Show()
        Panel.CheckBox_WhiteBars.Checked = True
        Panel.CheckBox_Random.Checked = True
        Panel.CheckBox_FileName.Checked = True
        QuitWith("7.6")
        ' The test expects 7.6 to be stored as 8.
        Assert.Equal(8, Settings.SlideTimer)
        Assert.True(Settings.WhiteBackground And Settings.Random And Settings.FileName)

        Panel = Forms.ConfirmExitForm
        Panel.Show()
        Assert.Equal("8", Panel.TextBox_SlideTime.Text)
        Assert.True(Panel.CheckBox_WhiteBars.Checked And Panel.CheckBox_Random.Checked And Panel.CheckBox_FileName.Checked)
        QuitWith("")
        ' The test expects an empty box to store 5.
        Assert.Equal(5, Settings.SlideTimer)
        QuitWith("99999999999")
        ' 2147483 is the same ceiling the show applies before multiplying by 1000.
        Assert.Equal(2147483, Settings.SlideTimer)
    End Sub

    <Fact>
    Public Sub ShowStartsWithTheFirstPictureByNameAndMovesOnEachTick()
        WritePicture("b.jpg", 20)
        ' b.jpg is written first, so seeing width 10 first shows that the order comes from names
        ' and not from writing order.
        WritePicture("a.jpg", 10)
        Settings.SlideTimer = 7
        Dim Show = StartShow()
        Assert.Equal(Screen.PrimaryScreen.Bounds, Show.Bounds)
        Assert.Equal(7000, Show.Slide_Timer.Interval)
        Assert.True(Show.Slide_Timer.Enabled)
        Assert.Equal(10, Show.PictureBox_Slide.Image.Width)
        Assert.Equal("a.jpg", Show.FileName_Label.Text)
        Raise(Show.Slide_Timer, "OnTick")
        Assert.Equal(20, Show.PictureBox_Slide.Image.Width)
        Assert.Equal("b.jpg", Show.FileName_Label.Text)
        ' The second tick wraps from the last index back to 0.
        Raise(Show.Slide_Timer, "OnTick")
        Assert.Equal("a.jpg", Show.FileName_Label.Text)
    End Sub

    <Fact>
    Public Sub RandomOrderPicksAmongTheFoldersPictures()
        Dim Names = {"a.jpg", "b.jpg", "c.jpg"}
        For Each Name In Names
            WritePicture(Name, 10)
        Next
        Settings.Random = True
        Dim Show = StartShow()
        Dim OutOfNameOrder = False
        ' If the pictures came in name order, every tick would match NextByName. With a random
        ' pick among three, that happens on all 30 ticks with chance (1/3)^30.
        For Tick = 1 To 30
            Dim NextByName = Names((Array.IndexOf(Names, Show.FileName_Label.Text) + 1) Mod 3)
            Raise(Show.Slide_Timer, "OnTick")
            Assert.Contains(Show.FileName_Label.Text, Names)
            OutOfNameOrder = OutOfNameOrder Or Show.FileName_Label.Text <> NextByName
        Next
        Assert.True(OutOfNameOrder)
    End Sub

    <Fact>
    Public Sub BarsColourAndFileNameFollowTheSettings()
        WritePicture("a.jpg", 10)
        For Each White In {True, False}
            Settings.WhiteBackground = White
            Settings.FileName = Not White
            Dim Show = StartShow()
            ' Comparing ToArgb checks only the colour value.
            Assert.Equal(If(White, Color.White, Color.Black).ToArgb(), Show.PictureBox_Slide.BackColor.ToArgb())
            Assert.Equal(Not White, Show.FileName_Label.Visible)
            ' A new form is needed on each pass because the settings are read only in Load.
            Forms.MELREVIO_SlideShow_Form = Nothing
        Next
    End Sub

    <Fact>
    Public Sub ClickOpensThePanelAndASecondClickClosesIt()
        Dim Show = StartShow()
        ' Cursor_Visible starts unchecked, so the first click shows the panel. The test expects
        ' that opening to check the box, which sends the second click to Close.
        Raise(Show.PictureBox_Slide, "OnClick")
        Dim Panel = Forms.ConfirmExitForm
        Assert.True(Panel.Visible)
        Assert.True(Show.Cursor_Visible.Checked)
        Raise(Show.PictureBox_Slide, "OnClick")
        Assert.True(Panel.IsDisposed)
        Assert.False(Show.Cursor_Visible.Checked)
    End Sub

    <Fact>
    Public Sub EmptyFolderShowsOnlyTheBackground()
        ' The folder holds no pictures here, and 3000000 seconds is capped to 2147483, giving an
        ' interval of 2147483000.
        Settings.SlideTimer = 3000000
        Dim Show = StartShow()
        Assert.Equal(2147483000, Show.Slide_Timer.Interval)
        Assert.Null(Show.PictureBox_Slide.Image)
        Assert.False(Show.Slide_Timer.Enabled)
    End Sub
End Class
