Imports System.IO

Public Class BarTests

    ''' <summary>
    ''' Runs twice: first with no app-data folder, so the load must create it and leave every
    ''' section shown; then with a marker file for each section and some saved favourites.
    ''' </summary>
    <Fact>
    Public Sub LoadCreatesFolderAndHidesMarkedItems()
        UI.Run(Sub()
                   ' The folder is deleted first, so only the form's own load can make it exist
                   ' again.
                   Dim folder = UI.EmptyAppData()
                   Dim bar = UI.Forms().Main
                   bar.Show()
                   Assert.True(Directory.Exists(folder))
                   ' With no marker files the toggles read "(Hide)". News1 stays unavailable
                   ' because no News1.txt holds a site.
                   Assert.True(bar.ABCNewsToolStripMenuItem.Available And bar.Google.Available And bar.ShowGoogle.Text.Contains("(Hide)"))
                   Assert.False(bar.News1.Available)
               End Sub)
        UI.Run(Sub()
                   Dim folder = UI.EmptyAppData()
                   Directory.CreateDirectory(folder)
                   ' A file named after a section and holding "Hide" keeps that section hidden.
                   ' The NBC marker governs the MSNBC menu item.
                   For Each name In {"ABC", "CBS", "CNN", "Fox", "NBC", "NewsJunkie", "Google", "Facebook", "Twitter", "YouTube"}
                       File.WriteAllText(Path.Combine(folder, name & ".txt"), "Hide")
                   Next
                   ' Slots 1 and 3 get site names and slot 2 gets none, so the expected
                   ' availability below is True, False, True.
                   File.WriteAllText(Path.Combine(folder, "News1.txt"), "example.com")
                   File.WriteAllText(Path.Combine(folder, "News3.txt"), "example.org")
                   Dim bar = UI.Forms().Main
                   bar.Show()
                   Dim hidden = {bar.ABCNewsToolStripMenuItem, bar.CBSNewsToolStripMenuItem, bar.CNNToolStripMenuItem, bar.FoxNewsToolStripMenuItem, bar.MSNBCNewsToolStripMenuItem, bar.NewsJunkie, bar.Google, bar.FaceBook, bar.Twitter, bar.YouTube}
                   Assert.All(hidden, Sub(item) Assert.False(item.Available, item.Name))
                   Assert.Equal({"SHOW News Junkie", "SHOW Google", "SHOW FaceBook", "SHOW Twitter", "SHOW YouTube"},
                                {bar.ShowNewsJunkie.Text, bar.ShowGoogle.Text, bar.SHOWFaceBook.Text, bar.SHOWTwitter.Text, bar.ShowYouTube.Text})
                   Assert.Equal({True, False, True}, {bar.News1.Available, bar.News2.Available, bar.News3.Available})
                   Assert.Equal("example.org", bar.News3.Text)
                   Assert.Equal("example.com", bar.SaveNews1)
                   Assert.Equal(New Size(24, 120), bar.Size)
                   ' The folder is emptied again so these markers don't hide sections in later
                   ' tests.
                   UI.EmptyAppData()
               End Sub)
    End Sub

    <Fact>
    Public Sub HoveringRedMutesAndShowsTheBoxWhichAClickHides()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.Main.ShowLeft()
                   ' Hovering twice checks that a second hover still shows the box at the same
                   ' place, 86 pixels below the bar's top of 212.
                   For i = 1 To 2
                       UI.Raise(f.Main.lblSpeakerX, "OnMouseEnter")
                       Assert.True(f.frmMute.Visible)
                       Assert.Equal("Muted", f.frmMute.lblnfoText.Text)
                       Assert.Equal(New Point(18, 212 + 86), f.frmMute.Location)
                   Next
                   UI.Raise(f.frmMute.lblnfoText, "OnClick")
                   Assert.False(f.frmMute.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TopSegmentUnmutesAndRightClickOpensTheMenuAtItsCentre()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.Main.ShowLeft()
                   ' Hovering the red segment shows the mute box. Moving to the top segment then
                   ' hides it, and leaving that segment hides a box shown by hand too.
                   UI.Raise(f.Main.lblSpeakerX, "OnMouseEnter")
                   UI.Raise(f.Main.lblSpeaker, "OnMouseEnter")
                   Assert.False(f.frmMute.Visible)
                   f.frmMute.Show()
                   UI.Raise(f.Main.lblSpeaker, "OnMouseLeave")
                   Assert.False(f.frmMute.Visible)

                   ' A right release at (5, 230) puts the menu at (5, 232), two pixels lower than
                   ' the cursor.
                   UI.Mouse(f.Main.lblSpeaker, "OnMouseUp", 5, 230, MouseButtons.Right)
                   Assert.True(f.Main.Context1.Visible)
                   Assert.Equal(New Point(5, 232), f.Main.Context1.Location)
                   f.Main.Context1.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MiddleSegmentDragsAndOpensTheMenuOnlyOnAShortPress()
        UI.Run(Sub()
                   Dim bar = UI.Forms().Main
                   bar.ShowLeft()
                   ' A press at (5, 260) and a move to (305, 460) move the bar by the same (300,
                   ' 200), from (0, 212) to (300, 412). A release after a drag opens no menu.
                   UI.Mouse(bar.lbl25Cover, "OnMouseEnter", 5, 260)
                   UI.Mouse(bar.lbl25Cover, "OnMouseDown", 5, 260)
                   UI.Mouse(bar.lbl25Cover, "OnMouseMove", 305, 460)
                   Assert.Equal(New Point(300, 412), bar.Location)
                   UI.Mouse(bar.lbl25Cover, "OnMouseUp", 305, 460)
                   Assert.False(bar.Context1.Visible)

                   ' With no move, a release 9 pixels lower still counts as a drag. One 8 right
                   ' and 8 down counts as a short press and opens the menu beside the bar, at 300
                   ' plus the bar's width of 24 plus 8.
                   UI.Mouse(bar.lbl25Cover, "OnMouseDown", 305, 460)
                   UI.Mouse(bar.lbl25Cover, "OnMouseUp", 305, 469)
                   Assert.False(bar.Context1.Visible)
                   UI.Mouse(bar.lbl25Cover, "OnMouseDown", 305, 460)
                   UI.Mouse(bar.lbl25Cover, "OnMouseUp", 313, 468)
                   Assert.True(bar.Context1.Visible)
                   Assert.Equal(New Point(300 + 24 + 8, 412), bar.Context1.Location)
                   bar.Context1.Close()

                   ' A release just past the left edge snaps to it.
                   UI.Mouse(bar.lbl25Cover, "OnMouseDown", 305, 460)
                   ' Moving 280 left takes the bar's left from 300 to 20, which is inside the
                   ' 31-pixel snap range shown in the next test.
                   UI.Mouse(bar.lbl25Cover, "OnMouseMove", 25, 460)
                   UI.Mouse(bar.lbl25Cover, "OnMouseUp", 25, 460)
                   Assert.Equal(0, bar.Left)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReleasingTheBarSnapsItOnScreen()
        UI.Run(Sub()
                   Dim bar = UI.Forms().Main
                   bar.ShowLeft()
                   Dim screenSize = Screen.PrimaryScreen.Bounds.Size
                   ' drop sets the location directly and then raises the bar's own release, so
                   ' only the snapping on release is measured.
                   Dim drop = Function(x As Integer, y As Integer)
                                  bar.Location = New Point(x, y)
                                  UI.Mouse(bar, "OnMouseUp", 0, 0)
                                  Return bar.Location
                              End Function
                   ' Within 31 pixels of the left or top edge a release snaps to that edge. At 32
                   ' the bar stays put, and a negative left such as -5 is left as it is.
                   Assert.Equal(New Point(0, 300), drop(31, 300))
                   Assert.Equal(New Point(32, 300), drop(32, 300))
                   Assert.Equal(New Point(-5, 300), drop(-5, 300))
                   Assert.Equal(New Point(100, 0), drop(100, 31))
                   Assert.Equal(New Point(100, 32), drop(100, 32))
                   ' A bar whose bottom is one pixel past the screen is lifted above the taskbar
                   ' and 8 more. A bar 10 pixels from the right edge is placed at the width minus
                   ' 24.
                   Assert.Equal(New Point(100, screenSize.Height - 120 - bar.taskbarHeight - 8), drop(100, screenSize.Height - 119))
                   Assert.Equal(New Point(screenSize.Width - 24, 300), drop(screenSize.Width - 10, 300))
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickHidesUntilAFarLeftClickAndTheTimerKeepsItHidden()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.Main.ShowLeft()
                   f.frmText.Hide()
                   ' A double-click parks the bar at a left of -10 and shows and speaks the help
                   ' the first time. A timer tick leaves the hidden bar where it is.
                   UI.Raise(f.Main, "OnDoubleClick")
                   Assert.Equal(-10, f.Main.Left)
                   Assert.True(f.frmText.Visible)
                   Assert.StartsWith("The 3 color bar is now invisible.", f.frmText.lblText.Text)
                   UI.AssertSaid("the 3 color bar is now invisible.")
                   UI.Raise(f.Main.Timer1, "OnTick")
                   Assert.Equal(-10, f.Main.Left)

                   ' A click on the bar brings it back to a left of 0.
                   UI.Raise(f.Main, "OnClick")
                   Assert.Equal(0, f.Main.Left)
                   ' The help shows only the first time.
                   f.frmText.Hide()
                   UI.Raise(f.Main, "OnDoubleClick")
                   Assert.Equal(-10, f.Main.Left)
                   Assert.False(f.frmText.Visible)

                   ' A shown bar dragged past the edge is pulled back.
                   UI.Raise(f.Main, "OnClick")
                   ' A release leaves a bar at -5 alone, but a shown bar at -5 is moved back to 0
                   ' on the next tick.
                   f.Main.Left = -5
                   UI.Raise(f.Main.Timer1, "OnTick")
                   Assert.Equal(0, f.Main.Left)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrayIconClickBringsTheBarBack()
        UI.Run(Sub()
                   Dim bar = UI.Forms().Main
                   bar.ShowLeft()
                   ' The tray icon's click shows the bar at (0, 196), not the (0, 212) it started
                   ' at, and sets swHide to "n".
                   UI.Raise(bar, "OnDoubleClick")
                   UI.Raise(bar.NotifyIcon1, "OnClick")
                   Assert.True(bar.Visible)
                   Assert.Equal(New Point(0, 196), bar.Location)
                   Assert.Equal("n", bar.swHide)
                   UI.AssertSaid("showing the mute my ads 3 color bar to the very far left of your screen")
               End Sub)
    End Sub

End Class
