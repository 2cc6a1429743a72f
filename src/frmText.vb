' Draggable text panel whose label text is passed to Main.speak when clicked, and pressing on that
' label moves the form with the same cursor-offset scheme as frmOptimizeForTouchscreen. The green
' label flashes Main's background blue, then on click waits a second, restores pink and speaks the
' input mode held in Main.swTouchscreen; the red X closes the form.
Imports System.Speech
Imports System.Threading

Public Class frmText
    'dragging the form...
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub dragDown()
        On Error Resume Next
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub dragMove()
        On Error Resume Next
        If drag = True Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub dragUp()
        drag = False
    End Sub

    ''' <summary>
    ''' Drag is bound to the label, not the form, so the label is the grab area.
    ''' </summary>
    Private Sub Me1(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblText.MouseDown
        dragDown()
    End Sub

    Private Sub Me2(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblText.MouseMove
        dragMove()
    End Sub

    Private Sub Me3(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblText.MouseUp
        dragUp()
    End Sub
    Private Sub lblText_Click(sender As Object, e As EventArgs) Handles lblText.Click
        If lblText.Text.Contains("The idea is simple") Then
            Main.speak(lblText.Text)
        Else
            Main.speak(lblText.Text)
        End If

    End Sub

    Private Sub lblRedX_Click(sender As Object, e As EventArgs) Handles lblRedX.Click
        Me.Close()
        lblGreen.Visible = False
        Main.speak("")

    End Sub
    Private Sub lblGreen_Click(sender As Object, e As EventArgs) Handles lblGreen.Click
        Main.BackColor = Color.Blue
        ' Refresh paints the blue now, before Thread.Sleep blocks the UI thread for a second and
        ' nothing else could paint it.
        Main.Refresh()
        Main.Show()
        Thread.Sleep(1000)
        Application.DoEvents()
        Main.BackColor = Color.LightPink
        Main.Show()
        ' "y" is stored only by the touchscreen choice on frmOptimizeForTouchscreen; any other
        ' value gives the mouse message.
        If Main.swTouchscreen = "y" Then
            Main.speak("optimized for touchscreen")
        Else
            Main.speak("optimized for mouse")
        End If
    End Sub

    Private Sub lblGreen_MouseDown(sender As Object, e As MouseEventArgs) Handles lblGreen.MouseDown
        Main.BackColor = Color.Blue
        Main.Show()
    End Sub

    Private Sub lblGreen_MouseUp(sender As Object, e As MouseEventArgs) Handles lblGreen.MouseUp
        Main.BackColor = Color.LightPink
        Main.Show()
    End Sub
End Class
