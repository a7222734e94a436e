Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts the wizard as its Sub Main does, on a thread of its own, and runs a test's steps on that thread.
Friend Class Wizard
    Public ReadOnly Thread As Thread
    Public Form As zenvivik.Form1

    Sub New()
        Dim shown As New ManualResetEvent(False)
        Thread = New Thread(Sub()
                                AddHandler Application.Idle, Sub()
                                                                 If Form Is Nothing AndAlso Thread.CurrentThread Is Me.Thread Then Form = zenvivik.My.MyProject.Forms.Form1 : shown.Set()
                                                             End Sub
                                zenvivik.My.MyApplication.Main(New String() {})
                            End Sub)
        Thread.SetApartmentState(ApartmentState.STA)
        Thread.Start()
        Assert.True(shown.WaitOne(30000), "the wizard did not start")
    End Sub

    ' Runs fn on the wizard's thread; fails when the wizard does not answer.
    Function Run(Of T)(ByVal fn As Func(Of T)) As T
        Dim result = Form.BeginInvoke(fn)
        Assert.True(result.AsyncWaitHandle.WaitOne(20000), "the wizard does not answer")
        Return DirectCast(Form.EndInvoke(result), T)
    End Function

    Sub Run(ByVal fn As Action)
        Run(Function()
                fn()
                Return True
            End Function)
    End Sub

    ' Waits until the condition, read on the wizard's thread, holds.
    Function WaitFor(ByVal cond As Func(Of Boolean)) As Boolean
        Return Poll(Function() Run(cond), 20000)
    End Function

    ' Waits until the condition holds, or ms have passed.
    Shared Function Poll(ByVal cond As Func(Of Boolean), ByVal ms As Integer) As Boolean
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            If cond() Then Return True
            Threading.Thread.Sleep(100)
        Loop While DateTime.Now < until
        Return False
    End Function

    ' Waits for the wizard's message box, closes it and gives its text.
    Function CloseMessageBox() As String
        Dim box As Form = Nothing
        Assert.True(WaitFor(Function()
                                box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                Return box IsNot Nothing
                            End Function), "no message box")
        Dim text = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
        Run(Sub() box.Close())
        Return CStr(text)
    End Function

    Sub Close()
        If Thread.IsAlive Then Run(Sub()
                                       Form.DisableFormClosing(False)
                                       Application.Exit()
                                   End Sub)
        Assert.True(Thread.Join(10000), "the wizard did not end")
    End Sub
End Class
