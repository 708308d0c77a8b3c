<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's own forms on the test's thread, as a user's clicks would.
Friend Module Ui
    ''' <summary>
    ''' Saves a white bitmap of the given size and format to a new temp file and returns its path,
    ''' so each test opens an image file it controls.
    ''' </summary>
    Function WriteImage(width As Integer, height As Integer, format As Imaging.ImageFormat) As String
        Dim path As String = IO.Path.GetTempFileName()
        Using bmp As New Bitmap(width, height)
            Graphics.FromImage(bmp).Clear(Color.White)
            bmp.Save(path, format)
        End Using
        Return path
    End Function

    Sub Mouse(handler As String, x As Integer, y As Integer)
        ' Calls the canvas's protected OnMouseDown or OnMouseMove by reflection with a left-button
        ' event at (x, y), which raises frmMain's handlers as a real mouse would.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(
            Forms.frmMain.drawBox, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub
End Module

Public Class MainWindowTests
    <Fact>
    Sub StartMakesFrmMainTheMainForm()
        Dim app As Object = Paintbear.My.MyProject.Application
        ' Runs the startup step that creates the main form, then reads back the protected MainForm
        ' property it sets.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        Assert.Same(Forms.frmMain, main)
        Assert.Equal("Paintbear 0.9(bt09t)", main.Text)
    End Sub

    <Fact>
    Sub OpeningAnImageFitsCanvasPanelTitleAndStatus()
        Dim path As String = WriteImage(120, 80, Imaging.ImageFormat.Png)
        Forms.frmMain.OpenImage(path)
        Dim main As frmMain = Forms.frmMain
        Dim previous As Image = main.drawBox.BackgroundImage
        main.OpenImage(path)
        ' A disposed Image throws ArgumentException on Width, so this shows the second open
        ' disposed the first image.
        Assert.Throws(Of ArgumentException)(Function() previous.Width)
        Assert.Equal(New Size(120, 80), main.drawBox.BackgroundImage.Size)
        Assert.Equal(New Size(120, 80), main.drawBox.Size)
        Assert.Equal(New Size(120, 80), main.mainPanel.Size)
        Assert.Equal("[" & path & "] - Paintbear 0.9(bt09t)", main.Text)
        Assert.Equal(path, main.statusLbl.Text)
        ' The opened image takes MenuItem15's place, so MenuItem15 is hidden.
        Assert.False(main.MenuItem15.Visible)
    End Sub

    <Fact>
    Sub MissingFileShowsMessageAndLeavesWindow()
        ' Clearing the default instance makes the next access build a fresh main form with its
        ' starting title.
        Forms.frmMain = Nothing
        Dim shown As Form = Nothing
        Dim timer As New Timer()
        timer.Interval = 300
        ' Opening the missing file blocks until its message window closes, so this timer, run on
        ' the same thread, closes the last opened form, which must be that window.
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   shown = Windows.Forms.Application.OpenForms(Windows.Forms.Application.OpenForms.Count - 1)
                                   shown.Close()
                               End Sub
        timer.Start()
        Forms.frmMain.OpenImage("/no/such/image.png")
        Assert.NotNull(shown)
        Assert.NotSame(Forms.frmMain, shown)
        ' A failed open leaves the title and MenuItem15 as they were.
        Assert.Equal("Paintbear 0.9(bt09t)", Forms.frmMain.Text)
        Assert.True(Forms.frmMain.MenuItem15.Visible)
    End Sub
End Class

Public Class DrawingTests
    <Fact>
    Sub GraphicsDrawsOntoTheBitmap()
        Dim bmp As New Bitmap(4, 4)
        ' Clearing through Graphics blackens the passed bitmap itself, so drawing reaches the
        ' image and not a copy.
        Call New PaintbearDrawing(bmp).Graphics.Clear(Color.Black)
        Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(2, 2).ToArgb())
        Assert.Throws(Of ArgumentNullException)(Function() New PaintbearDrawing(Nothing))
    End Sub

    <Fact>
    Sub DragDrawsOnlyOnAnOpenedImageEvenAnIndexedOne()
        Forms.frmMain = Nothing
        ' No image is open yet, so drawing is Nothing and this drag must neither draw nor throw.
        Mouse("OnMouseDown", 10, 40)
        Mouse("OnMouseMove", 100, 40)
        ' A GIF is indexed, so frmMain swaps it for a 32-bit copy; bmp is read after that swap.
        Forms.frmMain.OpenImage(WriteImage(120, 80, Imaging.ImageFormat.Gif))
        Dim bmp As Bitmap = Forms.frmMain.drawBox.BackgroundImage
        Assert.NotEqual(Color.Black.ToArgb(), bmp.GetPixel(50, 40).ToArgb())
        Mouse("OnMouseDown", 10, 40)
        Mouse("OnMouseMove", 100, 40)
        ' Pixel (50, 40) lies on the line from (10, 40) to (100, 40), so the drag must have turned
        ' it black.
        Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(50, 40).ToArgb())
    End Sub
End Class

Public Class StatusWindowTests
    <Fact>
    Sub StatusMenuRestampsClearsAboutAndLeaves()
        Forms.frmMain.MenuItem3.PerformClick()
        Dim status As paintbear_status = Forms.paintbear_status
        Dim stamp As String = "Paintbear-Status(Last Updated at: " & Date.Today & " - "
        Assert.True(status.Visible)
        Assert.StartsWith(stamp, status.Text)
        ' Clearing the title and setting the tracker values checks that MenuItem2 restamps the
        ' title and resets all three values to 0.
        status.Text = ""
        status.MetroTracker1.Value = 40
        status.MetroTracker1.ValueTwo = 50
        status.MetroTracker1.ValueThree = 60
        status.MenuItem2.PerformClick()
        Assert.StartsWith(stamp, status.Text)
        Assert.Equal({0, 0, 0}, {status.MetroTracker1.Value, status.MetroTracker1.ValueTwo, status.MetroTracker1.ValueThree})
        status.MenuItem6.PerformClick()
        Assert.True(Forms.frmAbout.Visible)
        Assert.Equal("About Paintbear", Forms.frmAbout.Text)
        ' MenuItem4 disposes the status window, and the main menu must then build a new one.
        status.MenuItem4.PerformClick()
        Assert.True(status.IsDisposed)
        Forms.frmMain.MenuItem3.PerformClick()
        Assert.True(Forms.paintbear_status.Visible)
    End Sub
End Class
