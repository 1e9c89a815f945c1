' Runs the main form's menus, hint timers and date searches for a personal agenda. Three groups of
' check menu items act like option groups. Each group writes its choice into Label9, Label11 or
' Label10 and shows Label13, and clicking Label13 clears those choices along with other menu items
' and the active editor's text. Timer1 starts a hint cycle in which Timer2 and Timer3 keep handing
' control to each other until mnuOp_Click or Label15_Click stops all three. Calendar selections
' either run DAO searches on the Agenda_Eletronica table through the recordsets held by Form6 or
' Form3, or pre-fill Form6 for a new entry, and several handlers switch which companion form is
' visible.
Option Strict Off
Option Explicit On

Partial Public Class form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One of eight items in the Label9 group; PofeicosOPsiquicos, AnimalesDeIndoleMágico, Miedos
    ''' and ConFamiliares are handled below the same way. If the item reads as checked on entry, the
    ''' other seven are cleared, so only this one stays checked. If it does not, it is set back to
    ''' checked and the others keep their state. Either way Label9 names the choice and Label13
    ''' appears, offering the reset in Label13_Click.
    ''' </summary>
    Private Sub RecurrentesToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RecurrentesToolStripMenuItem.Click

        If RecurrentesToolStripMenuItem.Checked = True Then

            RelacionesSexualesToolStripMenuItem.Checked = False
            InteraccionConHombreMujeresToolStripMenuItem.Checked = False
            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = False
            PofeicosOPsiquicosToolStripMenuItem.Checked = False
            ColoresiNtensosToolStripMenuItem.Checked = False
            MiedosToolStripMenuItem.Checked = False
            ConFamiliaresToolStripMenuItem.Checked = False

        Else

            RecurrentesToolStripMenuItem.Checked = True

        End If
        Label9.Visible = True
        Label9.Text = "Recurrentes"
        Label13.Visible = True

    End Sub
    ''' <summary>
    ''' Same option-group pattern as RecurrentesToolStripMenuItem_Click; only the cleared list and
    ''' the Label9 text differ, and this text starts with a space.
    ''' </summary>
    Private Sub PofeicosOPsiquicosToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PofeicosOPsiquicosToolStripMenuItem.Click

        If PofeicosOPsiquicosToolStripMenuItem.Checked = True Then

            RelacionesSexualesToolStripMenuItem.Checked = False
            InteraccionConHombreMujeresToolStripMenuItem.Checked = False
            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = False
            RecurrentesToolStripMenuItem.Checked = False
            ColoresiNtensosToolStripMenuItem.Checked = False
            MiedosToolStripMenuItem.Checked = False
            ConFamiliaresToolStripMenuItem.Checked = False

        Else

            PofeicosOPsiquicosToolStripMenuItem.Checked = True

        End If
        Label9.Visible = True
        Label9.Text = " Profeticos o Psiquicos"
        Label13.Visible = True


    End Sub
    ''' <summary>
    ''' Same option-group pattern: the seven other Label9 items are cleared when this one reads
    ''' checked on entry.
    ''' </summary>
    Private Sub AnimalesDeIndoleMágicoToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AnimalesDeIndoleMágicoToolStripMenuItem.Click

        If AnimalesDeIndoleMágicoToolStripMenuItem.Checked = True Then

            RelacionesSexualesToolStripMenuItem.Checked = False
            InteraccionConHombreMujeresToolStripMenuItem.Checked = False
            RecurrentesToolStripMenuItem.Checked = False
            ColoresiNtensosToolStripMenuItem.Checked = False
            PofeicosOPsiquicosToolStripMenuItem.Checked = False
            MiedosToolStripMenuItem.Checked = False
            ConFamiliaresToolStripMenuItem.Checked = False

        Else

            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = True

        End If
        Label9.Visible = True
        Label9.Text = " Animales Mágicos"
        Label13.Visible = True
    End Sub

    ''' <summary>
    ''' Same option-group pattern, with its own Label9 text.
    ''' </summary>
    Private Sub MiedosToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MiedosToolStripMenuItem.Click

        If MiedosToolStripMenuItem.Checked = True Then

            RelacionesSexualesToolStripMenuItem.Checked = False
            InteraccionConHombreMujeresToolStripMenuItem.Checked = False
            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = False
            RecurrentesToolStripMenuItem.Checked = False
            ColoresiNtensosToolStripMenuItem.Checked = False
            PofeicosOPsiquicosToolStripMenuItem.Checked = False
            ConFamiliaresToolStripMenuItem.Checked = False

        Else

            MiedosToolStripMenuItem.Checked = True

        End If
        Label9.Visible = True
        Label9.Text = " Miedos"
        Label13.Visible = True
    End Sub

    ''' <summary>
    ''' Same option-group pattern, last of the five shown handlers for the Label9 group.
    ''' </summary>
    Private Sub ConFamiliaresToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ConFamiliaresToolStripMenuItem.Click

        If ConFamiliaresToolStripMenuItem.Checked = True Then
            RelacionesSexualesToolStripMenuItem.Checked = False
            InteraccionConHombreMujeresToolStripMenuItem.Checked = False
            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = False
            RecurrentesToolStripMenuItem.Checked = False
            ColoresiNtensosToolStripMenuItem.Checked = False
            PofeicosOPsiquicosToolStripMenuItem.Checked = False
            MiedosToolStripMenuItem.Checked = False

        Else

            ConFamiliaresToolStripMenuItem.Checked = True

        End If

        Label9.Visible = True
        Label9.Text = " Con familiares"
        Label13.Visible = True


    End Sub

    ''' <summary>
    ''' First step of the hint cycle: it writes the cycle-and-mood prompt, tints both menus
    ''' PeachPuff and hides PictureBox3. It then hands over to Timer2 by disabling itself, so it
    ''' fires only once each time it is enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        ' Label1 is also moved and rewritten by Label15_Click and TextBox7_MouseMove, and blanked
        ' by form5_MouseMove, so a moving mouse can clear this hint until the next tick.
        Label1.Top = 20
        Label1.Text = "Si querés anotá tu Ciclo Menstrual y tu estado de ánimo en 'Como estas ?'"
        mnuCiclo.BackColor = System.Drawing.Color.PeachPuff
        mnuOp.BackColor = System.Drawing.Color.PeachPuff
        PictureBox3.Visible = False
        PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        PictureBox3.BackColor = System.Drawing.Color.White
        Timer1.Enabled = False
        Timer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Second step: it shows the follow-up prompt, returns the menus to white and reveals
    ''' PictureBox3 with a pink, bordered look. Enabling Timer3 and disabling itself makes the
    ''' timers alternate Timer2, Timer3, Timer2, and so on. Within this form only mnuOp_Click and
    ''' Label15_Click stop all of them.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick

        Label1.Text = "Despues mira los reultados haciendo Click en el Icono de  abajo..."
        mnuCiclo.BackColor = System.Drawing.Color.White
        mnuOp.BackColor = System.Drawing.Color.White
        PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        PictureBox3.BackColor = System.Drawing.Color.HotPink
        PictureBox3.Visible = True
        ' Timer1 is cleared here as well, so after the first round only Timer2 and Timer3 take
        ' part in the cycle.
        Timer1.Enabled = False
        Timer3.Enabled = True
        Timer2.Enabled = False

    End Sub

    ''' <summary>
    ''' Leaves the hint cycle and the calendar views and switches to Form7. All three timers stop,
    ''' so the menu tints and PictureBox3 look that the ticks set are reset here by hand rather than
    ''' by a later tick.
    ''' </summary>
    Private Sub mnuOp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOp.Click

        Label14.Visible = True
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        Call AyudaInvisible()
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False
        MonthCalendar3.Visible = False
        MonthCalendar4.Visible = False
        MonthCalendar5.Visible = False
        MonthCalendar6.Visible = False

        ' InVisiblePic and AyudaInvisible run before the explicit settings below, so these lines
        ' have the last word on PictureBox3 and the other boxes they touch.
        Call InVisiblePic()
        PictureBox3.Visible = False
        PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        PictureBox3.BackColor = System.Drawing.Color.White
        mnuCiclo.BackColor = System.Drawing.Color.White
        mnuOp.BackColor = System.Drawing.Color.White
        ' Among the companion forms only Form7 ends visible; Form6, Form3, Form1 and frmEdito1 are
        ' hidden, not closed.
        Form6.Visible = False
        Form3.Visible = False
        Form1.Visible = False
        frmEdito1.Visible = False
        Form7.Visible = True
        PictureBox2.Visible = False
        PictureBox5.Visible = False
        PictureBox4.Visible = False
        TextBox8.Visible = False
        PictureBox1.Enabled = True


    End Sub


    ''' <summary>
    ''' First of the seven-item option group shown in Label11: Creatividad, ActividadesDeportivas,
    ''' Confianza, CapacidadOrganizativa, Concentración, FacultadParaAfrontarSituaciones and
    ''' FormasDeVestir. Checked on entry clears the other six; unchecked on entry re-checks this
    ''' item and leaves the rest alone. Label13 is shown so the choice can be cleared.
    ''' </summary>
    Private Sub CreatividadToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CreatividadToolStripMenuItem.Click

        If CreatividadToolStripMenuItem.Checked = True Then
            ActividadesDeportivasToolStripMenuItem.Checked = False
            ConfianzaToolStripMenuItem.Checked = False
            CapacidadOrganizativaToolStripMenuItem.Checked = False
            ConcentraciónToolStripMenuItem.Checked = False
            FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = False
            FormasDeVestirToolStripMenuItem.Checked = False
        Else

            CreatividadToolStripMenuItem.Checked = True

        End If
        Label11.Visible = True
        Label11.Text = "Creatividad"
        Label13.Visible = True

    End Sub

    ''' <summary>
    ''' Same pattern as CreatividadToolStripMenuItem_Click, with its own Label11 text.
    ''' </summary>
    Private Sub ActividadesDeportivasToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ActividadesDeportivasToolStripMenuItem.Click

        If ActividadesDeportivasToolStripMenuItem.Checked = True Then
            CreatividadToolStripMenuItem.Checked = False
            ConfianzaToolStripMenuItem.Checked = False
            CapacidadOrganizativaToolStripMenuItem.Checked = False
            ConcentraciónToolStripMenuItem.Checked = False
            FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = False
            FormasDeVestirToolStripMenuItem.Checked = False
        Else
            ActividadesDeportivasToolStripMenuItem.Checked = True

        End If

        Label11.Visible = True
        Label11.Text = "Actividades deportivas"
        Label13.Visible = True


    End Sub

    ''' <summary>
    ''' Same pattern; the other six items of the Label11 group are cleared.
    ''' </summary>
    Private Sub ConfianzaToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ConfianzaToolStripMenuItem.Click

        If ConfianzaToolStripMenuItem.Checked = True Then
            CreatividadToolStripMenuItem.Checked = False
            ActividadesDeportivasToolStripMenuItem.Checked = False
            CapacidadOrganizativaToolStripMenuItem.Checked = False
            ConcentraciónToolStripMenuItem.Checked = False
            FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = False
            FormasDeVestirToolStripMenuItem.Checked = False
        Else
            ConfianzaToolStripMenuItem.Checked = True
        End If

        Label11.Visible = True
        Label11.Text = "Confianza"
        Label13.Visible = True


    End Sub

    ''' <summary>
    ''' Same pattern as the rest of the Label11 group.
    ''' </summary>
    Private Sub CapacidadOrganizativaToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CapacidadOrganizativaToolStripMenuItem.Click

        If CapacidadOrganizativaToolStripMenuItem.Checked = True Then
            CreatividadToolStripMenuItem.Checked = False
            ActividadesDeportivasToolStripMenuItem.Checked = False
            ConfianzaToolStripMenuItem.Checked = False
            ConcentraciónToolStripMenuItem.Checked = False
            FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = False
            FormasDeVestirToolStripMenuItem.Checked = False
        Else
            CapacidadOrganizativaToolStripMenuItem.Checked = True

        End If

        Label11.Visible = True
        Label11.Text = "Capacidad Organizativa"
        Label13.Visible = True

    End Sub

    ''' <summary>
    ''' Same pattern as the rest of the Label11 group.
    ''' </summary>
    Private Sub ConcentraciónToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ConcentraciónToolStripMenuItem.Click

        If ConcentraciónToolStripMenuItem.Checked = True Then

            CreatividadToolStripMenuItem.Checked = False
            ActividadesDeportivasToolStripMenuItem.Checked = False
            ConfianzaToolStripMenuItem.Checked = False
            CapacidadOrganizativaToolStripMenuItem.Checked = False
            FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = False
            FormasDeVestirToolStripMenuItem.Checked = False
        Else

            ConcentraciónToolStripMenuItem.Checked = True
        End If

        Label11.Visible = True
        Label11.Text = "Concentración"
        Label13.Visible = True

    End Sub

    ''' <summary>
    ''' Same pattern; the Label11 text for this item is "Decidida..." rather than the item's own
    ''' name.
    ''' </summary>
    Private Sub FacultadParaAfrontarSituacionesToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FacultadParaAfrontarSituacionesToolStripMenuItem.Click



        If FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = True Then

            CreatividadToolStripMenuItem.Checked = False
            ActividadesDeportivasToolStripMenuItem.Checked = False
            ConfianzaToolStripMenuItem.Checked = False
            CapacidadOrganizativaToolStripMenuItem.Checked = False
            ConcentraciónToolStripMenuItem.Checked = False
            FormasDeVestirToolStripMenuItem.Checked = False

        Else
            FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = True

        End If
        Label11.Visible = True
        Label11.Text = "Decidida..."
        Label13.Visible = True

    End Sub

    ''' <summary>
    ''' Same pattern, last item of the Label11 group.
    ''' </summary>
    Private Sub FormasDeVestirToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FormasDeVestirToolStripMenuItem.Click

        If FormasDeVestirToolStripMenuItem.Checked = True Then

            CreatividadToolStripMenuItem.Checked = False
            ActividadesDeportivasToolStripMenuItem.Checked = False
            ConfianzaToolStripMenuItem.Checked = False
            CapacidadOrganizativaToolStripMenuItem.Checked = False
            ConcentraciónToolStripMenuItem.Checked = False
            FacultadParaAfrontarSituacionesToolStripMenuItem.Checked = False

        Else
            FormasDeVestirToolStripMenuItem.Checked = True

        End If

        Label11.Visible = True
        Label11.Text = "Formas de Vestir"
        Label13.Visible = True

    End Sub

    ''' <summary>
    ''' Two-item pair shown in Label10. The text is written before the check test, so Label10 reads
    ''' "Sueño Tranquilo" on every click, including the branch that only re-checks this item.
    ''' </summary>
    Private Sub TranquiloToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TranquiloToolStripMenuItem.Click

        Label10.Text = "Sueño Tranquilo"

        If TranquiloToolStripMenuItem.Checked = True Then

            IntranquiloToolStripMenuItem.Checked = False

        Else

            TranquiloToolStripMenuItem.Checked = True

        End If
        Label10.Visible = True
        Label13.Visible = True

    End Sub

    ''' <summary>
    ''' Mirror of TranquiloToolStripMenuItem_Click. When the clicked item reads checked on entry its
    ''' partner is cleared, so the two are never both left checked by these handlers.
    ''' </summary>
    Private Sub IntranquiloToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IntranquiloToolStripMenuItem.Click

        Label10.Text = "Sueño Intranquilo"

        If IntranquiloToolStripMenuItem.Checked = True Then

            TranquiloToolStripMenuItem.Checked = False


        Else

            IntranquiloToolStripMenuItem.Checked = True

        End If
        Label10.Visible = True
        Label13.Visible = True

    End Sub

    ''' <summary>
    ''' Announces, one message per row, every Agenda_Eletronica row whose Nome begins with the
    ''' picked date. It then brings Form6 forward with its entry fields shown and Text1 locked.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected

        Dim SQL As String
        Dim ContRegistros As Short, Resposte As String
        Dim Texto As String
        Dim TotalRegistros As Short
        Dim primeiralect As String

        ContRegistros = 0
        primeiralect = ""
        ' Adding the Date to an empty string turns it into text in the current culture's short
        ' date form, for example 15/08/2023 in a day-first culture. SelectionEnd is the picked day
        ' when a single day is selected.
        primeiralect = primeiralect + MonthCalendar1.SelectionEnd
        ' Jet's LIKE uses * as its wildcard, so 15/08/2023 matches any Nome starting with that
        ' text. Replace doubles apostrophes so one inside the date text cannot end the SQL
        ' literal.
        SQL = "SELECT * FROM Agenda_Eletronica WHERE Nome LIKE'" + Replace(primeiralect, "'", "''") + "*' ORDER BY Nome;"
        ' The snapshot is opened through Form6.Agenda and stored in Form6.Pesquisa, and
        ' Form6.Atualiza_Campos_Pesquisa_SQL is then called for each row.
        Form6.Pesquisa = Form6.Agenda.OpenRecordset(SQL, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        ' A snapshot counts only the rows it has reached, so it is read to its end and back first.
        If Not Form6.Pesquisa.EOF Then Form6.Pesquisa.MoveLast() : Form6.Pesquisa.MoveFirst()
        Texto = "Apresentou total de Nomes ou Dias = " & Str(Form6.Pesquisa.RecordCount)
        Resposte = MsgBox(Texto, MsgBoxStyle.Information)
        ' TotalRegistros is a Short, which holds values up to 32767, and the loop compares its
        ' counter against it.
        TotalRegistros = Form6.Pesquisa.RecordCount
        ' Do ... Loop While runs the body at least once. With no rows, AbsolutePosition is -1, the
        ' not-found message shows once, and 0 < 0 ends the loop. With 3 rows, three numbered
        ' messages appear and ContRegistros reaches 3 as MoveNext walks to the end.
        Do
            If (Form6.Pesquisa.AbsolutePosition > -1) Then
                ' Called while the cursor is on the row about to be announced, before MoveNext
                ' leaves it.
                Call Form6.Atualiza_Campos_Pesquisa_SQL()
                Texto = Str(ContRegistros + 1) & "º" + " Nome ou Dia encontrado: " + Form6.Pesquisa.Fields("Nome").Value
                Resposte = MsgBox(Texto, MsgBoxStyle.Information)
                ContRegistros = ContRegistros + 1
                Form6.Pesquisa.MoveNext()
            Else
                Resposte = MsgBox("Nome ou Dia não encontrado.", MsgBoxStyle.Information)
            End If
        Loop While ContRegistros < TotalRegistros
        ' Label13_Click tests this flag: while Form6.Text1 stays disabled, clicking Label13 leaves
        ' the Form6 fields untouched.
        Form6.Text1.Enabled = False
        Form6.Text1.Visible = True
        Form6.Text2.Visible = True
        Form6.Text3.Visible = True
        Form6.Text5.Visible = True
        Form6.Text7.Visible = True
        Form6.Text6.Visible = True
        Form6.Text9.Visible = True
        Form6.TextBox7.Visible = True
        Form3.Visible = False

        ' Show, BringToFront and Visible together put Form6 above the other forms, even if
        ' mnuOp_Click or Label15_Click had hidden it.
        Form6.Show()
        Form6.BringToFront()
        Form6.Visible = True
        Form6.Label15.Enabled = False
        PictureBox10.Enabled = True
        Form6.Label19.Visible = True


    End Sub

    Private Sub Label6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label6.Click


    End Sub

    ''' <summary>
    ''' Resets the choices made through the menus. invisible() runs first. Form6's text fields are
    ''' then set to a single space only while Form6.Text1 is enabled, and a MonthCalendar1 search
    ''' turns that off.
    ''' </summary>
    Private Sub Label13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label13.Click

        invisible()

        If Form6.Text1.Enabled = True Then

            TextBox8.Visible = False
            Form6.Text2.Text = " "
            Form6.Text3.Text = " "
            Form6.Text6.Text = " "
            Form6.Text7.Text = " "
            Form6.Text9.Text = " "
            Form6.Text5.Text = " "

            Form6.TextBox2.Text = " "
            Form6.TextBox3.Text = " "
            Form6.TextBox4.Text = " "
            Form6.TextBox7.Text = " "

        End If

        ' Unchecks the listed menu items, the Tranquilo/Intranquilo pair among them; items of the
        ' Label9 and Label11 groups are not in this list, so their checks stay.
        DinámicoToolStripMenuItem.Checked = False
        HoyMenstruéToolStripMenuItem.Checked = False
        DíasDeMenstruaciónToolStripMenuItem.Checked = False
        DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
        DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
        Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
        TiempoDeEmbarazoToolStripMenuItem.Checked = False
        SiYaNoMestruasMásToolStripMenuItem.Checked = False
        DinámicoToolStripMenuItem.Checked = False
        SociableToolStripMenuItem.Checked = False
        NuloToolStripMenuItem.Checked = False
        BajoToolStripMenuItem.Checked = False
        TranquilidadToolStripMenuItem.Checked = False
        ArmoniaToolStripMenuItem.Checked = False
        EnfadoToolStripMenuItem.Checked = False
        IrritabilidadToolStripMenuItem.Checked = False
        AfectoToolStripMenuItem.Checked = False
        InstintosMaternalesToolStripMenuItem.Checked = False
        IntuicionToolStripMenuItem.Checked = False
        FacultadesSiquicasToolStripMenuItem.Checked = False
        FatigaToolStripMenuItem.Checked = False
        TranquiloToolStripMenuItem.Checked = False
        IntranquiloToolStripMenuItem.Checked = False
        AntojoDeAlimentosToolStripMenuItem.Checked = False
        CambiosFisicosToolStripMenuItem.Checked = False

        ' The CheckBox1 flags mark which editor is active. PictureBox4_Click sets frmEdito1's
        ' flag, so afterwards this clears frmEdito1.txtEdit. Form1's fields are cleared only when
        ' frmEdito1's flag is off and Form1's is on.
        If frmEdito1.CheckBox1.Checked Then
            frmEdito1.txtEdit.Text = ""
        Else
            If Form1.CheckBox1.Checked Then
                Form1.Text2.Text = ""
                Form1.Text3.Text = ""
                TextBox8.Visible = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' Any mouse movement over the form's own surface blanks Label1, so a timer hint stays only
    ''' until the pointer moves there; the next tick writes it again.
    ''' </summary>
    Private Sub form5_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        Label1.Text = ""


    End Sub

    ''' <summary>
    ''' Switches to the password prompt: it shows Form7 and hides the picture boxes and other forms.
    ''' It also stops all three timers and disables both menus, so neither the hint cycle nor the
    ''' menus can act while the prompt is up.
    ''' </summary>
    Private Sub Label15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label15.Click
        Dim Numerodoarquivo As Object
        Dim Arquivo As Object
        Form7.Visible = True
        PictureBox37.Visible = False
        Call InVisiblePic()
        Call invisible()
        Call AyudaInvisible()


        PictureBox2.Visible = False
        PictureBox5.Visible = False
        PictureBox1.Visible = False
        PictureBox3.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        PictureBox4.Visible = False
        TextBox8.Visible = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        mnuCiclo.Enabled = False
        mnuOp.Enabled = False
        Label1.Top = 20
        Label1.Text = "Anotá una contraseña, y ENTER"
        TextBox4.Focus()
        TextBox4.Text = ""
        TextBox4.Visible = True
        TextBox5.Visible = True
        TextBox6.Visible = True
        TextBox6.Text = ""
        TextBox5.Top = 148

        Button1.Visible = False
        Form6.Visible = False
        Form3.Visible = False
        frmEdito1.Visible = False
        Form1.Visible = False
        ' The dialog is only configured here; NombreArchivo, not the dialog, decides which file is
        ' read below.
        CMDialog1Open.Dispose()
        CMDialog1Open.Filter = "Archivos de Agenda (senha.Age)|senha.Age"
        With CMDialog1Open
            .InitialDirectory = My.Application.Info.DirectoryPath
            NombreArchivo = "senha.Age"
        End With

        ' FreeFile returns an unused file number. FileOpen with the bare name senha.Age resolves
        ' it against the current directory, not the InitialDirectory set above.
        Numerodoarquivo = FreeFile()
        NombreArchivo = "senha.Age"
        FileOpen(Numerodoarquivo, NombreArchivo, OpenMode.Input)
        ' Only the first line of the file is read, and it goes into TextBox4, the box that has
        ' focus for the prompt.
        Arquivo = LineInput(Numerodoarquivo)
        TextBox4.Text = Arquivo
        FileClose(Numerodoarquivo)

        ' When Dir finds the file, Form7's PictureBox1 appears and Label13 and Label19 are hidden,
        ' so the Label13 reset is unavailable on this screen.
        If Dir(NombreArchivo) = "" Then
        Else
            Form7.PictureBox1.Visible = True
            CMDialog1Open.Reset()
            Label13.Visible = False
            Label19.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' Label15, Label13 and Label17 switch between clrLinkHot and clrLinkInactive on hover and
    ''' leave, so they look like links.
    ''' </summary>
    Private Sub Label15_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label15.MouseLeave

        Label15.ForeColor = clrLinkInactive

    End Sub


    ''' <summary>
    ''' Hovering stops Timer1 only; a cycle already running on Timer2 and Timer3 keeps going. Focus
    ''' moves to TextBox4 before any click.
    ''' </summary>
    Private Sub Label15_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label15.MouseMove

        Timer1.Enabled = False
        TextBox4.Focus()
        Label15.ForeColor = clrLinkHot

    End Sub

    ''' <summary>
    ''' Label1 also serves as the hover hint for TextBox7, moved to the same top position the timer
    ''' prompts use.
    ''' </summary>
    Private Sub TextBox7_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseMove
        Label1.Top = 20
        Label1.Text = " Escribí  tu nombre secreto intimo y ENTER..."

    End Sub


    ''' <summary>
    ''' Same display as Timer1_Tick, but it disables Timer3 and re-enables Timer2, which keeps the
    ''' two-step hint cycle running.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick
        Label1.Top = 20
        Label1.Text = "Si querés anotá tu Ciclo Menstrual y tu estado de ánimo en 'Como estas ?'"
        mnuCiclo.BackColor = System.Drawing.Color.PeachPuff
        mnuOp.BackColor = System.Drawing.Color.PeachPuff
        PictureBox3.Visible = False
        PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        PictureBox3.BackColor = System.Drawing.Color.White
        Timer3.Enabled = False
        Timer2.Enabled = True
    End Sub

    Private Sub Label17_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label17.MouseLeave

        Label17.ForeColor = clrLinkInactive

    End Sub

    Private Sub Label17_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label17.MouseMove

        Label17.ForeColor = clrLinkHot

    End Sub

    Private Sub TextBox8_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox8.MouseLeave
        TextBox8.BorderStyle = BorderStyle.None
        TextBox8.ScrollBars = ScrollBars.None
    End Sub

    ''' <summary>
    ''' TextBox8 shows a vertical scroll bar only while the pointer is over it; the border is none
    ''' in both states.
    ''' </summary>
    Private Sub TextBox8_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseMove
        TextBox8.BorderStyle = BorderStyle.None
        TextBox8.ScrollBars = ScrollBars.Vertical

    End Sub

    Private Sub Label13_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label13.MouseLeave

        Label13.ForeColor = clrLinkInactive

    End Sub

    Private Sub Label13_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label13.MouseMove

        Label13.ForeColor = clrLinkHot

    End Sub

    ''' <summary>
    ''' The End statement terminates the whole application on the first tick, so Timer4's interval
    ''' is the time left before exit once the timer is enabled.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer4.Tick
        End
    End Sub

    ''' <summary>
    ''' Prepares a Form6 entry for the picked date. Text1 gets the date and the current time joined
    ''' by two spaces, TextBox7 gets a fixed label, and TextBox6 is shown, focused and greyed.
    ''' </summary>
    Private Sub MonthCalendar2_DateSelected(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar2.DateSelected

        ' In a day-first culture, picking 15/08/2023 at 10:30 gives text such as "15/08/2023
        ' 10:30:00". TimeOfDay is the clock time when the date is picked, not a time taken from
        ' the calendar.
        Form6.Text1.Text = (MonthCalendar2.SelectionEnd) & "  " & (TimeOfDay)
        Form6.TextBox7.Text = "Hoy Menstrue"
        Form6.TextBox6.Visible = True
        Form6.TextBox6.Focus()
        Form6.TextBox6.ForeColor = Color.Gray
        ' The month number, as PictureBox3_Click stores it and PictureBox2_Click searches it:
        ' "15/08/2023" gives "8", "15/12/2026" gives "12".
        Form6.TextBox6.Text = Month(MonthCalendar2.SelectionEnd)

    End Sub

    ''' <summary>
    ''' Opens the writing view. It stops any MCI playback and shows frmEdito1 at Form6's position
    ''' and size. It marks frmEdito1 as the active editor through the CheckBox1 flags, then starts
    ''' catende.mp3. Form2.Timer2 is enabled before any of this.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox4.Click
        Form2.Timer2.Enabled = True
        Dim NomeMusica As String
        Dim MUSICA As Long
        Dim err As Exception
        'fecha toda musica
        mciExecute("Close All")
        Call AyudaInvisible()
        Call BordeStyl()
        ' Set after BordeStyl so this sunken border is the last style applied to PictureBox4.
        PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox37.Visible = True
        Label19.Visible = True
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False
        MonthCalendar3.Visible = False

        MonthCalendar4.Visible = False
        MonthCalendar5.Visible = False
        MonthCalendar6.Visible = False

        Form6.Visible = False
        frmEdito1.Show()
        ' Only frmEdito1.CheckBox1 ends checked; Label13_Click relies on this to clear
        ' frmEdito1.txtEdit rather than Form1's fields.
        Form6.CheckBox1.Checked = False
        Form1.CheckBox1.Checked = False
        Form3.CheckBox1.Checked = False
        frmEdito1.CheckBox1.Checked = True
        ' Copying Form6's position and size makes the editor appear where Form6 was before it was
        ' hidden.
        frmEdito1.Left = Form6.Left
        frmEdito1.Size = Form6.Size
        frmEdito1.Top = Form6.Top
        'linsta musica
        Try
            NomeMusica = "catende.mp3"
            ' "catende.mp3" has 11 characters, so PathCorto is skipped; only a name longer than 13
            ' characters is passed through it before going into the MCI command.
            If NomeMusica.Length > 13 Then NomeMusica = PathCorto(NomeMusica)
            ' mciExecute takes the whole MCI command as one string, here "Play " followed by the
            ' file name.
            MUSICA = mciExecute("Play " & NomeMusica)
        Catch err
            MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
        End Try


    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox4.MouseLeave
        Label6.Visible = True
        Label6.Text = ""

    End Sub

    ''' <summary>
    ''' Label6 is a hover hint for PictureBox4, emptied again on MouseLeave.
    ''' </summary>
    Private Sub PictureBox4_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        Label6.Visible = True
        Label6.Text = "Escribí y Enviá  tus sentires..."

    End Sub

    ''' <summary>
    ''' Works like MonthCalendar1's search, but on Form3's recordset and the Pirulon field, using a
    ''' prefix the user confirms in an InputBox. Results are only announced in message boxes; Form3
    ''' is not brought forward here.
    ''' </summary>
    Private Sub MonthCalendar3_DateSelected(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar3.DateSelected

        Dim SQL, Teste As String
        Dim ContRegistros As Short, Resposte As String
        Dim Texto, primeiralect As String
        Dim TotalRegistros As Short
        ContRegistros = 0
        primeiralect = ""
        primeiralect = primeiralect + MonthCalendar3.SelectionEnd
        ' The default answer is the first two characters of the date text, for example "15" for
        ' 15/08/2023 in a day-first culture.
        Teste = InputBox("Informe a Primeira Parte do Nome ou Dia ", "Nome ou Dia", Mid(primeiralect, 1, 2))
        ' Only the first two characters of the answer are kept, so typing "15/08" searches Pirulon
        ' LIKE '15*'; apostrophes are doubled as in the Nome search.
        SQL = "SELECT * FROM Agenda_Eletronica WHERE Pirulon LIKE'" + Replace(Mid(Teste, 1, 2), "'", "''") + "*' ORDER BY Pirulon;"
        Form3.Pesquisa = Form3.Agenda.OpenRecordset(SQL, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        If Not Form3.Pesquisa.EOF Then Form3.Pesquisa.MoveLast() : Form3.Pesquisa.MoveFirst()
        Texto = "Apresentou total de Nomes ou Dias = " & Str(Form3.Pesquisa.RecordCount)
        Resposte = MsgBox(Texto, MsgBoxStyle.Information)
        TotalRegistros = Form3.Pesquisa.RecordCount
        ' Same at-least-once loop as in MonthCalendar1_DateSelected: zero rows give a single
        ' not-found message, and n rows give n numbered messages.
        Do
            If (Form3.Pesquisa.AbsolutePosition > -1) Then
                Call Form3.Atualiza_Campos_Pesquisa_SQL()
                Texto = Str(ContRegistros + 1) & "º" + " Nome ou Dia encontrado: " + Form3.Pesquisa.Fields("Pirulon").Value
                Resposte = MsgBox(Texto, MsgBoxStyle.Information)
                ContRegistros = ContRegistros + 1
                Form3.Pesquisa.MoveNext()
            Else
                Resposte = MsgBox("Nome ou Dia não encontrado.", MsgBoxStyle.Information)
            End If
        Loop While ContRegistros < TotalRegistros

    End Sub
End Class
