Imports System.IO

' Shows Form1 as the program does, pumps its messages, and answers MsgBox boxes; tests run one
' at a time on one thread, since the form and its timers belong to the thread that made them.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module FormDriver

    Friend ReadOnly Property Settings As local_hack_lab.My.MySettings
        Get
            Return local_hack_lab.My.MySettings.Default
        End Get
    End Property

    Public Function ShowForm() As Form1
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim form As New Form1()
        form.Show()
        Pump(300)
        Return form
    End Function

    Public Sub Pump(milliseconds As Integer)
        Dim watch = Diagnostics.Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs xdotool with these arguments on the display, pumping messages until it ends.</summary>
    Public Sub Xdotool(arguments As String)
        Using tool = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False})
            While Not tool.HasExited
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
        End Using
        Pump(300)
    End Sub

    Public Sub ClickOn(target As Control)
        ' A click soon after the last one would be taken as a double click.
        Pump(500)
        Dim centre = target.PointToScreen(New Drawing.Point(target.Width \ 2, target.Height \ 2))
        Xdotool("mousemove " & centre.X & " " & centre.Y & " click 1")
    End Sub

    ''' <summary>
    ''' Runs an action that may raise MsgBox boxes, closes each box, and returns their titles
    ''' with what the action wrote to standard output.
    ''' </summary>
    Public Function Run(action As Action, ByRef titles As String) As String
        Dim seen As String = ""
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Not TypeOf open Is Form1 Then
                                            seen &= open.Text & ";"
                                            open.Close()
                                        End If
                                    Next
                                End Sub
        Dim output As New StringWriter()
        Dim original = Console.Out
        Console.SetOut(output)
        closer.Start()
        Try
            action()
            Pump(300)
        Finally
            closer.Dispose()
            Console.SetOut(original)
        End Try
        titles = seen
        Return output.ToString()
    End Function
End Module
