Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The forms' default instances belong to the thread that made them, so every test runs its body
''' on one thread of its own, which pumps messages while a test waits for the forms' timers.
''' </summary>
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Starts a test as the program starts: no window open yet, and Module1 as it begins.</summary>
    Sub Fresh()
        With LanneTix.My.MyProject.Forms
            .Form1 = Nothing
            .Kixkene = Nothing
            .pifu = Nothing
            .Komek = Nothing
            .Biz = Nothing
        End With
        LanneTix.Module1.Pa = "Jabih"
        LanneTix.Module1.komek1 = True
        LanneTix.Module1.eskertw = 0
    End Sub

    ReadOnly Property Forms As LanneTix.My.MyProject.MyForms
        Get
            Return LanneTix.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs a test's body on the forms' thread, from a fresh start.</summary>
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         Fresh()
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps messages until the condition holds; fails after ten seconds.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(10)
        Do Until condition()
            If DateTime.Now > until Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Raises a control's event the way a user's action does, through its On... method.</summary>
    Sub Raise(ByVal target As Control, ByVal eventName As String, Optional ByVal e As EventArgs = Nothing)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' A size designed against a 6 x 12 font, as the form shows it once it has scaled itself to the
    ''' system font (by 7/6 under Mono here).
    ''' </summary>
    Function Designed(ByVal form As Form, ByVal width As Integer, ByVal height As Integer) As Size
        Dim font = form.CurrentAutoScaleDimensions
        Return New Size(CInt(width * font.Width / 6), CInt(height * font.Height / 12))
    End Function

    Sub Click(ByVal target As Control)
        Raise(target, "Click")
    End Sub

    Function Press() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function
End Module
