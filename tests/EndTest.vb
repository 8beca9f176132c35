Imports DALNELOR
Imports DALNELOR.ACx_INT

Public Class EndTest

    ''' <summary>
    ''' Run as a program by the test below: starts DALNELOR, chooses File > End and, as the
    ''' process ends, tells whether the port was closed and Main's loop told to end.
    ''' </summary>
    Public Shared Sub Main()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Console.WriteLine("port closed: {0}, loop ended: {1}", ACxCom Is Nothing, monitorEnd)
        StartWith({0}, False, Iterator Function(m As MainDisp) As IEnumerable(Of Func(Of Boolean))
                                  m.EndEToolStripMenuItem.PerformClick()
                                  Yield Function() False
                              End Function)
    End Sub

    <Fact>
    Public Sub EndClosesThePortAndEndsTheProgram()
        KeepingSettings(Sub()
                            Dim info As New Diagnostics.ProcessStartInfo("mono", """" & GetType(EndTest).Assembly.Location & """") With {
                                .UseShellExecute = False, .RedirectStandardOutput = True}
                            info.EnvironmentVariables("MONO_IOMAP") = "all"
                            Using p As Diagnostics.Process = Diagnostics.Process.Start(info)
                                Dim output As String = p.StandardOutput.ReadToEnd()
                                Assert.True(p.WaitForExit(120000))
                                Assert.Contains("port closed: True, loop ended: True", output)
                            End Using
                        End Sub)
    End Sub

End Class
