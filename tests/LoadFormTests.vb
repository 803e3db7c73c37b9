' The program's own default instances, as loadForm and MainForm reach each other.
Public Class LoadFormTests
    Implements IDisposable

    ''' <summary>
    ''' Setting a My.Forms default instance to Nothing disposes it, so each test begins with fresh
    ''' splash and main forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.loadForm = Nothing
        My.Forms.MainForm = Nothing
    End Sub

    <Fact>
    Public Sub ShowingTheSplashFillsTheMainWindow()
        ' The test expects MainForm's controls to be filled as soon as Show returns, with no
        ' message pumping in between.
        My.Forms.loadForm.Show()
        Dim main = My.Forms.MainForm
        Assert.False(main.PhpIniDirText.Enabled)
        For Each box In {main.ListenBox, main.VHostListenBox}
            ' 8001 items, 80 first and 8080 last, fits one entry per value from 80 to 8080
            ' inclusive (8080 - 80 + 1 = 8001).
            Assert.Equal(8001, box.Items.Count)
            Assert.Equal(80, box.Items(0))
            Assert.Equal(8080, box.Items(8000))
        Next
        Assert.Equal(23, main.LoadListBox.CheckedIndices.Count)
        Assert.False(main.LoadListBox.GetItemChecked(16))
    End Sub

    <Fact>
    Public Sub TheSplashGrowsItsLineThenShowsTheMainWindow()
        Dim splash = My.Forms.loadForm
        splash.Show()
        Dim watch = Stopwatch.StartNew()
        ' Pumping messages lets the splash's queued work run, and the 30-second limit makes a
        ' stalled splash fail the asserts instead of hanging the run.
        Do Until My.Forms.MainForm.Visible OrElse watch.Elapsed.TotalSeconds > 30
            Application.DoEvents()
        Loop
        Assert.True(splash.Loadline.X2 >= 355)
        Assert.False(splash.Visible)
        Assert.True(My.Forms.MainForm.Visible)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowClosesTheSplash()
        Dim splash = My.Forms.loadForm
        splash.Show()
        ' The splash is hidden, not closed, so the only thing that can dispose it is MainForm's
        ' FormClosed handler; Close on a form shown modelessly disposes it.
        splash.Hide()
        My.Forms.MainForm.Show()
        My.Forms.MainForm.Close()
        Assert.True(splash.IsDisposed)
    End Sub
End Class
