''' <summary>
''' Small notice form, sized to 66 by 32 pixels on load, that hides itself when the form or its text
''' label is clicked.
''' </summary>
Public Class frmMute
    Private Sub frmMute_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Height = 32
        Me.Width = 66
    End Sub

    Private Sub frmMute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click


        Me.Hide()


    End Sub

    Private Sub lblnfoText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblnfoText.Click
        Me.Hide()
    End Sub
End Class
