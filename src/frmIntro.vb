''' <summary>
''' Introductory tutorial window that explains the tool aloud and shows on-screen hints. On load it
''' forces itself visible, then speaks a greeting through Main. Clicking the labels reads their text
''' aloud with Main.speak. The tutorial steps (TryIt, SpeakNotification) put text into
''' frmText.lblText, speak it, and place frmText just above this form, while ContinueMe hides both
''' windows. The form can be dragged by the form itself or by lblMuteMyAds, and all six mouse
''' handlers share the drag, mousex and mousey fields, so MouseDown must run before MouseMove has
''' any effect.
''' </summary>
Public Class frmIntro
    ''' <summary>
    ''' True only between a MouseDown and a MouseUp on the form or title label, and it gates
    ''' dragMove.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' The cursor's offset from the form's top-left at press time, kept so the form does not jump
    ''' its corner to the cursor.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Intro_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Pending window messages are processed around Show so the form is drawn before the
        ' greeting is spoken.
        Application.DoEvents()
        Me.Show()
        Application.DoEvents()

        'because the form is so large and need to speak early
        Main.unmute()

        Main.speak("mute my ads, it is recommended that you first click on the quick tutorial and notification area.")

    End Sub


    Private Sub dragDown()
        'here we assume you are using a label as title bar.
        On Error Resume Next
        drag = True  'sets the variable drag to true.

        ' Example: with the cursor at X=500 and Left=420, mousex is 80, and a later move to X=600
        ' gives Left=520, keeping the same grab point.
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left 'sets variable mousex
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
        'sets variable mousey
    End Sub

    Private Sub dragMove()
        'here we assume you are using a label as title bar.
        On Error Resume Next
        ' Without a prior press, mouse movement over the form does nothing.
        If drag = True Then 'is drag = true then...

            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            'the position of the form's left will be the mouse position
            'minus where the form's left is.

            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex

        End If
    End Sub

    Private Sub dragUp()
        drag = False 'drag is now false.
    End Sub

    Private Sub Me1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        dragDown()
    End Sub

    Private Sub Me2(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        dragMove()
    End Sub

    Private Sub Me3(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        dragUp()
    End Sub


    ''' <summary>
    ''' These handlers are needed because mouse events over a child label go to the label, not the
    ''' form.
    ''' </summary>
    Private Sub lblMuteMyAds1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblMuteMyAds.MouseDown
        dragDown()
    End Sub

    Private Sub lblMuteMyAds2(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblMuteMyAds.MouseMove
        dragMove()
    End Sub

    Private Sub lblMuteMyAds3(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblMuteMyAds.MouseUp
        dragUp()
    End Sub


    Private Sub frmIntro_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Main.speak("")
    End Sub


    Private Sub lblzalraLin_Click(sender As Object, e As EventArgs) Handles lblzalraLin.Click
        On Error Resume Next
        Process.Start("http://zalraLin.example")
    End Sub

    Private Sub lblVersion_Click(sender As Object, e As EventArgs) Handles lblVersion.Click
        ' Speaks the title and version text joined by a comma.
        Main.speak(lblMuteMyAds.Text + ", " + lblVersion.Text)
    End Sub

    Private Sub lblMute_Click(sender As Object, e As EventArgs) Handles lblMute.Click
        Main.speak(lblMute.Text)
    End Sub

    Private Sub lblChange_Click(sender As Object, e As EventArgs) Handles lblChange.Click
        Main.speak(lblChange.Text)
    End Sub

    Private Sub Muted()
        Main.mute()
        Main.SoundMuted()
    End Sub


    Private Sub lblWorks_Click(sender As Object, e As EventArgs) Handles lblWorks.Click
        Main.speak(lblWorks.Text)
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        SpeakNotification()
    End Sub


    ''' <summary>
    ''' Swaps the three-bar picture for check marks, shows the left bar, unmutes, then speaks and
    ''' displays the instructions.
    ''' </summary>
    Private Sub TryIt()
        lbl3BarsVertical.Visible = False
        lblCheck1.Visible = True
        lblCheck2.Visible = True
        lblCheck3.Visible = True

        Main.ShowLeft()
        Main.unmute()

        frmText.lblText.Text = "The 3 color vertical bar is now showing to the VERY FAR LEFT of your screen. Do you see it? To ""mute"" sound, click or tap the RED bar, to ""unmute"" sound, click or tap the UPPER darker gray bar, and you can then adjust the volume quickly. Tap the MIDDLE lighter gray bar for additional context."
        Main.speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        ' Places frmText above this form with an 8 pixel gap, so with Top=300 and Height=120 it
        ' lands at 172.
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
    End Sub

    Private Sub lblTryIt_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub lblContinue_Click(sender As Object, e As EventArgs) Handles lblContinue.Click
        ContinueMe()
    End Sub

    ''' <summary>
    ''' Both windows are hidden, not closed, so they can be shown again with their current state.
    ''' </summary>
    Private Sub ContinueMe()
        Main.unmute()
        Main.speak("")
        Main.ShowLeft()
        frmText.Hide()
        Me.Hide()
        frmText.lblGreen.Visible = False
    End Sub

    ''' <summary>
    ''' Reached from the Label5 click, and it uses the same frmText placement as TryIt.
    ''' </summary>
    Private Sub SpeakNotification()
        frmText.lblText.Text = "The ""Mute My Ads"" speaker icon is located in the notification area at the lower bottom right of your screen. Do you see it? You may have to first click on the small arrow poining up in the notification area to find the ""Mute My Ads"" speaker icon. You can click on the speaker icon at any time to show the 3 color bar at the VERY FAR LEFT of your screen. Try it now."

        Main.speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
    End Sub


    Private Sub lblNotify_Click(sender As Object, e As EventArgs) Handles lblNotify.Click
        Main.speak("this is what the Mute My Ads speaker icon looks like")
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' After TryIt, the green marker on frmText is hidden.
        TryIt()

        frmText.lblGreen.Visible = False
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
    End Sub

End Class
