''' <summary>
''' Checks the people agenda Form3, opened from form5's PictureBox10, which keeps its entries in
''' Agenda.mdb under AppFolder. SavePerson fills every field with fixed values plus a given name and
''' meeting text, then saves with Label15. The tests page through entries with labels, search by
''' name or meeting day, delete with Label16, report a failed save and print. Setting Forms.Form3 to
''' Nothing makes the next icon click open a fresh form, so what was kept in the store is what gets
''' checked.
''' </summary>
Public Class PeopleAgendaTests
    Inherits ProgramTest

    ' Opens the people agenda on a new entry and saves one person.
    Private Sub SavePerson(ByVal Name As String, ByVal Meeting As String)
        Click(Forms.form5.PictureBox10)
        With Forms.Form3
            .Text1.Text = Name
            .Text2.Text = "4444-5555"
            .Text3.Text = "Sarmiento 123"
            .Text5.Text = "Rosario"
            .Text6.Text = "Santa Fe"
            .Text7.Text = "luna@correo.ar"
            .Text9.Text = "20123456"
            .TextBox2.Text = Meeting
            Click(.Label15)
        End With
    End Sub

    <Fact> Sub SavedPeopleAreKeptAndPaged()
        LogIn()
        Click(Forms.form5.PictureBox10)
        Assert.True(Forms.Form3.Visible AndAlso Forms.Form3.Label15.Enabled)
        SavePerson("Pedro", "15/12/2026 café")
        ' A single space stands for no meeting.
        SavePerson("Pablo", " ")
        Forms.Form3 = Nothing
        Click(Forms.form5.PictureBox10)
        With Forms.Form3
            ' Label11 followed by Label13 runs past the end to a blank record. Label9 followed by
            ' Label12 shows the second person saved, and Label13 then shows the first.
            Click(.Label11)
            Click(.Label13)
            Assert.Equal("", .Text1.Text.Trim())
            Click(.Label9)
            Click(.Label12)
            Assert.Equal("Pablo", .Text1.Text)
            Click(.Label13)
            Assert.Equal("Pedro", .Text1.Text)
        End With
    End Sub

    <Fact> Sub SearchByNameCountsAndShowsEachMatch()
        LogIn()
        SavePerson("Pedro", " ")
        SavePerson("Pablo", " ")
        ' The search text matches both names. The count dialog comes first, and each match gets
        ' its own numbered dialog in the reverse of the order they were saved.
        Answer("P")
        Click(Forms.Form3.Label14)
        Assert.Contains("Presento un total de Nombres =  2", Dialogs)
        Assert.Contains(" 1º Nome ou Dia encontrado: Pablo", Dialogs)
        Assert.Contains(" 2º Nome ou Dia encontrado: Pedro", Dialogs)
        ' A name with no match ends on the not-found dialog.
        Answer("Zulema")
        Click(Forms.Form3.Label14)
        Assert.Equal("Nome ou Dia não encontrado.", Dialogs.Last())
    End Sub

    <Fact> Sub CalendarFindsByMeetingDate()
        LogIn()
        SavePerson("Pedro", "15/12/2026 café")
        SavePerson("Pablo", "20/12/2026 cine")
        SavePerson("Paula", "15/11/2026 yoga")
        ' PictureBox4 opens form5's MonthCalendar3. The matching meeting is announced as the
        ' second find, and the form then shows its person.
        Click(Forms.Form3.PictureBox4)
        PickDate(Forms.form5.MonthCalendar3, New Date(2026, 12, 15))
        Assert.Contains(" 2º Nome ou Dia encontrado: 15/12/2026 café", Dialogs)
        Assert.Equal("Pedro", Forms.Form3.Text1.Text)
    End Sub

    <Fact> Sub DeletesTheOneShown()
        LogIn()
        SavePerson("Pedro", " ")
        SavePerson("Pablo", " ")
        With Forms.Form3
            ' Deleting removes the record on screen. The form then shows the remaining person, and
            ' stepping on gives a blank record.
            Click(.Label9)
            Click(.Label13)
            Answer("Yes")
            Click(.Label16)
            Assert.Equal("Pablo", .Text1.Text)
            Click(.Label13)
            Assert.Equal("", .Text1.Text.Trim())
        End With
    End Sub

    <Fact> Sub OpensAfterTheLastPersonIsDeleted()
        LogIn()
        ' Deleting the only shown record must still let a fresh Form3 open afterwards.
        Click(Forms.form5.PictureBox10)
        Click(Forms.Form3.Label9)
        Answer("Yes")
        Click(Forms.Form3.Label16)
        Forms.Form3 = Nothing
        Click(Forms.form5.PictureBox10)
        Assert.True(Forms.Form3.Visible)
    End Sub

    <Fact> Sub SaveThatFailsIsTold()
        LogIn()
        Click(Forms.form5.PictureBox10)
        Forms.Form3.Text1.Text = "Pedro"
        ' Holding Agenda.mdb open with no sharing makes the save fail, and exactly one error
        ' dialog is expected.
        Using Locked As New FileStream(Path.Combine(AppFolder, "Agenda.mdb"), FileMode.Open, FileAccess.Read, FileShare.None)
            Click(Forms.Form3.Label15)
        End Using
        Assert.Equal("Ha ocurrido un error!", Dialogs.Single())
    End Sub

    <Fact> Sub PrintsSevenFieldsWithoutPirulon()
        LogIn()
        SavePerson("Pedro", "15/12/2026 café")
        ' The printout has the seven filled fields, one per line, ending in a newline that leaves
        ' an empty last piece. The meeting text is not among them.
        Dim Page As String = Printed(Forms.Form3.Label4)
        Assert.Equal({"Pedro", "4444-5555", "Sarmiento 123", "Rosario", "Santa Fe", "luna@correo.ar", "20123456", ""},
                     Page.Split({Environment.NewLine}, StringSplitOptions.None))
    End Sub
End Class
