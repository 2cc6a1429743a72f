Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The chooser opens first; it sets Main.swTouchscreen before Main is shown.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MuteMyAds.frmOptimizeForTouchscreen
        End Sub

    End Class

End Namespace
