' A narrow always-on bar that mutes and unmutes system sound by sending WM_APPCOMMAND volume
' messages to its own window handle, opens news and social sites, and remembers which menu entries
' the user hid by writing marker files to a per-user AppData folder. Mouse handlers on the form
' and on lbl25Cover share one drag state (drag, mousex, mousey) and a press position (posX, posY),
' so a short press on the label opens Context1 while a longer move drags the bar. The bar hides by
' moving Left to -10 with swHide "y". A click, the tray icon or a drop near the left edge brings
' it back with swHide "n", and Timer1 enforces that. Load applies the marker files first, then
' sizes the bar and calls unmute.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports System.Speech.Synthesis

Public Class Main

    ''' <summary>
    ''' Fields declared without As are Object. MyPath holds the same folder that Load, ReadMe and
    ''' WriteMe build inline from ApplicationData.
    ''' </summary>
    Public ApplicationData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), MyPath = ApplicationData & "\MuteMyAds\", UserName = Environment.UserName

    'Sound Mute codes
    Private Const APPCOMMAND_VOLUME_MUTE As Integer = &H80000
    ''' <summary>
    ''' Each APPCOMMAND value is the command number shifted into the high word of lParam: volume up
    ''' is 10, so 10 &lt;&lt; 16 = &amp;HA0000. Mute is 8 and down is 9 in the same way.
    ''' </summary>
    Private Const APPCOMMAND_VOLUME_UP As Integer = &HA0000
    Private Const APPCOMMAND_VOLUME_DOWN As Integer = &H90000
    Private Const WM_APPCOMMAND As Integer = &H319

    ''' <summary>
    ''' Read once when the form is created, so a later resolution or taskbar change is not seen.
    ''' taskbarHeight is full height minus working area, for example 1080 - 1040 = 40.
    ''' </summary>
    Public screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width, screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height, taskbarHeight = My.Computer.Screen.Bounds.Height - My.Computer.Screen.WorkingArea.Height
    ''' <summary>
    ''' One synthesizer is shared by speak and StopSpeaking and is disposed in ExitProgram.
    ''' </summary>
    Private synth As New SpeechSynthesizer()
    ''' <summary>
    ''' posX/posY hold the cursor at mouse-down so lbl25Cover_MouseUp can tell a tap from a drag.
    ''' cnt99 becomes 99 after the first double-click so the hide explanation is shown only once per
    ''' run.
    ''' </summary>
    Private posX = 0, posY = 0, cnt99 = 0

    ''' <summary>
    ''' swHide and swTouchscreen are "y"/"n" string flags. Only swHide changes in this class, and
    ''' Timer1_Tick reads it.
    ''' </summary>
    Public SaveNews1 = "", SaveNews2 = "", SaveNews3 = "", swTouchscreen = "n", swHide = "n"

    ''' <summary>
    ''' The form does not handle WM_APPCOMMAND itself, so default window processing passes it on to
    ''' the shell, which applies the volume command system-wide.
    ''' </summary>
    Public Declare Function SendMessageW Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr

    '=================================================
    '=========== drag routine for any control ========
    '=================================================

    Dim drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner at the moment of the press. It stays
    ''' fixed for the whole drag.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub dragDown()
        On Error Resume Next
        drag = True
        ' Example: cursor X 150 with Left 140 gives mousex 10. A later cursor X of 300 then moves
        ' Left to 290, keeping the grab point under the pointer.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Moves the form only between dragDown and dragUp, because MouseMove also fires when no button
    ''' is held.
    ''' </summary>
    Private Sub dragMove()
        On Error Resume Next
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub dragUp()
        drag = False
    End Sub

    ''' <summary>
    ''' Clicking the visible sliver of a hidden bar (Left &lt; 0) brings it fully on screen and
    ''' clears the hidden flag so Timer1 keeps it there.
    ''' </summary>
    Private Sub Main_Click(sender As System.Object, e As System.EventArgs) Handles Me.Click
        If Me.Left < 0 Then
            Me.Left = 0
            swHide = "n"
        End If
    End Sub

    ''' <summary>
    ''' playswish only sounds when Left &lt; 0, so the swish marks hovering over the hidden sliver.
    ''' </summary>
    Private Sub Main_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Me.MouseEnter
        playswish()
    End Sub

    ''' <summary>
    ''' First double-click of the run shows and speaks the explanation above the bar. Every
    ''' double-click then hides the bar.
    ''' </summary>
    Private Sub Main_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Me.DoubleClick

        If cnt99 <> 99 Then
            cnt99 = 99
            frmText.lblText.Text = "The 3 color bar is now invisible. To restore the 3 color bar, move the cursor to the VERY FAR LEFT of your screen just below this large white rectangular box, and click or tap. Note: You can always show the 3 color bar by clicking on the Mute My Ads speaker icon in the notification area located at the bottom right of your screen."
            speak(frmText.lblText.Text)
            frmText.Left = Me.Left
            frmText.Top = Me.Top - frmText.Height - 8
            frmText.Show()
        End If
        ' Lets frmText paint before the sound plays and the bar moves.
        Application.DoEvents()
        playswishYES()
        swHide = "y"
        ' With Width 24 this leaves 14 px visible, or 50 px when the touchscreen width of 60 is in
        ' use. That sliver is what Main_Click and MouseEnter respond to.
        Me.Left = -10
    End Sub

    Private Sub Me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        dragDown()
        posX = Windows.Forms.Cursor.Position.X
        posY = Windows.Forms.Cursor.Position.Y
    End Sub

    Private Sub Me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        dragMove()
    End Sub

    ''' <summary>
    ''' Snap rules after a drag. Dropping with Left in 1..31 snaps to the left edge and un-hides.
    ''' Dropping past the bottom, top or right edge pulls the bar back inside. A drop with Left
    ''' below 0 is left alone here, and Timer1 pulls it back while swHide is "n".
    ''' </summary>
    Private Sub Me_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        dragUp()
        frmMute.Visible = False

        If Me.Left < 32 And Me.Left > 0 Then
            Me.Left = 0
            swHide = "n"
        End If

        ' Example: screenHeight 1080, Height 120, taskbarHeight 40. Any Top above 960 becomes 1080
        ' - 120 - 40 - 8 = 912, clearing the taskbar with an 8 px gap.
        If Me.Top > screenHeight - Me.Height Then Me.Top = screenHeight - Me.Height - taskbarHeight - 8
        If Me.Top < 32 Then Me.Top = 0
        If Me.Left > screenWidth - Me.Width Then Me.Left = screenWidth - Me.Width
    End Sub

    ''' <summary>
    ''' Giving the label focus on hover and clicking audibly signals that a press here opens the
    ''' menu.
    ''' </summary>
    Private Sub lbl25Cover_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lbl25Cover.MouseEnter
        ActiveControl = lbl25Cover
        playclick()
    End Sub
    ''' <summary>
    ''' The label repeats the form's drag handling, so dragging works whether the press lands on the
    ''' label or the form.
    ''' </summary>
    Private Sub lbl25Cover_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl25Cover.MouseDown
        dragDown()
        posX = Windows.Forms.Cursor.Position.X
        posY = Windows.Forms.Cursor.Position.Y
    End Sub
    Private Sub lbl25Cover_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl25Cover.MouseMove
        dragMove()
    End Sub
    Private Sub lbl25Cover_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl25Cover.MouseUp
        dragUp()

        If Me.Left < 32 And Me.Left > 0 Then
            Me.Left = 0
            swHide = "n"
        End If

        frmMute.Visible = False
        ' A move of more than 8 px on either axis counts as a drag and the menu is skipped. Press
        ' at (100,200) and release at (105,203) opens the menu; release at (100,215) does not.
        If Math.Abs(posX - Windows.Forms.Cursor.Position.X) > 8 Or Math.Abs(posY - Windows.Forms.Cursor.Position.Y) > 8 Then
            Exit Sub
        End If

        ' Opens the menu in screen coordinates, 8 px to the right of the bar and level with its
        ' top.
        Context1.Show(Me.Left + Me.Width + 8, Me.Top)

    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' With Resume Next, a failure in any step, such as an unreadable file, is skipped and
        ' loading continues.
        On Error Resume Next

        If Not System.IO.Directory.Exists(ApplicationData & "\MuteMyAds\") Then
            System.IO.Directory.CreateDirectory(ApplicationData & "\MuteMyAds\")
        End If

        ' Only the presence of each marker file matters; its contents are not read. Absent files
        ' leave the entries in their designer state.
        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\ABC.txt") Then
            frmAddWebSites.HideABC()
        End If

        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\CBS.txt") Then
            frmAddWebSites.HideCBS()
        End If

        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\CNN.txt") Then
            frmAddWebSites.HideCNN()
        End If

        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\Fox.txt") Then
            frmAddWebSites.HideFox()
        End If

        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\NBC.txt") Then
            frmAddWebSites.HideNBC()
        End If
        ' Each ...No call also resets the toggle item's text to its "SHOW ..." form, which the
        ' click handlers test to decide the next action.
        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\NewsJunkie.txt") Then
            ShowNewsJunkieNo()
        End If
        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\Google.txt") Then
            ShowGoogleNo()
        End If
        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\Facebook.txt") Then
            SHOWFaceBookNo()
        End If
        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\Twitter.txt") Then
            SHOWTwitterNo()
        End If
        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\YouTube.txt") Then
            SHOWYouTubeNo()
        End If

        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\News1.txt") Then
            ReadMe("News1.txt", SaveNews1)
            News1.Text = SaveNews1
            News1.Visible = True
            News1a.Visible = True
        Else
            News1.Visible = False
            News1a.Visible = False
        End If

        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\News2.txt") Then
            ReadMe("News2.txt", SaveNews2)
            News2.Text = SaveNews2
            News2.Visible = True
            News2a.Visible = True
        Else
            News2.Visible = False
            News2a.Visible = False
        End If

        If System.IO.File.Exists(ApplicationData & "\MuteMyAds\News3.txt") Then
            ReadMe("News3.txt", SaveNews3)
            News3.Text = SaveNews3
            News3.Visible = True
            News3a.Visible = True
        Else
            News3.Visible = False
            News3a.Visible = False
        End If

        ' Flushes pending UI messages before the bar is resized.
        Application.DoEvents()

        ' Touchscreen mode widens the bar from 24 to 60 px to give a finger a larger target.
        If swTouchscreen = "y" Then
            Width = 60
        Else
            Width = 24
        End If
        Height = 120

        ' Starting with unmute hides any leftover muted notice and nudges the volume keys once.
        unmute()
    End Sub

    ''' <summary>
    ''' The toggle handlers call this to reopen the menu after the click closed it, so several
    ''' entries can be toggled in a row.
    ''' </summary>
    Private Sub Context1Show()
        Context1.Show(Me.Left + Me.Width + 8, Me.Top)
    End Sub

    Public Sub GoogleOpen()
        Process.Start("http://google.com")
    End Sub

    Private Sub speakSoundOn()
        speak("on")
    End Sub

    Private Sub volUp()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_UP))
    End Sub

    Private Sub volDown()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_DOWN))
    End Sub

    ''' <summary>
    ''' The bar is parked off-screen at -60 while Show runs, then placed at (0, 212). The DoEvents
    ''' calls let each step be painted before the next.
    ''' </summary>
    Public Sub ShowLeft()
        Me.Left = -60
        Application.DoEvents()
        Show()
        Application.DoEvents()

        Me.Left = 0
        Me.Top = 212

        Application.DoEvents()

        swHide = "n"
        Show()
    End Sub

    ''' <summary>
    ''' Cancelling first makes a new message replace any speech still playing. SpeakAsync returns at
    ''' once so the UI keeps responding.
    ''' </summary>
    Public Sub speak(textToSpeak)
        On Error Resume Next
        synth.SpeakAsyncCancelAll()
        synth.SpeakAsync(LCase(textToSpeak))
    End Sub

    ''' <summary>
    ''' After cancelling, a single space is queued as a near-silent utterance.
    ''' </summary>
    Public Sub StopSpeaking()
        On Error Resume Next
        synth.SpeakAsyncCancelAll()
        synth.SpeakAsync(" ")
    End Sub

    ''' <summary>
    ''' The mute command toggles the system mute. The up/down nudge first leaves the level unchanged
    ''' while clearing any current mute, so the toggle lands on muted rather than flipping back to
    ''' sound.
    ''' </summary>
    Public Sub mute()
        Application.DoEvents()
        volUp()
        Application.DoEvents()
        volDown()
        Application.DoEvents()
        Application.DoEvents()
        SendMessageW(Me.Handle, WM_APPCOMMAND, Me.Handle, New IntPtr(APPCOMMAND_VOLUME_MUTE))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The same up/down nudge without the toggle, leaving sound on at its previous level. It also
    ''' hides the muted notice.
    ''' </summary>
    Public Sub unmute()
        volUp()
        Application.DoEvents()
        volDown()
        Application.DoEvents()
        Application.DoEvents()
        frmMute.Visible = False
    End Sub

    ''' <summary>
    ''' Places the notice just right of lblSpeakerX's width and 6 px below its top, in screen
    ''' coordinates relative to the bar.
    ''' </summary>
    Public Sub SoundMuted()
        frmMute.lblnfoText.Text = "Muted"
        frmMute.Left = Me.Left + lblSpeakerX.Width + 8
        frmMute.Top = Me.Top + lblSpeakerX.Top + 6
        frmMute.Show()
    End Sub

    Private Sub CNNToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CNNToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("www.cnn.com")
        ControlALL()
        CNNToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub FoxNewsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FoxNewsToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("www.foxnews.com")
        ControlALL()
        FoxNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub MSNBCNewsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MSNBCNewsToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("www.nbcnews.com")
        ControlALL()
        MSNBCNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub ABCNewsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ABCNewsToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("www.abcnews.com")
        ControlALL()
        ABCNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub CBSNewsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CBSNewsToolStripMenuItem.Click
        On Error Resume Next
        Process.Start("www.cbsnews.com")
        ControlALL()
        CBSNewsToolStripMenuItem.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub ControlALL()
        CBSNewsToolStripMenuItem.BackColor = Color.White
        ABCNewsToolStripMenuItem.BackColor = Color.White
        MSNBCNewsToolStripMenuItem.BackColor = Color.White
        FoxNewsToolStripMenuItem.BackColor = Color.White
        CNNToolStripMenuItem.BackColor = Color.White
    End Sub

    Private Sub GoogleToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles Google.Click
        On Error Resume Next
        Process.Start("www.google.com")
    End Sub

    ''' <summary>
    ''' Muting happens on hover, with no click needed. The menu is hidden so it does not cover the
    ''' muted notice.
    ''' </summary>
    Private Sub lblSpeakerX_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSpeakerX.MouseEnter
        Me.lblSpeakerX.Focus()
        mute()
        SoundMuted()
        Context1.Hide()
    End Sub

    ''' <summary>
    ''' Hovering over the plain speaker restores sound, mirroring the mute-on-hover of lblSpeakerX.
    ''' </summary>
    Private Sub lblSpeaker_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSpeaker.MouseEnter
        unmute()
        Context1.Hide()
    End Sub

    Private Sub lblSpeaker_mouseleave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSpeaker.MouseLeave
        frmMute.Hide()
    End Sub

    Private Sub lblSpeaker_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblSpeaker.MouseUp
        Select Case e.Button

            Case Windows.Forms.MouseButtons.Left
                unmute()

            Case Windows.Forms.MouseButtons.Right
                ' Right-click opens the menu at the label's centre. For example, a 24 px wide
                ' label puts it 12 px in from the label's left edge.
                Context1.Show(Me.Left + lblSpeaker.Left + (lblSpeaker.Width * 0.5), Me.Top + lblSpeaker.Top + (lblSpeaker.Height * 0.5))
        End Select
    End Sub

    ''' <summary>
    ''' The synthesizer and tray icon are disposed before the forms close, then this form closes
    ''' last.
    ''' </summary>
    Public Sub ExitProgram()
        synth.Dispose()
        NotifyIcon1.Dispose()
        frmOptimizeForTouchscreen.Close()
        frmAddWebSites.Close()
        frmMute.Close()
        frmText.Close()
        frmIntro.Close()
        Close()
    End Sub

    ''' <summary>
    ''' Sends Escape twice, with a message pump between, to close up to two layers of open UI. No
    ''' Handles clause wires it here.
    ''' </summary>
    Private Sub SendEscapeKeyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        On Error Resume Next
        SendKeys.Send("{ESC}")
        Application.DoEvents()
        SendKeys.Send("{ESC}")
    End Sub

    Public Sub playclick()
        On Error Resume Next
        ' The relative file name is resolved against the current directory. A missing file is
        ' ignored because of Resume Next.
        My.Computer.Audio.Play("clickpcm.wav", AudioPlayMode.Background)
    End Sub

    Public Sub playswish()
        On Error Resume Next
        If Me.Left < 0 Then
            My.Computer.Audio.Play("swish.wav", AudioPlayMode.Background)
        End If
    End Sub
    Public Sub playswishYES()
        On Error Resume Next
        My.Computer.Audio.Play("swish.wav", AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Has no Handles clause. ToolStripMenuItem1_Click_1 is the one wired to ExitMMAprogram.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs)
        ExitProgram()
    End Sub

    ''' <summary>
    ''' Shows, speaks and positions the help text above the bar. lblGreen is made visible only for
    ''' the drag help.
    ''' </summary>
    Private Sub HowToDragToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HowToDrag.Click
        frmText.lblText.Text = "To drag, place the cursor over the middle light gray bar or just to the RIGHT of the 3 color bar, press/hold/drag. IMPORTANT NOTE: If you are optimized for touchscreen, it is essential that you press your finger over the area to the RIGHT of the 3 color bar (about 1/2 inch away) and then press/hold/drag. To see your current target drag area, press and hold or just tap the Blue square."
        speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
        frmText.lblGreen.Visible = True
    End Sub
    ''' <summary>
    ''' Same display pattern as the drag help, without lblGreen.
    ''' </summary>
    Private Sub HowToHideInvisibleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HowToHideInvisibleToolStripMenuItem.Click

        frmText.lblText.Text = "To make the 3 color bar invisible, DOUBLE click just to the RIGHT of the 3 color bar. There are 2 ways to get the 3 color bar back. (1) Tap or click to the VERY FAR LEFT of the screen where the 3 color bar was last seen. (2) Click on the ""Mute My Ads"" speaker icon in the notification area (if the speaker icon is hidden in the notification area, then click on the small up arrow first)."
        speak(frmText.lblText.Text)
        frmText.Left = Me.Left
        frmText.Top = Me.Top - frmText.Height - 8
        frmText.Show()
    End Sub

    Private Sub NotifyIcon1_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.BalloonTipClicked
    End Sub

    ''' <summary>
    ''' The tray icon is the fallback way back. It shows a 2-second balloon tip, places the bar at
    ''' the left edge, un-hides it, restores sound and announces the action.
    ''' </summary>
    Private Sub NotifyIcon1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        NotifyIcon1.ShowBalloonTip(2000)
        Me.Show()
        Me.Left = 0
        Me.Top = 196
        swHide = "n"
        unmute()
        speak("showing the mute my ads 3 color bar to the very far left of your screen")
    End Sub

    ''' <summary>
    ''' The result comes back through the ByRef argument. If the read fails, MyText keeps its prior
    ''' value, which is "" for the SaveNews fields at load.
    ''' </summary>
    Public Sub ReadMe(fileName, ByRef MyText)
        On Error Resume Next
        MyText = My.Computer.FileSystem.ReadAllText(ApplicationData & "\MuteMyAds\" & fileName)
    End Sub

    ''' <summary>
    ''' The False argument overwrites rather than appends, so each marker file holds a single
    ''' "Hide".
    ''' </summary>
    Public Sub WriteMe(fileName, MyText)
        On Error Resume Next
        My.Computer.FileSystem.WriteAllText(ApplicationData & "\MuteMyAds\" & fileName, MyText, False)
    End Sub

    Private Sub ToolStripMenuItem1_Click_1(sender As System.Object, e As System.EventArgs) Handles ExitMMAprogram.Click
        ExitProgram()
    End Sub

    Private Sub AddWebsites_Click(sender As System.Object, e As System.EventArgs) Handles AddWebsites.Click
        frmAddWebSites.Show()
    End Sub

    Private Sub News1_Click(sender As System.Object, e As System.EventArgs) Handles News1.Click
        On Error Resume Next
        Process.Start("www." & News1.Text)
    End Sub

    Private Sub News2_Click(sender As System.Object, e As System.EventArgs) Handles News2.Click
        On Error Resume Next
        Process.Start("www." & News2.Text)
    End Sub

    Private Sub News3_Click(sender As System.Object, e As System.EventArgs) Handles News3.Click
        On Error Resume Next
        Process.Start("www." & News3.Text)
    End Sub

    Private Sub FaceBook_Click(sender As System.Object, e As System.EventArgs) Handles FaceBook.Click
        On Error Resume Next
        Process.Start("www.facebook.com")
    End Sub

    Private Sub Twitter_Click(sender As System.Object, e As System.EventArgs) Handles Twitter.Click
        On Error Resume Next
        Process.Start("www.Twitter.com")
    End Sub

    ''' <summary>
    ''' The menu text holds the toggle state. "SHOW ..." means the entry is hidden, so the click
    ''' shows it and deletes the marker. Any other text hides it and writes the marker that Load
    ''' checks on the next start.
    ''' </summary>
    Private Sub ShowNewsJunkiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowNewsJunkie.Click
        On Error Resume Next
        If ShowNewsJunkie.Text = "SHOW News Junkie" Then
            ShowNewsJunkieYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\MuteMyAds\NewsJunkie.txt")
        Else
            ShowNewsJunkieNo()
            WriteMe("NewsJunkie.txt", "Hide")
        End If

        Context1Show()
    End Sub

    ''' <summary>
    ''' Green square and "(Hide)" text mark the entry as shown. Any text other than "SHOW News
    ''' Junkie" makes the next click hide it.
    ''' </summary>
    Private Sub ShowNewsJunkieYes()
        NewsJunkie.Visible = True
        NewsJunkie1.Visible = True
        ShowNewsJunkie.Text = "(Hide) News Junkie"
        ShowNewsJunkie.Image = My.Resources.SquareGreen
    End Sub

    ''' <summary>
    ''' Restores exactly the text the click handler compares against, keeping the toggle consistent
    ''' with Load.
    ''' </summary>
    Private Sub ShowNewsJunkieNo()
        NewsJunkie.Visible = False
        NewsJunkie1.Visible = False
        ShowNewsJunkie.Text = "SHOW News Junkie"
        ShowNewsJunkie.Image = My.Resources.SquareGray
    End Sub

    ''' <summary>
    ''' Same toggle-and-marker pattern as News Junkie, using Google.txt.
    ''' </summary>
    Private Sub ShowGoogleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowGoogle.Click
        On Error Resume Next
        If ShowGoogle.Text = "SHOW Google" Then
            ShowGoogleYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\MuteMyAds\Google.txt")
        Else
            ShowGoogleNo()
            WriteMe("Google.txt", "Hide")
        End If
        Context1Show()
    End Sub
    Private Sub ShowGoogleYes()
        Google.Visible = True
        Google1.Visible = True
        ShowGoogle.Text = " (Hide) Google"
        ShowGoogle.Image = My.Resources.SquareGreen
    End Sub
    Private Sub ShowGoogleNo()
        Google.Visible = False
        Google1.Visible = False
        ShowGoogle.Text = "SHOW Google"
        ShowGoogle.Image = My.Resources.SquareGray
    End Sub

    ''' <summary>
    ''' Same toggle-and-marker pattern, using Facebook.txt.
    ''' </summary>
    Private Sub SHOWFaceBook_Click(sender As System.Object, e As System.EventArgs) Handles SHOWFaceBook.Click
        On Error Resume Next
        If SHOWFaceBook.Text = "SHOW FaceBook" Then
            SHOWFaceBookYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\MuteMyAds\Facebook.txt")
        Else
            SHOWFaceBookNo()
            WriteMe("Facebook.txt", "Hide")
        End If
        Context1Show()
    End Sub
    Private Sub SHOWFaceBookYes()
        FaceBook.Visible = True
        FaceBook1.Visible = True
        SHOWFaceBook.Text = " (Hide) FaceBook"
        SHOWFaceBook.Image = My.Resources.SquareGreen
    End Sub
    Private Sub SHOWFaceBookNo()
        FaceBook.Visible = False
        FaceBook1.Visible = False
        SHOWFaceBook.Text = "SHOW FaceBook"
        SHOWFaceBook.Image = My.Resources.SquareGray
    End Sub

    ''' <summary>
    ''' Same toggle-and-marker pattern, using Twitter.txt.
    ''' </summary>
    Private Sub SHOWTwitter_Click(sender As System.Object, e As System.EventArgs) Handles SHOWTwitter.Click
        On Error Resume Next
        If SHOWTwitter.Text = "SHOW Twitter" Then
            SHOWTwitterYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\MuteMyAds\Twitter.txt")
        Else
            SHOWTwitterNo()
            WriteMe("Twitter.txt", "Hide")
        End If
        Context1Show()
    End Sub
    Private Sub SHOWTwitterYes()
        Twitter.Visible = True
        Twitter1.Visible = True
        SHOWTwitter.Text = " (Hide) Twitter"
        SHOWTwitter.Image = My.Resources.SquareGreen
    End Sub
    Private Sub SHOWTwitterNo()
        Twitter.Visible = False
        Twitter1.Visible = False
        SHOWTwitter.Text = "SHOW Twitter"
        SHOWTwitter.Image = My.Resources.SquareGray
    End Sub
    Private Sub SHOWYouTubeYes()
        YouTube.Visible = True
        YouTube1.Visible = True
        ShowYouTube.Text = " (Hide) YouTube"
        ShowYouTube.Image = My.Resources.SquareGreen
    End Sub
    Private Sub SHOWYouTubeNo()
        YouTube.Visible = False
        YouTube1.Visible = False
        ShowYouTube.Text = "SHOW YouTube"
        ShowYouTube.Image = My.Resources.SquareGray
    End Sub

    ''' <summary>
    ''' Same toggle-and-marker pattern, using YouTube.txt.
    ''' </summary>
    Private Sub HideYouTubeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowYouTube.Click
        On Error Resume Next
        If ShowYouTube.Text = "SHOW YouTube" Then
            SHOWYouTubeYes()
            My.Computer.FileSystem.DeleteFile(ApplicationData & "\MuteMyAds\YouTube.txt")
        Else
            SHOWYouTubeNo()
            WriteMe("YouTube.txt", "Hide")
        End If
        Context1Show()
    End Sub

    ''' <summary>
    ''' Whenever the bar is meant to be visible (swHide "n") but sits partly off the left edge, each
    ''' tick pulls it back to 0. A hidden bar (swHide "y") is left where it is.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If swHide = "n" And Me.Left < 0 Then Me.Left = 0
    End Sub

    Private Sub YouTube_Click(sender As System.Object, e As System.EventArgs) Handles YouTube.Click
        On Error Resume Next
        Process.Start("www.youtube.com")
    End Sub
End Class
