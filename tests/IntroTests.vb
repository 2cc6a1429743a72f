''' <summary>
''' Drives the intro window through each of its actions. Each clicked line speaks its own text in
''' lower case, and the notification-area line shows the text panel just above the window. Continue
''' hides both windows and shows the bar. The quick tutorial shows the bar, the panel and three
''' checks. The window drags from both its body and its title.
''' </summary>
Public Class IntroTests

    <Fact>
    Public Sub LinesSpeakThemselves()
        UI.Run(Sub()
                   Dim intro = UI.Forms().frmIntro
                   intro.Show()
                   ' The speech file is only appended to, so each check finds its line among those
                   ' spoken before it.
                   UI.Raise(intro.lblVersion, "OnClick")
                   UI.AssertSaid("mute my ads, version 1.2.0")
                   UI.Raise(intro.lblMute, "OnClick")
                   UI.AssertSaid("mute annoying ads that often play at the start of streaming videos.")
                   UI.Raise(intro.lblChange, "OnClick")
                   UI.AssertSaid("change the volume quickly.")
                   UI.Raise(intro.lblWorks, "OnClick")
                   UI.AssertSaid("works with all browsers, programs, apps and extensions.")
                   UI.Raise(intro.lblNotify, "OnClick")
                   UI.AssertSaid("this is what the mute my ads speaker icon looks like")
               End Sub)
    End Sub

    <Fact>
    Public Sub NotificationAreaThenContinueHidesTheTextPanel()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.frmIntro.Show()
                   UI.Raise(f.frmIntro.Label5, "OnClick")
                   Assert.True(f.frmText.Visible)
                   Assert.StartsWith("The ""Mute My Ads"" speaker icon is located in the notification area", f.frmText.lblText.Text)
                   ' The panel sits 8 pixels above the intro window: its top is the window's top
                   ' less the panel's own height and the gap.
                   Assert.Equal(f.frmIntro.Top - f.frmText.Height - 8, f.frmText.Top)
                   UI.AssertSaid("speaker icon is located in the notification area")

                   UI.Raise(f.frmIntro.lblContinue, "OnClick")
                   Assert.False(f.frmText.Visible)
                   Assert.False(f.frmIntro.Visible)
                   Assert.True(f.Main.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub QuickTutorialShowsChecksBarAndText()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.frmIntro.Show()
                   UI.Raise(f.frmIntro.Label2, "OnClick")
                   Assert.False(f.frmIntro.lbl3BarsVertical.Visible)
                   Assert.True(f.frmIntro.lblCheck1.Visible And f.frmIntro.lblCheck2.Visible And f.frmIntro.lblCheck3.Visible)
                   Assert.True(f.Main.Visible)
                   ' The tutorial puts the bar at (0, 212) and, unlike the drag help, keeps the
                   ' panel's green square hidden.
                   Assert.Equal(New Point(0, 212), f.Main.Location)
                   Assert.True(f.frmText.Visible)
                   Assert.False(f.frmText.lblGreen.Visible)
                   UI.AssertSaid("the 3 color vertical bar is now showing to the very far left of your screen.")
               End Sub)
    End Sub

    <Fact>
    Public Sub DragsFromBodyAndTitle()
        UI.Run(Sub()
                   Dim intro = UI.Forms().frmIntro
                   intro.Show()
                   intro.Location = New Point(100, 100)
                   ' The same drag is tried on the form and on its title label; the second pass
                   ' starts wherever the first left the window.
                   For Each grip As Control In {intro, intro.lblMuteMyAds}
                       Dim start = intro.Location
                       Dim p = grip.PointToScreen(New Point(5, 5))
                       UI.Mouse(grip, "OnMouseDown", p.X, p.Y)
                       UI.Mouse(grip, "OnMouseMove", p.X + 30, p.Y + 20)
                       UI.Mouse(grip, "OnMouseUp", p.X + 30, p.Y + 20)
                       Assert.Equal(New Point(start.X + 30, start.Y + 20), intro.Location)
                       ' After the release, movement no longer drags, and the window stays at its
                       ' start plus (30, 20).
                       UI.Mouse(grip, "OnMouseMove", p.X + 60, p.Y + 60)
                       Assert.Equal(New Point(start.X + 30, start.Y + 20), intro.Location)
                   Next
               End Sub)
    End Sub

End Class
