Public Class ActivitiesAgendaTests
    Inherits ProgramTest

    <Fact> Sub DatedActivityIsFoundByThatDateOnly()
        LogIn()
        Click(Forms.form5.PictureBox11)
        With Forms.Form1
            Assert.True(.Visible)
            Click(.PictureBox3)
            Assert.True(Forms.form5.MonthCalendar5.Visible)
            PickDate(Forms.form5.MonthCalendar5, New Date(2026, 12, 18))
            .Text2.Text = "Yoga"
            Click(.Label15)
            Click(.PictureBox4)
            PickDate(Forms.form5.MonthCalendar6, New Date(2026, 12, 18))
            Assert.Contains("Presentó un total de Fechas =  1", Dialogs)
            Assert.Equal("Yoga", .Text2.Text)
            PickDate(Forms.form5.MonthCalendar6, New Date(2026, 12, 19))
            Assert.Equal("Fecha no encontrada.", Dialogs.Last())
        End With
    End Sub
End Class
