''' <summary>
''' Drives the activities agenda Form1, which opens from the home form's PictureBox11 after logging
''' in, by picking days on form5's calendars and clicking Form1's labels. It then checks the dialogs
''' and field states that follow. Two activities are saved on one chosen day and one with no day
''' picked. A search for the chosen day must therefore count exactly two, which shows the search
''' goes by date alone and not by text.
''' </summary>
Public Class ActivitiesAgendaTests
    Inherits ProgramTest

    <Fact> Sub EachActivityIsFoundByItsDateOnly()
        LogIn()
        Click(Forms.form5.PictureBox11)
        With Forms.Form1
            Assert.True(.Visible)
            Click(.PictureBox3)
            Assert.True(Forms.form5.MonthCalendar5.Visible)
            PickDate(Forms.form5.MonthCalendar5, New Date(2026, 12, 18))
            .Text2.Text = "Yoga"
            Click(.Label15)
            ' Reopening from the home icon leaves both fields editable. This activity is saved
            ' without a calendar pick, and the later check on today finds it.
            Click(Forms.form5.PictureBox11)
            Assert.True(.Text2.Enabled AndAlso .Text3.Enabled)
            .Text2.Text = "Pilates"
            Click(.Label15)
            Click(.PictureBox3)
            PickDate(Forms.form5.MonthCalendar5, New Date(2026, 12, 18))
            .Text2.Text = "Tango"
            Click(.Label15)
            Click(.PictureBox4)
            PickDate(Forms.form5.MonthCalendar6, New Date(2026, 12, 18))
            ' Two of the three saves share the searched day, so the count dialog reports 2 and the
            ' last dialog names the second match.
            Assert.Contains("Presentó un total de Fechas =  2", Dialogs)
            Assert.StartsWith(" 2º Fecha encontrada: 18/12/2026", Dialogs.Last())
            PickDate(Forms.form5.MonthCalendar6, Today)
            Assert.Equal("Pilates", .Text2.Text)
            ' A day with no saved activity ends on the not-found dialog.
            PickDate(Forms.form5.MonthCalendar6, New Date(2026, 12, 19))
            Assert.Equal("Fecha no encontrada.", Dialogs.Last())
        End With
    End Sub

    <Fact> Sub LeavingANewActivityUnsavedDisablesSaving()
        LogIn()
        Click(Forms.form5.PictureBox11)
        With Forms.Form1
            Click(.PictureBox3)
            ' After Label13 leaves a new entry unsaved, saving stays disabled. Starting another
            ' entry and going to search with PictureBox4 keeps it disabled too.
            Click(.Label13)
            Assert.False(.Label15.Enabled)
            Click(.PictureBox3)
            Click(.PictureBox4)
            Assert.False(.Label15.Enabled)
        End With
    End Sub

    <Fact> Sub OpensWithNoNameSavedAndAfterTheLastActivityIsDeleted()
        ' With no saved name file the agenda shows the name prompt. After the only activity is
        ' deleted, a fresh Form1 must still open.
        File.Delete("nombre.Age")
        LogIn()
        Click(Forms.form5.PictureBox11)
        Assert.Equal("Tu nombre y Enter -->", Forms.Form1.Label8.Text)
        Click(Forms.Form1.Label9)
        Answer("Yes")
        Click(Forms.Form1.Label16)
        ' Clearing the reference makes the next icon click work on a newly created Form1, so the
        ' reload from the emptied store is what gets checked.
        Forms.Form1 = Nothing
        Click(Forms.form5.PictureBox11)
        Assert.True(Forms.Form1.Visible)
    End Sub
End Class
