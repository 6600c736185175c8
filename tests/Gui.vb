Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the programs' forms on one thread with a message loop, as the programs do, and lets a
''' test act on them from its own thread: Run waits for the action, Post does not (for a click
''' that opens a modal dialog), Wait polls a condition on the forms' thread.
''' </summary>
Public Class Gui
    Private Shared ReadOnly host As Control = Start()

    Private Shared Function Start() As Control
        Dim made As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                made = New Control
                                made.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
        Return made
    End Function

    Public Shared Sub Run(ByVal action As Action)
        Attendi(action)
    End Sub

    Public Shared Function Run(Of T)(ByVal func As Func(Of T)) As T
        Return CType(Attendi(func), T)
    End Function

    ''' <summary>A test fails, rather than hangs, when the forms' thread is stuck (in a dialog left open).</summary>
    Private Shared Function Attendi(ByVal metodo As [Delegate]) As Object
        If Not host.InvokeRequired Then Return host.Invoke(metodo)
        Dim r As IAsyncResult = host.BeginInvoke(metodo)
        Assert.True(r.AsyncWaitHandle.WaitOne(60000), "the forms' thread did not answer in 60 s")
        Return host.EndInvoke(r)
    End Function

    Public Shared Sub Post(ByVal action As Action)
        host.BeginInvoke(action)
    End Sub

    Public Shared Sub Wait(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 30)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until Run(condition)
            Assert.True(Now < limit, "condition not met in " & seconds & " s")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Waits until the form is shown and active (modal dialogs run their own loop).</summary>
    Public Shared Sub WaitShown(ByVal form As Form)
        Wait(Function() form.Visible AndAlso form.IsHandleCreated)
    End Sub

    ''' <summary>Waits until the printer has no job left, so that a new PDF is the next print's.</summary>
    Public Shared Sub CodaVuota()
        For i As Integer = 1 To 60
            Dim p As Process = Process.Start(New ProcessStartInfo("timeout", "10 lpstat -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim coda As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit(10000)
            If coda.Trim() = "" Then Exit Sub
            Thread.Sleep(500)
        Next
    End Sub
End Class
