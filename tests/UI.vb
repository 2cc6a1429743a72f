Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading

''' <summary>
''' Runs each test body on one thread, as the program runs its forms on one, so the default form
''' instances (My.Forms) are the same from test to test. Speech goes to a stand-in espeak-ng put
''' first on PATH, which writes what it is given to a file the tests read.
''' </summary>
Public Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly spokenFile As String = Path.Combine(Path.GetTempPath(), "spoken" & Process.GetCurrentProcess().Id)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim bin = Directory.CreateDirectory(spokenFile & ".bin").FullName
        File.WriteAllText(Path.Combine(bin, "espeak-ng"), "#!/bin/sh" & vbLf & "cat >> '" & spokenFile & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "espeak-ng")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        ' Mono's X11 input method support crashes now and then on the keys SendKeys sends; keys are
        ' read without it.
        Environment.SetEnvironmentVariable("MONO_WINFORMS_XIM_STYLE", "disabled")
        Dim t As New Thread(Sub()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             File.Delete(spokenFile)
                             body()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         ' Each test starts with new windows. Mono's tray icon stays in the tray when
                         ' disposed, and its finalizer fails once the display is gone.
                         If Forms.m_Main IsNot Nothing Then Forms.m_Main.NotifyIcon1.Visible = False
                         Forms.Main = Nothing
                         Forms.frmIntro = Nothing
                         Forms.frmText = Nothing
                         Forms.frmMute = Nothing
                         Forms.frmAddWebSites = Nothing
                         Forms.frmOptimizeForTouchscreen = Nothing
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Raises a control's protected event method, as the window system does.</summary>
    Public Sub Raise(target As Object, method As String, Optional args As EventArgs = Nothing)
        Dim m = target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        m.Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>Moves the cursor to a screen point and raises a mouse event there.</summary>
    Public Sub Mouse(target As Control, method As String, x As Integer, y As Integer, Optional button As MouseButtons = MouseButtons.Left)
        Cursor.Position = New Point(x, y)
        Dim p = target.PointToClient(Cursor.Position)
        Raise(target, method, New MouseEventArgs(button, 1, p.X, p.Y, 0))
    End Sub

    ''' <summary>Waits for the speech stand-in to have been given the text.</summary>
    Public Sub AssertSaid(text As String)
        Dim said = ""
        For i = 1 To 50
            If File.Exists(spokenFile) Then said = File.ReadAllText(spokenFile)
            If said.Contains(text) Then Return
            Thread.Sleep(100)
        Next
        Assert.Contains(text, said)
    End Sub

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11.so.6" (display As IntPtr) As IntPtr
    Private Declare Ansi Function XInternAtom Lib "libX11.so.6" (display As IntPtr, name As String, onlyIfExists As Boolean) As IntPtr
    Private Declare Function XChangeProperty Lib "libX11.so.6" (display As IntPtr, window As IntPtr, prop As IntPtr, type As IntPtr, format As Integer, mode As Integer, ByRef data As IntPtr, count As Integer) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (display As IntPtr) As Integer

    ''' <summary>Marks a window active, as a window manager would; Xvfb runs none.</summary>
    Public Sub Activate(window As Form)
        Dim display = XOpenDisplay(IntPtr.Zero)
        XChangeProperty(display, XDefaultRootWindow(display), XInternAtom(display, "_NET_ACTIVE_WINDOW", False), New IntPtr(33), 32, 0, window.Handle, 1)
        XCloseDisplay(display)
        Application.DoEvents()
    End Sub

    Friend Function Forms() As MuteMyAds.My.MyProject.MyForms
        Return MuteMyAds.My.MyProject.Forms
    End Function

    ''' <summary>The app-data folder the program keeps its marker files in, emptied.</summary>
    Public Function EmptyAppData() As String
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "MuteMyAds")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Return folder
    End Function
End Module
