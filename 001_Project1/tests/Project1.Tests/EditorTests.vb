''' <summary>
''' Exercises the text editor frmEdito1, reached from the home form's PictureBox4 after logging in.
''' The tests cover open, save-as, print, font and colour choices, and the way back to the agenda.
''' Replies to dialogs are given with Answer before the click that asks for them. Files are read and
''' written under the test Folder.
''' </summary>
Public Class EditorTests
    Inherits ProgramTest

    Private Sub OpenEditor()
        LogIn()
        Click(Forms.form5.PictureBox4)
        Assert.True(Forms.frmEdito1.Visible)
    End Sub

    <Fact> Sub OpensAPoemFile()
        File.WriteAllLines(Path.Combine(Folder, "luna.agn"), {"Luna de miel", "luna de hiel"})
        OpenEditor()
        ' The path is answered before Label5 opens the file. The caption becomes the file name
        ' without its extension, and each line ends with CRLF.
        Answer(Path.Combine(Folder, "luna.agn"))
        Click(Forms.frmEdito1.Label5)
        Assert.Equal("luna", Forms.frmEdito1.Text)
        Assert.Equal("Luna de miel" & vbCrLf & "luna de hiel" & vbCrLf, Forms.frmEdito1.txtEdit.Text)
        Forms.frmEdito1.txtEdit.Text = "Luna nueva"
        ' Declining to save the edited text and then cancelling the open dialog leaves the edited
        ' text in place.
        Answer("No", "Cancel")
        Click(Forms.frmEdito1.Label5)
        Assert.Equal("Luna nueva", Forms.frmEdito1.txtEdit.Text)
    End Sub

    <Fact> Sub SavesThePoemAs()
        OpenEditor()
        Forms.frmEdito1.txtEdit.Text = "Poema de luna"
        Answer(Path.Combine(Folder, "poema.agn"))
        Click(Forms.frmEdito1.Label2)
        Assert.Equal("Poema de luna", File.ReadAllLines(Path.Combine(Folder, "poema.agn"))(0))
        Forms.frmEdito1.txtEdit.Text = "Otro poema"
        ' Cancelling save-as leaves the earlier file contents unchanged.
        Answer("Cancel")
        Click(Forms.frmEdito1.Label2)
        Assert.Equal("Poema de luna", File.ReadAllLines(Path.Combine(Folder, "poema.agn"))(0))
        ' A directory named like the target makes the write fail, and the editor reports this in
        ' an error dialog.
        Directory.CreateDirectory(Path.Combine(Folder, "cuaderno.agn"))
        Answer(Path.Combine(Folder, "cuaderno.agn"))
        Click(Forms.frmEdito1.Label2)
        Assert.Equal("Ha ocurrido un error!", Dialogs.Last())
    End Sub

    <Fact> Sub PrintsAndTakesFontAndColours()
        OpenEditor()
        With Forms.frmEdito1
            .txtEdit.Text = "Poema de luna"
            ' The printed output for Label3 is the body followed by one newline.
            Assert.Equal("Poema de luna" & Environment.NewLine, Printed(.Label3))
            Click(.Label9)
            ' With the two Cancel replies given, the first Label10 and Label11 clicks leave both
            ' colours away from red. Only the repeated clicks end with a red background and red
            ' text.
            Answer("Cancel", "Cancel")
            Click(.Label10)
            Click(.Label11)
            Assert.NotEqual(Color.Red.ToArgb(), .txtEdit.BackColor.ToArgb())
            Assert.NotEqual(Color.Red.ToArgb(), .txtEdit.ForeColor.ToArgb())
            Click(.Label10)
            Click(.Label11)
            Assert.Equal(Color.Red.ToArgb(), .txtEdit.BackColor.ToArgb())
            Assert.Equal(Color.Red.ToArgb(), .txtEdit.ForeColor.ToArgb())
        End With
    End Sub

    <Fact> Sub SendsThroughTheShellAndGoesBackToTheAgenda()
        OpenEditor()
        ' The form is held in a local so that the disposed instance itself is checked after Label1
        ' closes it and Form6 shows.
        Dim Editor As Form = Forms.frmEdito1
        Click(Forms.frmEdito1.Label4)
        Click(Forms.frmEdito1.Label1)
        Assert.True(Editor.IsDisposed)
        Assert.True(Forms.Form6.Visible)
    End Sub
End Class
