Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answer scans Application.OpenForms, and the tests use the My.Forms default instances. For this
''' reason the assembly attribute above runs the tests one at a time.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub TheBuildOutputIsTheProgramThatMyApplicationStarts()
        Dim program = GetType(Form1).Assembly
        Assert.Equal(".exe", IO.Path.GetExtension(program.Location))
        ' The entry point must be declared by My.MyApplication, so start-up goes through the VB
        ' application framework.
        Assert.Equal(GetType(Global.Simulador_de_Red_Conmutada.My.MyApplication), program.EntryPoint.DeclaringType)
    End Sub

    <Fact>
    Public Sub EveryPictureTheScreensUseIsLoaded()
        For Each screen As Form In {New Form1(), New Form3()}
            Using screen
                Assert.NotNull(screen.BackgroundImage)
                For Each picture In screen.Controls.OfType(Of PictureBox)()
                    ' The picture's name is the failure message, so a failure shows which box has
                    ' no image.
                    Assert.True(picture.BackgroundImage IsNot Nothing, picture.Name)
                Next
            End Using
        Next
    End Sub

    <Fact>
    Public Sub TheSplashLoadsToAHundredThenOpensTheSimulationWithTheReleaseNotes()
        Dim program = Global.Simulador_de_Red_Conmutada.My.MyProject.Application
        ' OnCreateMainForm and MainForm are not public. Through reflection the test gets the same
        ' splash form the application would start, without running the application's message loop.
        program.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(program, Nothing)
        Dim splash = CType(program.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(program), Form1)
        Dim loading As New List(Of String)
        splash.Show()
        Dim said = Answer(
            Sub()
                Dim waited = Stopwatch.StartNew()
                ' DoEvents pumps the splash's timer until the splash hides or 30 seconds pass.
                ' Meanwhile Answer's timer closes any box that appears.
                While splash.Visible AndAlso waited.Elapsed.TotalSeconds < 30
                    Application.DoEvents()
                    ' Each distinct non-blank Label2 text is kept in first-seen order, so First
                    ' and Last are the first and final progress texts.
                    If splash.Label2.Text <> "" AndAlso Not loading.Contains(splash.Label2.Text) Then loading.Add(splash.Label2.Text)
                End While
            End Sub)
        Dim simulation = Global.Simulador_de_Red_Conmutada.My.MyProject.Forms.Form3
        Try
            Assert.Equal("Cargando: 2 %", loading.First())
            Assert.Equal("Cargando: 100 %", loading.Last())
            Assert.False(splash.Visible)
            Assert.False(splash.Timer1.Enabled)
            Assert.True(simulation.Visible)
            Assert.Contains("Sólo se encuentran habilitados los Hosts B, C, H y G", Assert.Single(said))
        Finally
            ' Finally closes both forms even when an assertion fails.
            simulation.Close()
            splash.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SalirEndsTheWholeProgram()
        ' The build output runs as its own process under mono. Its CodeBase URI is turned into a
        ' quoted local path.
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & New Uri(GetType(Form1).Assembly.CodeBase).LocalPath & """") With {.UseShellExecute = False})
        Try
            Click("OK")
            Click("Salir")
            Click("OK")
            ' The program must end by itself within 30 seconds, with exit code 0.
            Assert.True(program.WaitForExit(30000))
            Assert.Equal(0, program.ExitCode)
        Finally
            ' A program still running after a failure is killed.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    ''' <summary>Clicks the program's visible window (a button) of this name once it is there.</summary>
    Private Shared Sub Click(name As String)
        ' xdotool waits (--sync) for a visible window whose name matches exactly, since the
        ' pattern is anchored with ^ and $. It moves the pointer to (5,5) in the first match,
        ' clicks, then waits one second.
        Using xdotool = Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --name ""^" & name & "$"" mousemove --window %1 5 5 click 1 sleep 1") With {.UseShellExecute = False})
            Dim found = xdotool.WaitForExit(30000)
            If Not found Then xdotool.Kill()
            Assert.True(found AndAlso xdotool.ExitCode = 0, "No window " & name)
        End Using
    End Sub
End Class
