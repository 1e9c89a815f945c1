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
            Click(Forms.form5.PictureBox11)
            Assert.True(.Text2.Enabled AndAlso .Text3.Enabled)
            .Text2.Text = "Pilates"
            Click(.Label15)
            Click(.PictureBox4)
            PickDate(Forms.form5.MonthCalendar6, New Date(2026, 12, 18))
            Assert.Contains("Presentó un total de Fechas =  1", Dialogs)
            Assert.StartsWith(" 1º Fecha encontrada: 18/12/2026", Dialogs.Last())
            Assert.Equal("Yoga", .Text2.Text)
            PickDate(Forms.form5.MonthCalendar6, Today)
            Assert.Equal("Pilates", .Text2.Text)
            PickDate(Forms.form5.MonthCalendar6, New Date(2026, 12, 19))
            Assert.Equal("Fecha no encontrada.", Dialogs.Last())
        End With
    End Sub
End Class
