''' <summary>
''' The relay jobs against the stand-in relay (stubs/Relay), which the first test starts on COM1
''' in the working folder: socat makes the pty, as the README's start command does, and the test
''' hands the bytes on between it and the relay, the relay's replies in pieces.
''' </summary>
Public Class RelayTests
    <Fact>
    Public Sub SendsTheOptionsToTheRelayAndReadsThemBack()
        ' The relay's replies reach COM1 in pieces, 300 ms apart, as over a slow line.
        Dim line = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=COM1,ignoreeof STDIO") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        Dim relay = Process.Start(New ProcessStartInfo("mono", "stubs/Relay.exe") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        HandOn(line.StandardOutput.BaseStream, relay.StandardInput.BaseStream, 4096, 0)
        HandOn(relay.StandardOutput.BaseStream, line.StandardInput.BaseStream, 64, 300)
        Try
            Assert.True(FormDriver.WaitFor(Function() IO.File.Exists("COM1"), 5000))
            Using form As New WindowsApplication.Form1()
                form.Show()
                Assert.True(FormDriver.WaitFor(Function() form.Label196.Text = "Röleye bağlı.", 5000))
                form.TabControl1.SelectedIndex = 2
                form.ListBox6.TopIndex = 2
                ' With these values each telegram's first checksum guess lies above 255, so the
                ' searches must wrap round to a byte.
                form.NumericUpDown3.Value = 677
                form.NumericUpDown11.Value = 35
                form.NumericUpDown26.Value = 200
                form.NumericUpDown29.Value = 51
                form.NumericUpDown40.Value = 120
                form.NumericUpDown45.Value = 120
                form.NumericUpDown48.Value = 62
                form.TabControl1.SelectedTab = form.TabPage5
                Dim boxes = FormDriver.AnswerModals(
                    Sub()
                        For Each button In {form.Button6, form.Button7, form.Button9, form.Button8, form.Button4}
                            button.PerformClick()
                        Next
                    End Sub)
                Assert.Empty(boxes)
                Assert.True(form.Button6.Enabled And form.Button1.Enabled)
                ' The relay's records as the send steps built them: Button6's from NumericUpDown4,
                ' Button7's from the changed curve list, Button9's from NumericUpDown58.
                Assert.Contains("-A-9-0-0-" & Hex(form.NumericUpDown4.Value) & "-0-D-A-", form.TextBox1.Text)
                Assert.Contains("-A-17-0-1-3-0-D-A-", form.TextBox1.Text)
                Assert.Contains("-A-48-0-1-" & Hex(form.NumericUpDown58.Value) & "-0-D-A-", form.TextBox1.Text)
                form.ListBox6.TopIndex = 0
                form.Button1.PerformClick()
                form.TabControl1.SelectedIndex = 2
                Application.DoEvents()
                FormDriver.Raise(form.TabControl1, "OnClick")
                Assert.Equal(2, form.ListBox6.TopIndex)
            End Using
        Finally
            For Each process In {line, relay}
                process.Kill()
                process.WaitForExit()
            Next
            IO.File.Delete("COM1")
        End Try
    End Sub

    ''' <summary>
    ''' Hands on what source gives to target, at most size bytes at a time and pause milliseconds
    ''' apart, until either end closes.
    ''' </summary>
    Private Shared Sub HandOn(source As IO.Stream, target As IO.Stream, size As Integer, pause As Integer)
        Dim thread As New Threading.Thread(
            Sub()
                Dim piece(size - 1) As Byte
                Try
                    Do
                        Dim count = source.Read(piece, 0, size)
                        If count = 0 Then Exit Do
                        target.Write(piece, 0, count)
                        target.Flush()
                        Threading.Thread.Sleep(pause)
                    Loop
                Catch ex As IO.IOException
                End Try
            End Sub) With {.IsBackground = True}
        thread.Start()
    End Sub

    <Fact>
    Public Sub EachRelayButtonSaysTheRelayIsNotConnectedWithoutOne()
        Using form As New WindowsApplication.Form1()
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage5
            For Each button In {form.Button8, form.Button4, form.Button6, form.Button7, form.Button9}
                button.Enabled = True
                Assert.Equal({"Röle, bilgisayara bağlı değil."}, FormDriver.AnswerModals(AddressOf button.PerformClick))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Button5StartsTheSetupProgramOrSaysItIsMissing()
        Using form As New WindowsApplication.Form1()
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage5
            Dim boxes = FormDriver.AnswerModals(AddressOf form.Button5.PerformClick)
            Assert.Single(boxes)
            Assert.EndsWith("röle yazılımı, bu bilgisayara henüz kurulmamış.", boxes(0))

            IO.File.Copy("stubs/AxIEC103.exe", "AxIEC103.exe", True)
            Try
                Assert.Empty(FormDriver.AnswerModals(AddressOf form.Button5.PerformClick))
                Dim setup As Process = Nothing
                Assert.True(FormDriver.WaitFor(Function()
                                                   setup = SetupProgram()
                                                   Return setup IsNot Nothing
                                               End Function, 5000))
                setup.Kill()
            Finally
                IO.File.Delete("AxIEC103.exe")
            End Try
        End Using
    End Sub

    ''' <summary>The child process of this test run that runs AxIEC103.exe, if any.</summary>
    Private Shared Function SetupProgram() As Process
        Dim self = Process.GetCurrentProcess().Id
        For Each child In Process.GetProcesses()
            Try
                If IO.File.ReadAllText($"/proc/{child.Id}/stat").Split(")"c).Last().Split(" "c)(2) = CStr(self) AndAlso
                    IO.File.ReadAllText($"/proc/{child.Id}/cmdline").Contains("AxIEC103.exe") Then Return child
            Catch ex As IO.IOException
            End Try
        Next
        Return Nothing
    End Function
End Class
