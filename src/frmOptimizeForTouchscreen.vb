''' <summary>
''' Start-up choice window: clicking the mouse or touchscreen label stores "n" or "y" in
''' Main.swTouchscreen, shows frmIntro and hides this form. Mouse down, move and up on the form drag
''' it across the screen through the shared drag flag and cursor offset.
''' </summary>
Public Class frmOptimizeForTouchscreen
    'dragging the form...
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub dragDown()
        On Error Resume Next
        drag = True
        ' Offset of the cursor from the form's top-left corner, e.g. cursor X 130 with Left 100
        ' gives 30.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub dragMove()
        On Error Resume Next
        If drag = True Then
            ' Keeps that offset fixed, so cursor X 200 then puts Left at 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub dragUp()
        drag = False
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
    Private Sub frmOptimizeForTouchscreen_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub lblMouse_Click(sender As Object, e As EventArgs) Handles lblMouse.Click
        Main.swTouchscreen = "n"

        frmIntro.Show()

        Me.Hide()

    End Sub

    Private Sub lblTouchScreen_Click(sender As Object, e As EventArgs) Handles lblTouchScreen.Click
        Main.swTouchscreen = "y"

        frmIntro.Show()

        Me.Hide()
    End Sub
End Class
