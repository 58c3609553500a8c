Imports System.Reflection
Imports System.Threading

' Runs a test's body on a thread of its own, where the program's forms and their default
' instances live, as the program's UI thread. Each message box that shows is read and answered
' with the next of the given answers (OK once none is left); the forms left open are disposed.
Friend Class Ui
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private failure As Exception

    ' The program's servers are the stand-in in stubs/, served on this machine while the tests run.
    Shared Sub New()
        My.MySettings.Default("HesapSunucusu") = "http://127.0.0.1:8765/user/"
        My.MySettings.Default("UrunXmlAdresi") = "http://127.0.0.1:8765/feed/products.xml"
    End Sub

    Private Sub New(answers As DialogResult())
        Me.answers = New Queue(Of DialogResult)(answers)
    End Sub

    Public Shared Function Run(body As Action(Of Ui), ParamArray answers As DialogResult()) As Ui
        Dim ui As New Ui(answers)
        Dim thread As New Thread(
            Sub()
                Dim disposeForms = Sub()
                                       For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                           form.Dispose()
                                       Next
                                   End Sub
                Dim answerer As New System.Windows.Forms.Timer() With {.Interval = 50}
                AddHandler answerer.Tick, AddressOf ui.AnswerMessageBoxes
                answerer.Start()
                ' A body that never ends (a window left open under Application.Run) fails, and ends.
                Dim deadline As New System.Windows.Forms.Timer() With {.Interval = 30000}
                AddHandler deadline.Tick, Sub()
                                              deadline.Stop()
                                              ui.failure = If(ui.failure, New TimeoutException("the UI thread did not finish"))
                                              disposeForms()
                                              Application.ExitThread()
                                          End Sub
                deadline.Start()
                ui.Guard(Sub() body(ui))
                deadline.Dispose()
                answerer.Dispose()
                disposeForms()
                My.MyProject.Forms.Form1 = Nothing
                My.MyProject.Forms.Form2 = Nothing
                My.MyProject.Forms.Form3 = Nothing
            End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the UI thread did not finish")
        If ui.failure IsNot Nothing Then Throw New Exception("on the UI thread", ui.failure)
        Return ui
    End Function

    ' Runs the step from the thread's message loop, once it runs (Application.Run, a dialog).
    Public Sub Later(stepToRun As Action)
        Dim once As New System.Windows.Forms.Timer() With {.Interval = 100}
        AddHandler once.Tick, Sub()
                                  once.Dispose()
                                  Guard(stepToRun)
                              End Sub
        once.Start()
    End Sub

    Private Sub Guard(stepToRun As Action)
        Try
            stepToRun()
        Catch ex As Exception
            If failure Is Nothing Then failure = ex
        End Try
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
            form.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
        Next
    End Sub

    ' Fires a timer's Tick as its interval would.
    Public Shared Sub Tick(timer As System.Windows.Forms.Timer)
        GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub
End Class
