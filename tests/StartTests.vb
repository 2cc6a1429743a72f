''' <summary>
''' Checks the first-run choice between mouse and touchscreen. Either choice sets swTouchscreen,
''' hides the choice window and shows the intro. Continue then shows the bar, at (0, 212) and 24 by
''' 120 for a mouse, but 60 wide for a touchscreen.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MouseChoiceThenContinueShowsTheBar()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.frmOptimizeForTouchscreen.Show()
                   UI.Raise(f.frmOptimizeForTouchscreen.lblMouse, "OnClick")
                   ' The mouse choice stores "n" and the touchscreen choice stores "y".
                   Assert.Equal("n", f.Main.swTouchscreen)
                   Assert.False(f.frmOptimizeForTouchscreen.Visible)
                   Assert.True(f.frmIntro.Visible)
                   UI.AssertSaid("mute my ads, it is recommended that you first click on the quick tutorial")

                   UI.Raise(f.frmIntro.lblContinue, "OnClick")
                   Assert.False(f.frmIntro.Visible)
                   Assert.True(f.Main.Visible)
                   Assert.Equal(New Rectangle(0, 212, 24, 120), f.Main.Bounds)
               End Sub)
    End Sub

    <Fact>
    Public Sub TouchscreenChoiceWidensTheBar()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.frmOptimizeForTouchscreen.Show()
                   UI.Raise(f.frmOptimizeForTouchscreen.lblTouchScreen, "OnClick")
                   Assert.Equal("y", f.Main.swTouchscreen)
                   Assert.False(f.frmOptimizeForTouchscreen.Visible)
                   Assert.True(f.frmIntro.Visible)

                   UI.Raise(f.frmIntro.lblContinue, "OnClick")
                   Assert.Equal(60, f.Main.Width)
               End Sub)
    End Sub

End Class
