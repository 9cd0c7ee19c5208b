' Each test runs Form1 on a port folder of its own for the CA100 stand-in (stubs/ca100), which
' serves three terminals. The port is named by CA100_PORT, one for the process: xunit.runner.json
' runs no test beside another.

Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly port As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private program As Process

    Public Sub New()
        Directory.CreateDirectory(port)
        File.WriteAllText(PortFile("nterm"), "3")
        Environment.SetEnvironmentVariable("CA100_PORT", port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If program IsNot Nothing AndAlso Not program.HasExited Then program.Kill()
        Directory.Delete(port, True)
    End Sub

    Private Function PortFile(name As String) As String
        Return Path.Combine(port, name)
    End Function

    Private Function Lines(name As String) As String()
        Return If(File.Exists(PortFile(name)), File.ReadAllLines(PortFile(name)), New String() {})
    End Function

    ' Terminal N (from 0) sends the text; returns the program's answer, the line it adds to N.out.
    Private Function Answer(terminal As Integer, text As String) As String
        Dim answered = Lines(terminal & ".out").Length
        File.WriteAllText(PortFile(terminal & ".in"), text & vbLf)
        PumpUntil(Function() Lines(terminal & ".out").Length > answered)
        Return Lines(terminal & ".out").Last()
    End Function

    ' Waits for the condition while pumping this thread's events, Timer1's ticks among them.
    Private Shared Sub PumpUntil(condition As Func(Of Boolean))
        Dim watch = Stopwatch.StartNew()
        Do Until condition()
            Assert.True(watch.ElapsedMilliseconds < 10000, "timed out")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ' Shows a Form1 (Show raises Load, as at the program's start) and closes it after the job.
    Private Shared Sub WithForm(job As Action(Of Form1))
        Dim form As New Form1
        form.Show()
        Try
            job(form)
        Finally
            form.Close()
            Application.DoEvents() ' takes the closed window off the display before the next test looks
        End Try
    End Sub

    Private Shared Function Xdotool(arguments As String) As String
        Using tool = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ' Project1.exe as its own process on this display, its message boxes traced to its output.
    Private Sub StartProgram(portFolder As String)
        Dim info As New ProcessStartInfo("mono", "--trace=M:System.Windows.Forms.MessageBox:Show """ & GetType(Form1).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        info.EnvironmentVariables("CA100_PORT") = portFolder
        program = Process.Start(info)
    End Sub

    ' The program's visible window titled "Exemplo VB": the form, or the message box before it.
    Private Shared Function ProgramWindow() As String
        Dim window = ""
        PumpUntil(Function()
                      window = Xdotool("search --onlyvisible --name ""Exemplo VB""")
                      Return window <> ""
                  End Function)
        Return window
    End Function

    <Fact>
    Public Sub StartOpensThePortAndShowsAButtonForEachTerminal()
        WithForm(Sub(form)
                     Assert.True(form.Command1(0).Visible And form.Command1(1).Visible And form.Command1(2).Visible)
                     Assert.False(form.Command1(3).Visible)
                     Assert.True(File.Exists(PortFile("LOCK")))
                 End Sub)
    End Sub

    <Theory>
    <InlineData(False, "Erro 2 na abertura da porta de comunicação!" & vbCrLf & "Porta não encontrada")>
    <InlineData(True, "Erro 5 na abertura da porta de comunicação!" & vbCrLf & "Porta Ocupada. Verifique se outra aplicação não está utilizando a porta.")>
    Public Sub StartFailureShowsItsMessageAndEndsWhenOkIsPressed(portBusy As Boolean, message As String)
        If portBusy Then File.WriteAllText(PortFile("LOCK"), "")
        StartProgram(If(portBusy, port, PortFile("missing")))
        Dim box = ProgramWindow()
        Thread.Sleep(1000) ' Timer1 ticks while the box waits for OK
        Assert.False(program.HasExited)
        Xdotool("key --window " & box & " Return")
        Assert.True(program.WaitForExit(10000))
        Assert.Contains(message, program.StandardOutput.ReadToEnd())
        Assert.Equal(portBusy, File.Exists(PortFile("LOCK")))
    End Sub

    <Fact>
    Public Sub PollingRepliesToEachTerminalThatSentWithTheTextToTransmit()
        WithForm(Sub(form)
                     Assert.Equal("LIBERADA", Answer(0, "XYZ"))
                     Assert.Equal("XYZ", form.TxtCartao.Text.TrimEnd())

                     ' Terminal 2 is not the one shown, so its text is kept, not shown.
                     form.TxtMensagem.Text = "NOVO"
                     Assert.Equal("NOVO", Answer(1, "ABC"))
                     Assert.Equal("XYZ", form.TxtCartao.Text.TrimEnd())
                     Assert.Single(Lines("0.out"))
                     Assert.False(File.Exists(PortFile("2.out")))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingATerminalShowsItsLastText()
        WithForm(Sub(form)
                     Answer(2, "XYZ")
                     Assert.Equal("", form.TxtCartao.Text)
                     form.Command1(2).PerformClick()
                     Assert.Equal("XYZ", form.TxtCartao.Text.TrimEnd())
                     Assert.Equal("Comunicação com Terminal Nº 3", form.Frame2.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ALineErrorIsCountedAndThePortReopened()
        WithForm(Sub(form)
                     File.WriteAllText(PortFile("LOCK"), "before the error")
                     File.WriteAllText(PortFile("erro"), "8")
                     PumpUntil(Function() Not File.Exists(PortFile("erro")))
                     Assert.Equal(1, Val(form.lblErros.Text))
                     ' EndCom removed the old LOCK and StartCom made a new, empty one.
                     Assert.Equal("", File.ReadAllText(PortFile("LOCK")))
                     Answer(0, "XYZ")
                 End Sub)
    End Sub

    <Fact>
    Public Sub SairClosesThePortAndEndsTheProgram()
        StartProgram(port)
        Dim window = ProgramWindow()
        Assert.True(File.Exists(PortFile("LOCK")))
        Xdotool("mousemove --window " & window & " 15 9 sleep 0.3 mousedown 1 sleep 0.3 mouseup 1")
        Assert.True(program.WaitForExit(10000))
        Assert.False(File.Exists(PortFile("LOCK")))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowClosesThePort()
        WithForm(Sub(form) form.Close())
        Assert.False(File.Exists(PortFile("LOCK")))
    End Sub

    <Fact>
    Public Sub TheReceivedTextCannotBeTyped()
        WithForm(Sub(form)
                     Dim window = ProgramWindow()
                     ' Keys typed into "Texto a ser transmitido" arrive, as those typed into "Texto recebido" would.
                     form.TxtMensagem.Focus()
                     Xdotool("type --window " & window & " abc")
                     PumpUntil(Function() form.TxtMensagem.Text = "abc")
                     form.TxtCartao.Focus()
                     Xdotool("type --window " & window & " abc")
                     Dim watch = Stopwatch.StartNew()
                     PumpUntil(Function() watch.ElapsedMilliseconds > 300)
                     Assert.Equal("", form.TxtCartao.Text)
                 End Sub)
    End Sub
End Class
