''' <summary>
''' Checks the lock screen on form5 shown by Form2. The tests cover the first run storing a password
''' in senha.Age and a secret name in olvido.Age, a wrong password keeping the menus disabled, the
''' secret name revealing a forgotten password, and a changed password being saved. Each test seeds
''' or deletes the .Age files in the working folder first to choose which path the form takes. Input
''' goes through TextBox4 for a new password, TextBox5 for the check, TextBox6 for the secret name
''' and TextBox7 for the name when the password is forgotten.
''' </summary>
Public Class PasswordTests
    Inherits ProgramTest

    <Fact> Sub FirstRunSavesPasswordAndSecretNameThenUnlocks()
        Forms.Form2.Show()
        With Forms.form5
            ' An empty new password is refused with exactly one prompt.
            Enter(.TextBox4, "")
            Assert.Equal("Colocá tu contraseña...", Dialogs.Single())
            Enter(.TextBox4, "luna1")
            ' The password is written as the file's first line as soon as it is entered, before
            ' the confirmation.
            Assert.Equal("luna1", File.ReadAllLines("senha.Age")(0))
            Enter(.TextBox5, "luna1")
            ' A matching confirmation moves focus to the secret-name box.
            Assert.Same(.TextBox6, .ActiveControl)
            Enter(.TextBox6, "Selene")
            Assert.Equal("Selene", File.ReadAllLines("olvido.Age")(0))
            ' Once the name is saved the menus and icons turn on and all three entry boxes hide.
            Assert.True(.mnuCiclo.Enabled AndAlso .mnuOp.Enabled AndAlso .PictureBox1.Enabled)
            Assert.True(.PictureBox1.Visible AndAlso .PictureBox10.Visible AndAlso .PictureBox11.Visible)
            Assert.False(.TextBox4.Visible OrElse .TextBox5.Visible OrElse .TextBox6.Visible)
        End With
    End Sub

    <Fact> Sub WrongPasswordStaysLockedRightOneUnlocks()
        File.WriteAllText("senha.Age", "luna1" & vbCrLf)
        Forms.Form2.Show()
        With Forms.form5
            Enter(.TextBox5, "sol")
            Assert.Equal("Contraseña equivocada...", .Label1.Text)
            Assert.False(.mnuCiclo.Enabled OrElse .PictureBox1.Enabled)
            ' Focus returns to TextBox5 so the second try is typed into it.
            .TextBox5.Focus()
            Enter(.TextBox5, "luna1")
            ' The right password also enables Form3.
            Assert.True(.mnuCiclo.Enabled AndAlso .PictureBox1.Visible AndAlso Forms.Form3.Enabled)
        End With
    End Sub

    <Fact> Sub SecretNameShowsTheForgottenPassword()
        File.WriteAllText("senha.Age", "luna1" & vbCrLf)
        File.WriteAllText("olvido.Age", "Selene" & vbCrLf)
        Forms.Form2.Show()
        With Forms.form5
            ' Button1 shows the name box. A wrong name keeps the password box hidden, while the
            ' saved name shows the stored password in TextBox4.
            Click(.Button1)
            Assert.True(.TextBox7.Visible)
            Enter(.TextBox7, "Artemisa")
            Assert.Equal("Nombre equivocado...", .Label1.Text)
            Assert.False(.TextBox4.Visible)
            .TextBox7.Focus()
            Enter(.TextBox7, "Selene")
            Assert.True(.TextBox4.Visible)
            Assert.Equal("luna1", .TextBox4.Text)
        End With
    End Sub

    <Fact> Sub ForgottenPasswordNeedsASavedSecretName()
        File.WriteAllText("senha.Age", "luna1" & vbCrLf)
        ' Without olvido.Age, Button1 leaves the password box up and the name box hidden.
        File.Delete("olvido.Age")
        Forms.Form2.Show()
        Click(Forms.form5.Button1)
        Assert.True(Forms.form5.TextBox5.Visible)
        Assert.False(Forms.form5.TextBox7.Visible)
    End Sub

    <Fact> Sub ChangedPasswordIsSavedAndUnlocks()
        LogIn()
        With Forms.form5
            ' Label15 starts a password change. The menus stay disabled and the icons hidden until
            ' a new password, its check and a secret name are entered.
            Click(.Label15)
            Assert.Equal("Anotá una contraseña, y ENTER", .Label1.Text)
            Assert.False(.mnuCiclo.Enabled OrElse .PictureBox1.Visible)
            Enter(.TextBox4, "sol22")
            Assert.Equal("sol22", File.ReadAllLines("senha.Age")(0))
            Enter(.TextBox5, "sol22")
            Enter(.TextBox6, "Selene")
            Assert.True(.mnuCiclo.Enabled AndAlso .PictureBox1.Visible)
        End With
    End Sub
End Class
