''' <summary>
''' Checks form5's mark menus after logging in. Within each group of menu items only one stays
''' checked, and the label tied to the group shows the checked item's text. Mark clicks two items of
''' one group in turn and asserts the whole outcome. Label13 then clears every mark at once.
''' </summary>
Public Class MarksTests
    Inherits ProgramTest

    ' Clicks two marks of a group: the second stays checked alone and its label shows it.
    Private Sub Mark(ByVal First As ToolStripMenuItem, ByVal Second As ToolStripMenuItem, ByVal Shown As Label, ByVal Text As String)
        Click(First)
        Click(Second)
        Assert.False(First.Checked)
        Assert.True(Second.Checked)
        Assert.True(Shown.Visible)
        Assert.Equal(Text, Shown.Text)
    End Sub

    <Fact> Sub CycleStageIsCheckedAloneAndShown()
        LogIn()
        With Forms.form5
            ' The second call starts by clicking the item the first call left checked.
            Mark(.DíasDeMenstruaciónToolStripMenuItem, .HoyMenstruéToolStripMenuItem, .Label3, "Menstruasté Hoy...")
            Mark(.HoyMenstruéToolStripMenuItem, .TiempoDeEmbarazoToolStripMenuItem, .Label3, "Tiempo de embarazo")
        End With
    End Sub

    <Fact> Sub HowYouAreIsOnePerGroup()
        LogIn()
        With Forms.form5
            ' mnuOp is expected on the main strip rather than in the overflow.
            Assert.Equal(ToolStripItemPlacement.Main, .mnuOp.Placement)
            Mark(.DinámicoToolStripMenuItem, .SociableToolStripMenuItem, .Label2, "Estas sociable")
            Mark(.TranquilidadToolStripMenuItem, .IntuicionToolStripMenuItem, .Label8, "Estoy con intuición")
            Mark(.FatigaToolStripMenuItem, .CambiosFisicosToolStripMenuItem, .Label5, "Siento cambios físicos")
            Mark(.TranquiloToolStripMenuItem, .IntranquiloToolStripMenuItem, .Label10, "Sueño Intranquilo")
            Mark(.ActivaToolStripMenuItem, .CariñosaToolStripMenuItem, .Label7, "Cariñosa")
            ' The expected text keeps its leading space, just as the label shows it.
            Mark(.RecurrentesToolStripMenuItem, .MiedosToolStripMenuItem, .Label9, " Miedos")
            Mark(.CreatividadToolStripMenuItem, .ConfianzaToolStripMenuItem, .Label11, "Confianza")
        End With
    End Sub

    <Fact> Sub ClearingHidesEveryMark()
        LogIn()
        With Forms.form5
            ' Marks from three groups make Label13 appear. Clicking it unchecks the items and
            ' hides every mark label, Label13 included.
            Click(.HoyMenstruéToolStripMenuItem)
            Click(.DinámicoToolStripMenuItem)
            Click(.FatigaToolStripMenuItem)
            Assert.True(.Label13.Visible)
            Click(.Label13)
            Assert.False(.HoyMenstruéToolStripMenuItem.Checked OrElse .DinámicoToolStripMenuItem.Checked)
            Assert.False(.Label2.Visible OrElse .Label3.Visible OrElse .Label5.Visible OrElse .Label13.Visible)
        End With
    End Sub
End Class
