Imports System.Threading

''' <summary>
''' Runs test steps on one thread with a Windows Forms message loop, as the program runs its forms,
''' and closes each message box that a step opens, keeping its text in Messages.
''' </summary>
Public Module Gui
    Public ReadOnly Messages As New List(Of String)
    ' How a folder dialog that a step opens is answered; OK keeps the path the step set on it.
    Public DialogAnswer As DialogResult = DialogResult.OK
    Private invoker As Form

    Public Sub Run(ByVal steps As Action)
        If invoker Is Nothing Then
            Dim started As New ManualResetEvent(False)
            Dim ui As New Thread(Sub()
                                     invoker = New Form()
                                     Dim handle As IntPtr = invoker.Handle
                                     AddHandler Application.ThreadException, AddressOf ReportLoopException
                                     started.Set()
                                     Application.Run()
                                 End Sub)
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() invoker.Invoke(New Action(AddressOf Application.ExitThread))
            ui.SetApartmentState(ApartmentState.STA)
            ui.IsBackground = True
            ui.Start()
            started.WaitOne()
            ' Posted, not timed: Mono runs timers only when no other message waits.
            Dim closer As New Thread(Sub()
                                         Do
                                             Thread.Sleep(50)
                                             invoker.BeginInvoke(New Action(AddressOf CloseMessageBoxes))
                                         Loop
                                     End Sub)
            closer.IsBackground = True
            closer.Start()
        End If
        Dim failure As Exception = Nothing
        invoker.Invoke(Sub()
                           Try
                               steps()
                           Catch ex As Exception
                               failure = ex
                           End Try
                       End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' An exception that the message loop raises is written out (the first few only) instead of
    ' opening Windows Forms' modal exception dialog.
    Private loopExceptions As Integer

    Private Sub ReportLoopException(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        loopExceptions += 1
        If loopExceptions <= 5 Then Console.WriteLine(e.Exception)
    End Sub

    Private Sub CloseMessageBoxes()
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                box.Close()
            ElseIf box.GetType().Name = "DialogForm" Then
                box.DialogResult = DialogAnswer
            End If
        Next
    End Sub
End Module
