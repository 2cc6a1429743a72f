Imports System.IO

Public Class MenuTests

    <Fact>
    Public Sub OnlyTheNewsSiteClickedLastIsHighlighted()
        UI.Run(Sub()
                   Dim bar = UI.Forms().Main
                   Dim sites = {bar.ABCNewsToolStripMenuItem, bar.CBSNewsToolStripMenuItem, bar.CNNToolStripMenuItem, bar.FoxNewsToolStripMenuItem, bar.MSNBCNewsToolStripMenuItem}
                   ' Clicking each news site in turn leaves only that site WhiteSmoke and puts
                   ' every other back to White.
                   For Each clicked In sites
                       clicked.PerformClick()
                       Assert.All(sites, Sub(s) Assert.Equal(If(s Is clicked, Color.WhiteSmoke, Color.White), s.BackColor))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomizeTogglesEachSectionAndItsMarkerFile()
        UI.Run(Sub()
                   Dim folder = UI.EmptyAppData()
                   Dim bar = UI.Forms().Main
                   bar.ShowLeft()
                   ' Each tuple holds the toggle, the two items it governs, the marker file's name
                   ' and the label used in the toggle's text. The file name and the label differ
                   ' for News Junkie and FaceBook.
                   Dim sections = {
                       (bar.ShowNewsJunkie, bar.NewsJunkie, bar.NewsJunkie1, "NewsJunkie", "News Junkie"),
                       (bar.ShowGoogle, bar.Google, bar.Google1, "Google", "Google"),
                       (bar.SHOWFaceBook, bar.FaceBook, bar.FaceBook1, "Facebook", "FaceBook"),
                       (bar.SHOWTwitter, bar.Twitter, bar.Twitter1, "Twitter", "Twitter"),
                       (bar.ShowYouTube, bar.YouTube, bar.YouTube1, "YouTube", "YouTube")}
                   For Each s In sections
                       Dim marker = Path.Combine(folder, s.Item4 & ".txt")
                       ' The first click hides both items, creates the marker and leaves the
                       ' context menu open. The second click shows the items and deletes the
                       ' marker.
                       s.Item1.PerformClick()
                       Assert.Equal("SHOW " & s.Item5, s.Item1.Text)
                       Assert.False(s.Item2.Available Or s.Item3.Available, s.Item4)
                       Assert.True(File.Exists(marker), marker)
                       Assert.True(bar.Context1.Visible)

                       s.Item1.PerformClick()
                       ' Trim is used because the text shown after the second click may carry
                       ' spaces around it.
                       Assert.Equal("(Hide) " & s.Item5, s.Item1.Text.Trim())
                       Assert.True(s.Item2.Available And s.Item3.Available, s.Item4)
                       Assert.False(File.Exists(marker), marker)
                   Next
                   bar.Context1.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub HowToDragShowsTheHelpAndTheBlueSquare()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.Main.ShowLeft()
                   f.Main.HowToDrag.PerformClick()
                   Assert.True(f.frmText.Visible)
                   Assert.StartsWith("To drag, place the cursor", f.frmText.lblText.Text)
                   ' The help panel's top is 8 pixels above the bar's top of 212.
                   Assert.Equal(212 - f.frmText.Height - 8, f.frmText.Top)
                   Assert.True(f.frmText.lblGreen.Visible)
                   UI.AssertSaid("to drag, place the cursor")

                   ' Pressing the green square turns the bar Blue and releasing it turns the bar
                   ' LightPink. The click that follows leaves the colour alone and speaks the
                   ' input mode.
                   UI.Raise(f.frmText.lblGreen, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Assert.Equal(Color.Blue, f.Main.BackColor)
                   UI.Raise(f.frmText.lblGreen, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Assert.Equal(Color.LightPink, f.Main.BackColor)
                   UI.Raise(f.frmText.lblGreen, "OnClick")
                   Assert.Equal(Color.LightPink, f.Main.BackColor)
                   UI.AssertSaid("optimized for mouse")
                   ' Setting swTouchscreen to "y" changes what the same click speaks.
                   f.Main.swTouchscreen = "y"
                   UI.Raise(f.frmText.lblGreen, "OnClick")
                   UI.AssertSaid("optimized for touchscreen")
               End Sub)
    End Sub

    <Fact>
    Public Sub HowToHideShowsItsHelpAboveTheBar()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.Main.ShowLeft()
                   f.Main.HowToHideInvisibleToolStripMenuItem.PerformClick()
                   Assert.True(f.frmText.Visible)
                   Assert.StartsWith("To make the 3 color bar invisible", f.frmText.lblText.Text)
                   Assert.Equal(New Point(0, 212 - f.frmText.Height - 8), f.frmText.Location)
                   UI.AssertSaid("to make the 3 color bar invisible")
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesEveryWindow()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.frmIntro.Show()
                   f.frmText.Show()
                   f.frmAddWebSites.Show()
                   f.Main.ShowLeft()
                   ' The windows are gathered before the exit. The tray icon's Disposed event
                   ' shows that the icon was released too.
                   Dim windows As Form() = {f.frmOptimizeForTouchscreen, f.frmAddWebSites, f.frmMute, f.frmText, f.frmIntro, f.Main}
                   Dim trayReleased = False
                   AddHandler f.Main.NotifyIcon1.Disposed, Sub() trayReleased = True
                   f.Main.ExitMMAprogram.PerformClick()
                   Assert.All(windows, Sub(w) Assert.True(w.IsDisposed, w.Name))
                   Assert.True(trayReleased, "tray icon")
               End Sub)
    End Sub

    <Fact>
    Public Sub SendEscapeKeyTypesNoDigits()
        UI.Run(Sub()
                   Using f As New Form, box As New TextBox
                       f.Controls.Add(box)
                       f.Show()
                       ' Activate marks the new form active, so the box has the focus when the
                       ' handler sends its key.
                       UI.Activate(f)
                       box.Focus()
                       Dim bar = UI.Forms().Main
                       ' The click handler is private, so it is found and called by reflection,
                       ' with no sender.
                       bar.GetType().GetMethod("SendEscapeKeyToolStripMenuItem_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(bar, {Nothing, EventArgs.Empty})
                       ' DoEvents lets the sent key reach the box before its text is read.
                       Application.DoEvents()
                       ' Mono's X11 keyboard types other characters for an Escape from SendKeys, so
                       ' only the digits of the key's number can be looked for.
                       Assert.DoesNotContain("27", box.Text)
                   End Using
               End Sub)
    End Sub

End Class
