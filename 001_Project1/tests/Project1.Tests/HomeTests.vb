''' <summary>
''' Checks the home form form5 after logging in. Its help label follows whichever agenda was opened,
''' its timers rotate hints in Label1, its menu titles close the open agenda and bring Form7 back,
''' and the runes icon takes a 3D border. The exit test starts the test host again with the test
''' assembly as argument and Folder as working folder, so the real process exit can be observed.
''' </summary>
Public Class HomeTests
    Inherits ProgramTest

    <Fact> Sub HelpFollowsTheAgendaInUse()
        LogIn()
        With Forms.form5
            Click(.PictureBox1)
            ' After PictureBox1 opens an agenda, Label19 shows its help in Label20 and in Form7's
            ' label, and clicking Label20 moves to the next help page.
            Click(.Label19)
            Assert.True(.Label20.Visible)
            Assert.StartsWith("Hacé Click en el almanaque con lapiz", .Label20.Text)
            Assert.True(Forms.Form7.Label3.Visible)
            Assert.StartsWith("Colocá tu seña", Forms.Form7.Label1.Text)
            Click(.Label20)
            Assert.StartsWith("Las flechas azules", .Label20.Text)
            ' Switching to the activities agenda changes the help that Label19 shows.
            Click(.PictureBox11)
            Click(.Label19)
            Assert.StartsWith("Podes escribr hasta 255", .Label20.Text)
        End With
    End Sub

    <Fact> Sub MenuTitlesGoHomeAndHintsTakeTurns()
        LogIn()
        With Forms.form5
            ' Ticks are raised by hand so each hint change happens in step. Timer2's tick also
            ' turns Timer3 on.
            Raise(.Timer1, "Tick", EventArgs.Empty)
            Assert.StartsWith("Si querés anotá", .Label1.Text)
            Raise(.Timer2, "Tick", EventArgs.Empty)
            Assert.StartsWith("Despues mira", .Label1.Text)
            Assert.True(.Timer3.Enabled)
            Click(.PictureBox10)
            Assert.True(Forms.Form3.Visible)
            ' Each menu title hides whichever agenda is open and leaves Form7 showing.
            Click(.mnuCiclo)
            Assert.False(Forms.Form3.Visible)
            Assert.True(Forms.Form7.Visible)
            Click(.PictureBox1)
            Click(.mnuOp)
            Assert.False(Forms.Form6.Visible)
            Assert.True(Forms.Form7.Visible)
            Click(.PictureBox11)
            Click(.mnuCiclo)
            Assert.False(Forms.Form1.Visible)
            Click(.PictureBox11)
            Click(.mnuOp)
            Assert.False(Forms.Form1.Visible)
        End With
    End Sub

    <Fact> Sub RunesIconAsksTheShellForTheOracle()
        LogIn()
        Click(Forms.form5.PictureBox5)
        ' The click leaves the icon with a sunken 3D border.
        Assert.Equal(BorderStyle.Fixed3D, Forms.form5.PictureBox5.BorderStyle)
    End Sub

    <Fact> Sub SalirEndsTheProgram()
        ' A separate process runs the program so it can end its own process without ending this
        ' test run.
        Dim Start As New ProcessStartInfo(Process.GetCurrentProcess().MainModule.FileName, """" & GetType(ProgramTest).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardError = True, .WorkingDirectory = Folder}
        Using Run As Process = Process.Start(Start)
            ' Standard error is read to the end before waiting so a full pipe cannot stall the
            ' child. The log must show the media close call, and the exit code must be zero.
            Dim Log As String = Run.StandardError.ReadToEnd()
            Run.WaitForExit()
            Assert.Equal(0, Run.ExitCode)
            Assert.Contains("mciExecute: Close All", Log)
        End Using
    End Sub
End Class
