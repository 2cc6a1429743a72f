''' <summary>
''' Lets the user edit three saved text entries and toggle five menu items on the Main object,
''' saving each change as a file under Main.ApplicationData. Each entry slot has a text box, Save
''' and Remove buttons and a link label. Save passes the text to Main.WriteMe, copies it into Main's
''' matching pair of controls and shows them. Remove deletes the slot's file, clears Main's copy and
''' hides that pair. A DarkGray fore color marks a slot as empty: load and Remove set it, and any
''' edit or save clears it. The drag handlers let the user move the form by dragging its surface.
''' </summary>
Public Class frmAddWebSites
    ''' <summary>
    ''' True only between the form's MouseDown and MouseUp; dragMove repositions the form only while
    ''' this is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' The cursor's horizontal distance from the form's left edge, captured on MouseDown so the
    ''' grab point stays under the cursor while dragging.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub dragDown()
        On Error Resume Next
        drag = True
        ' Example: a cursor at X 500 over a form whose Left is 400 stores an offset of 100.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub dragMove()
        On Error Resume Next
        If drag Then
            ' Continuing the example, a cursor that moves to X 520 sets Left to 520 minus 100,
            ' which is 420. The form follows the cursor by the same distance.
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

    Private Sub btnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
        ' Hides the form rather than closing it, so this instance keeps its text box contents for
        ' its next display.
        Me.Hide()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Any edit, including the Text assignments in the Load handler, turns the box black.
        ' Remove then treats the slot as holding something.
        TextBox1.ForeColor = Color.Black
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        TextBox2.ForeColor = Color.Black
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        TextBox3.ForeColor = Color.Black
    End Sub

    Private Sub frmAddWebSites_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All three boxes start grey as the empty marker. Each one with a non-empty saved value on
        ' Main is then filled and turned black.
        TextBox1.ForeColor = Color.DarkGray
        TextBox2.ForeColor = Color.DarkGray
        TextBox3.ForeColor = Color.DarkGray
        If Main.SaveNews1 <> "" Then
            TextBox1.ForeColor = Color.Black
            TextBox1.Text = Main.SaveNews1
        End If
        If Main.SaveNews2 <> "" Then
            TextBox2.ForeColor = Color.Black
            TextBox2.Text = Main.SaveNews2
        End If
        If Main.SaveNews3 <> "" Then
            TextBox3.ForeColor = Color.Black
            TextBox3.Text = Main.SaveNews3
        End If
        ' Puts the caret at the start of the first box with nothing selected, so the loaded text
        ' is not shown highlighted.
        TextBox1.Select(0, 0)
    End Sub

    Private Sub btn1Remove_Click(sender As Object, e As EventArgs) Handles btn1Remove.Click
        On Error Resume Next
        ' A grey box means the slot holds nothing, so Remove only announces that and exits before
        ' touching the file or Main.
        If TextBox1.ForeColor = Color.DarkGray Then
            Main.speak("nothing to remove")
            Exit Sub
        End If
        Main.speak("removed")
        TextBox1.ForeColor = Color.DarkGray
        ' Under On Error Resume Next, a failed delete, such as a missing file, is skipped. The
        ' following lines still clear Main's saved value and hide its controls.
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\News1.txt")
        Main.SaveNews1 = ""
        Main.News1.Text = ""
        Main.News1.Visible = False
        Main.News1a.Visible = False
    End Sub

    Private Sub btn2Remove_Click(sender As Object, e As EventArgs) Handles btn2Remove.Click
        On Error Resume Next
        If TextBox2.ForeColor = Color.DarkGray Then
            Main.speak("nothing to remove")
            Exit Sub
        End If
        Main.speak("removed")
        TextBox2.ForeColor = Color.DarkGray
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\News2.txt")
        Main.SaveNews2 = ""
        Main.News2.Text = ""
        Main.News2.Visible = False
        Main.News2a.Visible = False
    End Sub

    Private Sub btn3Remove_Click(sender As Object, e As EventArgs) Handles btn3Remove.Click
        On Error Resume Next
        If TextBox3.ForeColor = Color.DarkGray Then
            Main.speak("nothing to remove")
            Exit Sub
        End If
        Main.speak("removed")
        TextBox3.ForeColor = Color.DarkGray
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\News3.txt")
        Main.SaveNews3 = ""
        Main.News3.Text = ""
        Main.News3.Visible = False
        Main.News3a.Visible = False
    End Sub

    Private Sub btn1Save_Click(sender As Object, e As EventArgs) Handles btn1Save.Click
        On Error Resume Next
        ' Speaks the entry back as confirmation before it is saved.
        Main.speak(TextBox1.Text)
        TextBox1.ForeColor = Color.Black
        ' Passes the same file name that btn1Remove_Click deletes, so Save and Remove work on one
        ' file per slot.
        Main.WriteMe("News1.txt", TextBox1.Text)
        Main.SaveNews1 = TextBox1.Text
        Main.News1.Text = TextBox1.Text
        Main.News1.Visible = True
        Main.News1a.Visible = True
    End Sub

    Private Sub btn2Save_Click(sender As Object, e As EventArgs) Handles btn2Save.Click
        On Error Resume Next
        Main.speak(TextBox2.Text)
        TextBox2.ForeColor = Color.Black
        Main.WriteMe("News2.txt", TextBox2.Text)
        Main.SaveNews2 = TextBox2.Text
        Main.News2.Text = TextBox2.Text
        Main.News2.Visible = True
        Main.News2a.Visible = True
    End Sub

    Private Sub btn3Save_Click(sender As Object, e As EventArgs) Handles btn3Save.Click
        On Error Resume Next
        Main.speak(TextBox3.Text)
        TextBox3.ForeColor = Color.Black
        Main.WriteMe("News3.txt", TextBox3.Text)
        Main.SaveNews3 = TextBox3.Text
        Main.News3.Text = TextBox3.Text
        Main.News3.Visible = True
        Main.News3a.Visible = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("www." & TextBox1.Text)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("www." & TextBox2.Text)
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        On Error Resume Next
        System.Diagnostics.Process.Start("www." & TextBox3.Text)
    End Sub

    Private Sub btnShowABC_Click(sender As Object, e As EventArgs) Handles btnShowABC.Click
        ' The Show and Hide routines are not Private, so code outside this form can call them as
        ' well as these buttons.
        ShowABC()
    End Sub

    Private Sub btnHideABC_Click(sender As Object, e As EventArgs) Handles btnHideABC.Click
        HideABC()
    End Sub

    Private Sub btnShowCBS_Click(sender As Object, e As EventArgs) Handles btnShowCBS.Click
        ShowCBS()
    End Sub

    Private Sub btnHideCBS_Click(sender As Object, e As EventArgs) Handles btnHideCBS.Click
        HideCBS()
    End Sub

    Private Sub btnShowCNN_Click(sender As Object, e As EventArgs) Handles btnShowCNN.Click
        ShowCNN()
    End Sub

    Private Sub btnHideCNN_Click(sender As Object, e As EventArgs) Handles btnHideCNN.Click
        HideCNN()
    End Sub

    Private Sub btnShowFox_Click(sender As Object, e As EventArgs) Handles btnShowFox.Click
        ShowFox()
    End Sub

    Private Sub btnHideFox_Click(sender As Object, e As EventArgs) Handles btnHideFox.Click
        HideFox()
    End Sub

    Private Sub btnShowNBC_Click(sender As Object, e As EventArgs) Handles btnShowNBC.Click
        ShowNBC()
    End Sub

    Private Sub btnHideNBC_Click(sender As Object, e As EventArgs) Handles btnHideNBC.Click
        HideNBC()
    End Sub

    Sub ShowABC()
        On Error Resume Next
        lblCheckABC.Visible = True
        ' Show and Hide are opposites for each item. Hide writes a file containing "Hide", and
        ' Show deletes that same file, showing the checkmark and the menu item again. A missing
        ' file does not stop the menu item from being made visible.
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\ABC.txt")
        Main.ABCNewsToolStripMenuItem.Visible = True
    End Sub

    Sub ShowCBS()
        On Error Resume Next
        lblCheckCBS.Visible = True
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\CBS.txt")
        Main.CBSNewsToolStripMenuItem.Visible = True
    End Sub

    Sub ShowCNN()
        On Error Resume Next
        lblCheckCNN.Visible = True
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\CNN.txt")
        Main.CNNToolStripMenuItem.Visible = True
    End Sub

    Sub ShowFox()
        On Error Resume Next
        lblCheckFox.Visible = True
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\Fox.txt")
        Main.FoxNewsToolStripMenuItem.Visible = True
    End Sub

    Sub ShowNBC()
        On Error Resume Next
        lblCheckNBC.Visible = True
        My.Computer.FileSystem.DeleteFile(Main.ApplicationData & "\MuteMyAds\NBC.txt")
        Main.MSNBCNewsToolStripMenuItem.Visible = True
    End Sub

    Sub HideABC()
        On Error Resume Next
        lblCheckABC.Visible = False
        ' Clears the checkmark and writes the "Hide" file before hiding Main's menu item. Under On
        ' Error Resume Next, a failed write does not stop the item from being hidden.
        Main.WriteMe("ABC.txt", "Hide")
        Main.ABCNewsToolStripMenuItem.Visible = False
    End Sub

    Sub HideCBS()
        On Error Resume Next
        lblCheckCBS.Visible = False
        Main.WriteMe("CBS.txt", "Hide")
        Main.CBSNewsToolStripMenuItem.Visible = False
    End Sub

    Sub HideCNN()
        On Error Resume Next
        lblCheckCNN.Visible = False
        Main.WriteMe("CNN.txt", "Hide")
        Main.CNNToolStripMenuItem.Visible = False
    End Sub

    Sub HideFox()
        On Error Resume Next
        lblCheckFox.Visible = False
        Main.WriteMe("Fox.txt", "Hide")
        Main.FoxNewsToolStripMenuItem.Visible = False
    End Sub

    Sub HideNBC()
        On Error Resume Next
        lblCheckNBC.Visible = False
        Main.WriteMe("NBC.txt", "Hide")
        Main.MSNBCNewsToolStripMenuItem.Visible = False
    End Sub
End Class
