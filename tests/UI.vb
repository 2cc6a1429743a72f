Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs each test body on one thread, as the program runs its forms on one, so the default form
''' instances (My.Forms) are the same from test to test.
''' </summary>
Public Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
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
                             body()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Raises a control's protected event method, as the window system does.</summary>
    Public Sub Raise(target As Control, method As String, Optional args As EventArgs = Nothing)
        If args Is Nothing Then args = EventArgs.Empty
        Dim m = target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        m.Invoke(target, New Object() {args})
    End Sub

    Friend Function Forms() As MuteMyAds.My.MyProject.MyForms
        Return MuteMyAds.My.MyProject.Forms
    End Function
End Module
