' Test helpers: the time stand-in on 127.0.0.1 that the tests' TimeUrl points at, Form1 shown
' against it, and the closing of a MsgBox that a step shows.
' One collection on one thread: the windows of every test live on the thread that made them.
<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly, MaxParallelThreads:=1)>

Friend Module Support
    Private listener As System.Net.HttpListener

    ' Every request gets an empty response, whose Date header HttpListener writes.
    Sub StartTimeServer()
        If listener IsNot Nothing Then Return
        listener = New System.Net.HttpListener()
        listener.Prefixes.Add(System.Configuration.ConfigurationManager.AppSettings("TimeUrl"))
        listener.Start()
        Dim l = listener
        Threading.Tasks.Task.Run(Sub()
                                     Try
                                         Do
                                             l.GetContext().Response.Close()
                                         Loop
                                     Catch
                                     End Try
                                 End Sub)
    End Sub

    Sub StopTimeServer()
        listener.Close()
        listener = Nothing
    End Sub

    ' Form1 as the program shows it: its Load, with the licence check, runs against the time stand-in.
    Function ShowForm1() As Form1
        StartTimeServer()
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Runs act and closes the MsgBox it shows; returns that box's message, or "" when none showed.
    Function MsgBoxOf(ByVal act As Action) As String
        Dim message As String = ""
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(b) b.Modal).ToList()
                                       message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                       box.Close()
                                   Next
                               End Sub
            t.Start()
            act()
        End Using
        Return message
    End Function
End Module

' Closes every window a test opened.
Public MustInherit Class FormTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Class
