''' <summary>
''' Shows the main form without logging in and checks that its child login form asks for a new
''' password, has focus in that box and shows a moon label.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact> Sub FirstRunAsksForAPasswordUnderTodaysMoon()
        Forms.Form2.Show()
        Assert.True(Forms.form5.Visible)
        Assert.Same(Forms.Form2, Forms.form5.MdiParent)
        Assert.Equal("Anotá una contraseña, y ENTER", Forms.form5.Label1.Text)
        Assert.True(Forms.form5.TextBox4.Visible)
        Assert.Same(Forms.form5.TextBox4, Forms.form5.ActiveControl)
        Assert.StartsWith("Luna", Forms.form5.Label14.Text)
    End Sub
End Class
