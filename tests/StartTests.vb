Public Class StartTests

    <Fact>
    Public Sub MouseChoiceThenContinueShowsTheBar()
        UI.Run(Sub()
                   Dim f = UI.Forms()
                   f.frmOptimizeForTouchscreen.Show()
                   UI.Raise(f.frmOptimizeForTouchscreen.lblMouse, "OnClick")
                   Assert.Equal("n", f.Main.swTouchscreen)
                   Assert.False(f.frmOptimizeForTouchscreen.Visible)
                   Assert.True(f.frmIntro.Visible)

                   UI.Raise(f.frmIntro.lblContinue, "OnClick")
                   Assert.False(f.frmIntro.Visible)
                   Assert.True(f.Main.Visible)
                   Assert.Equal(New Rectangle(0, 212, 24, 120), f.Main.Bounds)
               End Sub)
    End Sub

End Class
