''' <summary>
''' Drives the agenda form that the login form's icon opens. Each test logs in, opens the agenda
''' with PictureBox1 and then works its controls through the Program helpers. SaveEntry relies on
''' form5's menu items setting the texts that a new entry takes before Form6 stores it. Queued
''' replies from Answer and the recorded Dialogs let tests answer and check the messages.
''' </summary>
Public Class WomenAgendaTests
    Inherits ProgramTest

    Private Sub OpenAgenda()
        LogIn()
        Click(Forms.form5.PictureBox1)
    End Sub

    ' After "Hoy menstrué" and a mood, a new entry with a note is saved.
    Private Sub SaveEntry()
        Click(Forms.form5.HoyMenstruéToolStripMenuItem)
        Click(Forms.form5.SociableToolStripMenuItem)
        ' PictureBox3 starts the new entry and takes the menu choices made just before; Label15
        ' then stores it.
        Click(Forms.Form6.PictureBox3)
        Forms.Form6.TextBox5.Text = "Hoy me siento bien"
        Click(Forms.Form6.Label15)
    End Sub

    <Fact> Sub IconOpensTheAgendaAsTheOneInUse()
        OpenAgenda()
        Assert.True(Forms.Form6.Visible)
        Assert.True(Forms.Form6.CheckBox1.Checked)
        Assert.False(Forms.Form1.CheckBox1.Checked OrElse Forms.Form3.CheckBox1.Checked OrElse Forms.frmEdito1.CheckBox1.Checked)
    End Sub

    <Fact> Sub EntryAfterHoyMenstrueKeepsTheMonthAndMarks()
        OpenAgenda()
        SaveEntry()
        ' Dropping the default instance makes the next icon click build a new Form6, so the boxes
        ' below are filled from saved data, not left over.
        Forms.Form6 = Nothing
        Click(Forms.form5.PictureBox1)
        With Forms.Form6
            Click(.Label9)
            Assert.Equal(CStr(Month(Today)), .TextBox6.Text)
            Assert.Equal("Menstruasté Hoy...", .TextBox7.Text)
            Assert.Equal("Estas sociable", .Text7.Text)
            Assert.Equal("Hoy me siento bien", .TextBox5.Text)
        End With
    End Sub

    <Fact> Sub EntryDatedOnTheCalendarIsFoundByItsMonth()
        OpenAgenda()
        For Each Day As Integer In {20, 27}
            Click(Forms.Form6.PictureBox3)
            ' Each entry is dated on the calendar instead of today, and both days fall in month
            ' 11.
            PickDate(Forms.form5.MonthCalendar2, New Date(2026, 11, Day))
            Click(Forms.Form6.Label15)
        Next
        ' The reply is typed into the dialog's text box as the month to search, and the two rows
        ' dated in month 11 give the count of 2.
        Answer("11")
        Click(Forms.Form6.PictureBox2)
        Assert.Contains(" Menstruaste este día =  2", Dialogs)
        Assert.Contains(" 2º Dia encontrado: 11", Dialogs)
        ' No row is dated in month 6, so the last dialog reports that nothing was found.
        Answer("6")
        Click(Forms.Form6.PictureBox2)
        Assert.Equal("El Dia no fué encontrado.", Dialogs.Last())
    End Sub

    <Fact> Sub CalendarFindsTheEntryByItsDate()
        OpenAgenda()
        SaveEntry()
        SaveEntry()
        Click(Forms.Form6.PictureBox4)
        Assert.True(Forms.form5.MonthCalendar1.Visible)
        ' Picking today finds the two entries saved just before, so the count dialog reports 2.
        PickDate(Forms.form5.MonthCalendar1, Today)
        Assert.Contains("Apresentou total de Nomes ou Dias =  2", Dialogs)
        Assert.Equal("Hoy me siento bien", Forms.Form6.TextBox5.Text)
    End Sub

    <Fact> Sub NewEntryOnAWaningFullMoonTellsItsTexts()
        OpenAgenda()
        ' Setting the moon label by hand picks the waning full moon case without waiting for that
        ' phase.
        Forms.form5.Label14.Text = "Luna llena camino a menguante"
        Click(Forms.form5.HoyMenstruéToolStripMenuItem)
        Click(Forms.Form6.PictureBox3)
        Assert.Equal("hecho en visual 10", Forms.Form6.Text3.Text)
    End Sub

    <Fact> Sub PagingStaysOnRealRowsAtBothEnds()
        OpenAgenda()
        SaveEntry()
        With Forms.Form6
            Click(.Label11)
            ' Stepping back from the first row must stay on it, the row whose TextBox7 holds No
            ' borrar.
            Click(.Label13)
            Assert.Equal("No borrar", .TextBox7.Text)
            Click(.Label9)
            Click(.Label12)
            Assert.Equal("Hoy me siento bien", .TextBox5.Text)
            Click(.Label13)
            Assert.Equal("No borrar", .TextBox7.Text)
            ' With two rows, stepping forward from the first reaches the saved entry.
            Click(.Label12)
            Assert.Equal("Menstruasté Hoy...", .TextBox7.Text)
        End With
    End Sub

    <Fact> Sub DeletesAnEntryButNeverTheFirst()
        OpenAgenda()
        SaveEntry()
        With Forms.Form6
            Click(.Label9)
            Answer("Yes")
            ' The reply Yes confirms this delete; the second click lands on the first row, raises
            ' no dialog and leaves Dialogs with one text.
            Click(.Label16)
            Assert.Equal("No borrar", .TextBox7.Text)
            Click(.Label16)
            Assert.Single(Dialogs)
            Click(.Label9)
            Assert.Equal("No borrar", .TextBox7.Text)
        End With
    End Sub

    <Fact> Sub PrintsTheElevenBoxes()
        OpenAgenda()
        SaveEntry()
        Dim Page As String = Printed(Forms.Form6.Label4)
        Dim Lines() As String = Page.Split({Environment.NewLine}, StringSplitOptions.None)
        ' Printed captures the page, so eleven lines ending in a newline split into twelve pieces,
        ' the last one empty.
        Assert.Equal(12, Lines.Length)
        Assert.Equal("Estas sociable", Lines(5))
        Assert.Equal("Hoy me siento bien", Lines(10))
    End Sub

    <Fact> Sub NameIsSavedAndGreeted()
        OpenAgenda()
        Click(Forms.Form6.PictureBox3)
        Enter(Forms.Form6.TextBox1, "Luna")
        ' The name file is read from the current folder, which is the test's temp folder.
        Assert.Equal("Luna", File.ReadAllLines("nombre.Age")(0))
        Assert.Equal("Hola, todo lo mejor para vos ", Forms.Form6.Label8.Text)
    End Sub

    ' Going home while the hint's pink frame shows leaves the icon in front of the frame, where its clicks reach it.
    <Fact> Sub IconStaysInFrontOfItsFrameAfterGoingHome()
        LogIn()
        With Forms.form5
            ' Both ticks are raised directly, so the hint's frame shows without waiting for the
            ' timers.
            Raise(.Timer1, "Tick", EventArgs.Empty)
            Raise(.Timer2, "Tick", EventArgs.Empty)
            Click(.PictureBox1)
            Click(.mnuCiclo)
            ' ControlHit asks the X server which window is on top, so this checks real stacking,
            ' not only the Visible flags.
            Assert.Same(.PictureBox1, ControlHit(.PictureBox1))
        End With
    End Sub
End Class
