Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>Runs the tests' screen work on one Windows Forms thread, and answers the dialogs it opens.</summary>
Public Module Ui

    Private mMarshal As Control
    ' Answers that are still waiting; a test's end drops them.
    Private ReadOnly mPending As New List(Of Windows.Forms.Timer)

    ''' <summary>Runs body on the forms thread and hands back what it threw.</summary>
    Public Sub Run(ByVal body As Action)
        If mMarshal Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    mMarshal = New Control()
                                    mMarshal.CreateControl()
                                    Dim h = mMarshal.Handle
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            t.IsBackground = True
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ready.WaitOne()
        End If
        Dim err As ExceptionDispatchInfo = Nothing
        mMarshal.Invoke(Sub()
                            Try
                                body()
                            Catch ex As Exception
                                err = ExceptionDispatchInfo.Capture(ex)
                            End Try
                            For Each t In mPending
                                t.Dispose()
                            Next
                            mPending.Clear()
                        End Sub)
        If err IsNot Nothing Then err.Throw()
    End Sub

    ''' <summary>Lets the forms thread work for a while.</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 300)
        Dim until = Date.Now.AddMilliseconds(ms)
        While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>When a form of type T opens (say, inside a modal loop), hands it to answer once.</summary>
    Public Sub Answer(Of T As Form)(ByVal answer As Action(Of T))
        AnswerForm(Function(f) TypeOf f Is T, Sub(f) answer(DirectCast(f, T)))
    End Sub

    ''' <summary>When a message box opens, hands its text to answer and closes it.</summary>
    Public Sub AnswerMessage(ByVal answer As Action(Of String))
        AnswerForm(Function(f) f.GetType.Name = "MessageBoxForm",
                   Sub(f)
                       Dim field = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                       answer(CStr(field.GetValue(f)))
                       f.Close()
                   End Sub)
    End Sub

    Public Sub AnswerForm(ByVal match As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        Dim timer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso match(x))
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   mPending.Remove(timer)
                                   timer.Dispose()
                                   answer(f)
                               End Sub
        mPending.Add(timer)
        timer.Start()
    End Sub

    ''' <summary>A key pressed on a control, as the keyboard raises it (the form first, with KeyPreview).</summary>
    Public Sub Press(ByVal target As Control, ByVal key As Keys)
        Dim form = target.FindForm()
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        If form IsNot Nothing AndAlso form IsNot target AndAlso form.KeyPreview Then onKeyDown.Invoke(form, {New KeyEventArgs(key)})
        onKeyDown.Invoke(target, {New KeyEventArgs(key)})
        Pump(100)
    End Sub

    ''' <summary>Raises a protected On... event method of a control, with args (none when left out).</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        args = If(args, EventArgs.Empty)
        target.GetType.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType}, Nothing).Invoke(target, {args})
        Pump(100)
    End Sub

End Module
