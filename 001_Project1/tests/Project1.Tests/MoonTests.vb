''' <summary>
''' Checks that form5's moon panel, opened by PictureBox2, names the phase for a day that is either
''' typed as day, month and year or picked on MonthCalendar4.
''' </summary>
Public Class MoonTests
    Inherits ProgramTest

    <Fact> Sub TypedDateGivesItsPhase()
        LogIn()
        With Forms.form5
            Click(.PictureBox2)
            Assert.True(.MonthCalendar4.Visible)
            ' Leaving the year box while it is empty must not fail. Letters are refused in the day
            ' box, and a day over 31 brings a single warning.
            Leave(.TextBox3)
            Assert.False(Press(.TextBox1, "a"c))
            Enter(.TextBox1, "32")
            Assert.Equal("Colocá un día del més", Dialogs.Single())
            Enter(.TextBox1, "6")
            Enter(.TextBox2, "8")
            Enter(.TextBox3, "2015")
            ' Leaving the year box starts the phase lookup, and the result shows in Label6.
            Leave(.TextBox3)
            Assert.Equal("Luna Menguante", .Label6.Text)
            Enter(.TextBox1, "31")
            Enter(.TextBox2, "12")
            Enter(.TextBox3, "2022")
            Leave(.TextBox3)
            Assert.Equal("Luna Crescient", .Label6.Text)
        End With
    End Sub

    <Fact> Sub CalendarDayGivesItsPhase()
        LogIn()
        With Forms.form5
            Click(.PictureBox2)
            PickDate(.MonthCalendar4, New Date(2015, 8, 6))
            Assert.Equal("Luna Menguante", .Label6.Text)
            ' A calendar pick writes the phase to both Label6 and the hint label Label1.
            Assert.Equal("Luna Menguante", .Label1.Text)
        End With
    End Sub
End Class
