Imports System.IO

Public Class WindowTests

    <Fact>
    Public Sub ShowAndHideEachNewsSite()
        UI.Run(Sub()
                   ' The folder is emptied first so no marker file from an earlier test hides a
                   ' site.
                   Dim folder = UI.EmptyAppData()
                   Dim f = UI.Forms()
                   f.Main.ShowLeft()
                   f.Main.AddWebsites.PerformClick()
                   Dim w = f.frmAddWebSites
                   Assert.True(w.Visible)
                   ' Each tuple holds a site's Show and Hide buttons, its check mark, the bar's
                   ' menu item and the marker file's name. NBC's row governs the MSNBC item.
                   Dim sites = {
                       (w.btnShowABC, w.btnHideABC, w.lblCheckABC, f.Main.ABCNewsToolStripMenuItem, "ABC"),
                       (w.btnShowCBS, w.btnHideCBS, w.lblCheckCBS, f.Main.CBSNewsToolStripMenuItem, "CBS"),
                       (w.btnShowCNN, w.btnHideCNN, w.lblCheckCNN, f.Main.CNNToolStripMenuItem, "CNN"),
                       (w.btnShowFox, w.btnHideFox, w.lblCheckFox, f.Main.FoxNewsToolStripMenuItem, "Fox"),
                       (w.btnShowNBC, w.btnHideNBC, w.lblCheckNBC, f.Main.MSNBCNewsToolStripMenuItem, "NBC")}
                   For Each s In sites
                       Dim marker = Path.Combine(folder, s.Item5 & ".txt")
                       ' Hide is clicked before Show, so each pass leaves its site shown and its
                       ' marker gone, as it started.
                       s.Item2.PerformClick()
                       Assert.False(s.Item3.Visible Or s.Item4.Available, s.Item5)
                       Assert.True(File.Exists(marker), marker)
                       s.Item1.PerformClick()
                       Assert.True(s.Item3.Visible And s.Item4.Available, s.Item5)
                       Assert.False(File.Exists(marker), marker)
                   Next
                   w.btnContinue.PerformClick()
                   Assert.False(w.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAndRemoveEachFavouriteSlot()
        UI.Run(Sub()
                   Dim folder = UI.EmptyAppData()
                   Dim f = UI.Forms()
                   ' Setting the default instance to Nothing makes the next use of frmAddWebSites
                   ' build a new window, which reads the emptied folder.
                   f.frmAddWebSites = Nothing
                   f.Main.ShowLeft()
                   Dim w = f.frmAddWebSites
                   w.Show()
                   Dim slots = {
                       (w.TextBox1, w.btn1Save, w.btn1Remove, f.Main.News1, f.Main.News1a, "News1"),
                       (w.TextBox2, w.btn2Save, w.btn2Remove, f.Main.News2, f.Main.News2a, "News2"),
                       (w.TextBox3, w.btn3Save, w.btn3Remove, f.Main.News3, f.Main.News3a, "News3")}
                   For Each s In slots
                       Dim file = Path.Combine(folder, s.Item6 & ".txt")
                       ' An empty slot's box is DarkGray. Removing from an empty slot only speaks
                       ' that there is nothing to remove.
                       Assert.Equal(Color.DarkGray, s.Item1.ForeColor)
                       s.Item3.PerformClick()
                       UI.AssertSaid("nothing to remove")

                       ' Saving writes the text to the slot's file, speaks it in lower case, shows
                       ' both of the bar's items with that text and turns the box Black. Removing
                       ' reverses each of these.
                       s.Item1.Text = s.Item6 & ".example"
                       s.Item2.PerformClick()
                       UI.AssertSaid(LCase(s.Item6) & ".example")
                       Assert.Equal(s.Item6 & ".example", IO.File.ReadAllText(file))
                       Assert.True(s.Item4.Available And s.Item5.Available, s.Item6)
                       Assert.Equal(s.Item6 & ".example", s.Item4.Text)
                       Assert.Equal(Color.Black, s.Item1.ForeColor)

                       s.Item3.PerformClick()
                       UI.AssertSaid("removed")
                       Assert.False(IO.File.Exists(file), file)
                       Assert.False(s.Item4.Available Or s.Item5.Available, s.Item6)
                       Assert.Equal(Color.DarkGray, s.Item1.ForeColor)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AReopenedWindowShowsTheSavedNameInBlack()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   ' A fresh window saves slot 2 and is then dropped and reopened from the bar's
                   ' menu, so its colours and text come only from the saved file.
                   f.frmAddWebSites = Nothing
                   f.frmAddWebSites.Show()
                   f.frmAddWebSites.TextBox2.Text = "saved.example"
                   f.frmAddWebSites.btn2Save.PerformClick()
                   f.frmAddWebSites = Nothing
                   f.Main.AddWebsites.PerformClick()
                   Assert.Equal({Color.DarkGray, Color.Black, Color.DarkGray},
                                {f.frmAddWebSites.TextBox1.ForeColor, f.frmAddWebSites.TextBox2.ForeColor, f.frmAddWebSites.TextBox3.ForeColor})
                   Assert.Equal("saved.example", f.frmAddWebSites.TextBox2.Text)
                   ' Slot 2 is removed again because this test doesn't empty the folder, and the
                   ' saved site would otherwise remain in it.
                   f.frmAddWebSites.btn2Remove.PerformClick()
                   f.frmAddWebSites.Hide()
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowsDragFromTheirBody()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.frmText.Show()
                   ' The sites window is dragged by its own body and the text panel by its label,
                   ' each from (100, 100).
                   For Each pair In {(CType(f.frmAddWebSites, Form), CType(f.frmAddWebSites, Control)), (f.frmText, f.frmText.lblText)}
                       Dim w = pair.Item1
                       w.Show()
                       w.Location = New Point(100, 100)
                       Dim p = pair.Item2.PointToScreen(New Point(5, 5))
                       UI.Mouse(pair.Item2, "OnMouseDown", p.X, p.Y)
                       UI.Mouse(pair.Item2, "OnMouseMove", p.X + 40, p.Y + 10)
                       UI.Mouse(pair.Item2, "OnMouseUp", p.X + 40, p.Y + 10)
                       ' Moving 40 right and 10 down takes the window from (100, 100) to (140,
                       ' 110).
                       Assert.Equal(New Point(140, 110), w.Location)
                       w.Hide()
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TextPanelSpeaksOnClickAndTheRedXClosesIt()
        UI.Run(Sub()
                   Dim panel = UI.Forms().frmText
                   panel.lblText.Text = "Panel text"
                   panel.lblGreen.Visible = True
                   panel.Show()
                   ' Clicking the panel's text speaks it in lower case.
                   UI.Raise(panel.lblText, "OnClick")
                   UI.AssertSaid("panel text")
                   ' The red X closes the panel outright: it ends disposed, not just hidden.
                   UI.Raise(panel.lblRedX, "OnClick")
                   Assert.True(panel.IsDisposed)
               End Sub)
    End Sub

End Class
