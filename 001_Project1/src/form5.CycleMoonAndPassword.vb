' Runs a women's diary form: hover handlers swap help text on labels and menu items, and the
' cycle-stage and mood menus keep exactly one checked item. A day box, a month box and a year box
' are filled in that order, and each valid Enter reveals the next box. Leaving the year box adds a
' year offset, a month offset and the day to pick a moon phase. Two picture buttons close every
' MCI device before either playing a song or opening an external program. A password pair must
' match before the main controls are enabled, and a recovery name is written to a local file.
Partial Public Class form5
    Inherits System.Windows.Forms.Form

    'Mouse
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        ' Clears the hover texts that PictureBox1_MouseMove set, and shows Form6.PictureBox1
        ' again, which the move handler had hidden.
        Label6.Text = ""
        Label12.Text = ""
        Label1.Text = ""
        Form6.Label19.Text = ""
        Form6.PictureBox1.Visible = True
        AyudaInvisible()
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' Label12 is emptied but made visible, so a menu hover can later fill it without a
        ' separate show call.
        Label6.Visible = True
        Label6.Text = "Agendá  tus sentires de Mujer..."
        Label12.Text = ""
        Label12.Visible = True
        ' Form6's picture stays hidden only while the pointer is over PictureBox1; MouseLeave
        ' undoes this.
        Form6.PictureBox1.Visible = False
        AyudaInvisible()
    End Sub
    Private Sub HoyMenstruéToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoyMenstruéToolStripMenuItem.Click
        ' If the click left HoyMenstruéToolStripMenuItem checked, the other cycle stages are cleared.
        ' If it left it unchecked, it is checked again, so a clicked stage always stays marked.
        If HoyMenstruéToolStripMenuItem.Checked = True Then
            ' Clears every other stage in the cycle menu, so only one stage stays marked at a
            ' time.
            DíasDeMenstruaciónToolStripMenuItem.Checked = False
            DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
            DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
            Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
            TiempoDeEmbarazoToolStripMenuItem.Checked = False
            SiYaNoMestruasMásToolStripMenuItem.Checked = False
        Else
            HoyMenstruéToolStripMenuItem.Checked = True
        End If
        ' The cycle menu is made visible here as well, so this click shows mnuCiclo even if it had
        ' been hidden.
        mnuCiclo.Visible = True
        Label3.Visible = True
        Label3.Text = "Menstruasté Hoy..."
        ' Only this stage turns on the calendar's today circle, to point at the current date as
        ' the menstruation day.
        MonthCalendar1.ShowTodayCircle = True
        Label13.Visible = True
        TextBox8.Visible = False
    End Sub
    Private Sub HoyMenstruéToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoyMenstruéToolStripMenuItem.MouseLeave
        ' Puts back the caption that the MouseMove handler replaced with a hint.
        HoyMenstruéToolStripMenuItem.Text = "Hoy Menstrué..."
    End Sub
    Private Sub HoyMenstruéToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HoyMenstruéToolStripMenuItem.MouseMove
        Label3.Visible = False
        ' Label3 is hidden while hovering so the hint in the caption isn't shown next to the last
        ' chosen stage. The Click handler shows Label3 again.
        HoyMenstruéToolStripMenuItem.Text = "Hoy menstrué... Click si fué hoy"
    End Sub
    Private Sub DíasDeMenstruaciónToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DíasDeMenstruaciónToolStripMenuItem.MouseLeave
        DíasDeMenstruaciónToolStripMenuItem.Text = "Días de Menstruación "
    End Sub
    Private Sub DíasDeMenstruaciónToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DíasDeMenstruaciónToolStripMenuItem.MouseMove
        Label3.Visible = False
        DíasDeMenstruaciónToolStripMenuItem.Text = " Click si estas en los días de la bruja"
    End Sub
    'OP; días de interés
    Private Sub DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Click
        ' Same one-of-many rule as the first stage: a checked result clears the other stages, and
        ' an unchecked result is put back to checked.
        If (DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked) Then
            HoyMenstruéToolStripMenuItem.Checked = False
            DíasDeMenstruaciónToolStripMenuItem.Checked = False
            DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
            Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
            TiempoDeEmbarazoToolStripMenuItem.Checked = False
            SiYaNoMestruasMásToolStripMenuItem.Checked = False
        Else
            DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = True
        End If
        ' Label3 shows the chosen stage, and Label13 shows the acknowledgement that something was
        ' recorded.
        Label3.Visible = True
        Label3.Text = "Días de la Doncella"
        Label13.Visible = True ' acuse
        TextBox8.Visible = False
    End Sub
    Private Sub DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.MouseLeave
        DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Text = "Días entre la Menstruación y la Ovulación"
    End Sub
    Private Sub DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.MouseMove
        Label3.Visible = False
        DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Text = "Click si estás en los días de Diana"
    End Sub
    Private Sub DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Click
        ' Applies the one-checked rule for the ovulation stage and then reports it in Label3.
        If (DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked) Then
            HoyMenstruéToolStripMenuItem.Checked = False
            DíasDeMenstruaciónToolStripMenuItem.Checked = False
            DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
            Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
            TiempoDeEmbarazoToolStripMenuItem.Checked = False
            SiYaNoMestruasMásToolStripMenuItem.Checked = False
        Else
            DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = True
        End If
        Label3.Visible = True
        Label3.Text = "Día de ovulación"
        Label13.Visible = True ' acuse
        TextBox8.Visible = False
    End Sub
    Private Sub DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.MouseLeave
        DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Text = "Día de la ovulación"
    End Sub
    Private Sub DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.MouseMove
        Label3.Visible = False
        DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Text = "Marcá tu día de Pacha Mama"
    End Sub
    Private Sub Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Click
        ' Applies the one-checked rule for the stage between ovulation and menstruation.
        If (Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked) Then
            HoyMenstruéToolStripMenuItem.Checked = False
            DíasDeMenstruaciónToolStripMenuItem.Checked = False
            DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
            DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
            TiempoDeEmbarazoToolStripMenuItem.Checked = False
            SiYaNoMestruasMásToolStripMenuItem.Checked = False
        Else
            Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = True
        End If
        Label3.Visible = True
        Label3.Text = "Ovulación - Menstruación"
        Label13.Visible = True ' acuse
        TextBox8.Visible = False
    End Sub
    Private Sub Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.MouseLeave
        Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Text = "Dias entre la Ovulación y la Menstruación"
    End Sub
    Private Sub Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.MouseMove
        Label3.Visible = False
        Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Text = "Marcá los días de Hechizera"
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Starts Form2.Timer2 before anything else. PictureBox5_Click does the same.
        Form2.Timer2.Enabled = True
        Dim cmd As String
        Dim retorno As Long
        Dim Cancion As String
        Dim err As Exception

        ' "Close All" is an MCI command string that closes every open multimedia device, so a song
        ' already playing stops before a new one starts.
        cmd = "Close All"
        mciExecute(cmd)

        AyudaInvisible()
        BordeStyl()
        PictureBox2.BorderStyle = BorderStyle.Fixed3D
        ' Unchecks CheckBox1 on four other forms, which keeps their state in step with this button
        ' being chosen.
        Form6.CheckBox1.Checked = False
        Form1.CheckBox1.Checked = False
        Form3.CheckBox1.Checked = False
        frmEdito1.CheckBox1.Checked = False

        PictureBox37.Visible = False
        Label19.Visible = True
        Label15.Visible = False
        ' Hides every other calendar and leaves MonthCalendar4 as the only one shown, for the
        ' moon-phase lookup the label describes.
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False
        MonthCalendar3.Visible = False
        MonthCalendar5.Visible = False
        MonthCalendar6.Visible = False

        MonthCalendar4.Visible = True
        Label1.Text = "Click en el almanaque y sabes la Fase Lunar..."
        TextBox8.Visible = False
        Label6.Visible = True

        InVisiblePic()
        ' Both timers of this form stop while this view is active.
        Timer1.Enabled = False
        Timer2.Enabled = False
        PictureBox3.Visible = False
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox3.BackColor = Color.White
        mnuCiclo.BackColor = Color.White
        mnuOp.BackColor = Color.White
        Try
            Cancion = "Dulce.mp3"
            ' File names longer than 13 characters go through PathCorto before being put into the
            ' MCI command. "Dulce.mp3" is 9 characters, so it is passed through unchanged.
            If Len(Cancion) > 13 Then
                Cancion = PathCorto(Cancion) ' Funcíón el Long a Short-FileName
            End If
            cmd = "Play " + Cancion
            ' An MCI "Play" command with a bare file name, which is looked up relative to the
            ' process's current directory.
            retorno = mciExecute(cmd)
        Catch err
            MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
        End Try
        ' Any exception raised while building or sending the play command shows a generic error
        ' box. Label15 is shown afterwards in either case.
        Label15.Visible = True
    End Sub
    'Leer fecha
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        Label6.Text = "Colocá un día (ej.: 6)...Enter"
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        ' esteDay is stored whenever focus leaves the box, not only after a validated Enter.
        ' TextBox3_Leave reads it later.
        esteDay = TextBox1.Text
    End Sub
    Private Sub TextBox1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' KeyAscii holds the typed character's code. LePuCol then returns the code to keep, and a
        ' 0 means the key is dropped at the end of the handler.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        Dim OK As Short = LePuCol(KeyAscii)

        modificado = True

        ' From here on, the value returned by LePuCol decides the case, not the raw key.
        KeyAscii = OK

        Select Case KeyAscii

            Case 13 'Enter
                ' On Enter, an empty box gets a warning in Spanish or Portuguese depending on
                ' fCastIng, and focus stays in the box.
                If TextBox1.Text = "" Then
                    If fCastIng Then
                        MsgBox("Colocá el día...", MsgBoxStyle.Exclamation, "Asi no...")
                    Else
                        MsgBox("Deve inserir uma cifra...", MsgBoxStyle.Exclamation, "Asim não...")
                    End If
                    TextBox1.Focus()
                    Exit Select
                ElseIf TextBox1.Text > 31 Or TextBox1.Text < 1 Then
                    If fCastIng Then
                        MsgBox("Colocá un día del més", MsgBoxStyle.Exclamation, "Asi no...")
                    Else
                        MsgBox("Deve inserir um día do mes", MsgBoxStyle.Exclamation, "Asim não...")
                    End If
                    TextBox1.Focus()
                    Exit Select
                End If
                ' After a valid day, the day box hides itself and the month box is enabled, shown
                ' and focused. This chains day, month and year entry in that order.
                TextBox1.Visible = False
                TextBox2.Enabled = True
                TextBox2.Visible = True
                TextBox2.Focus()
                esteDay = TextBox1.Text
            Case Else
        End Select
        ' Writes back the possibly changed key code. When it is 0, Handled is set so the character
        ' never reaches the text box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        Label6.Text = "Colocá el Mes (Ej.: 8) Enter"
    End Sub
    Private Sub TextBox2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Same key filtering as the day box: LePuCol's result replaces the key, and 0 suppresses
        ' it.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim OK As Short = LePuCol(KeyAscii)
        modificado = True

        KeyAscii = OK
        eventArgs.KeyChar = Chr(KeyAscii)

        Select Case KeyAscii
            Case 13      'enter
                If TextBox2.Text = "" Then
                    If fCastIng Then
                        MsgBox("Colocá el Mes...", MsgBoxStyle.Exclamation, "uuy...")
                    Else
                        MsgBox("Deve inserir o Mes...", MsgBoxStyle.Exclamation, "opa !")
                    End If
                    TextBox2.Focus()
                    Exit Select
                ElseIf TextBox2.Text > 12 Or TextBox2.Text < 1 Then
                    If fCastIng Then
                        MsgBox("Colocá el Mes...", MsgBoxStyle.Exclamation, "uuy...")
                    Else
                        MsgBox("Deve inserir o Mes...", MsgBoxStyle.Exclamation, "opa !")
                    End If
                    TextBox2.Focus()
                    Exit Select
                End If
                ' A valid month hides the month box and brings up the year box, then stores
                ' estemonth for the phase calculation.
                TextBox2.Visible = False
                TextBox3.Enabled = True
                TextBox3.Visible = True
                TextBox3.Focus()
                estemonth = TextBox2.Text
            Case Else
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub TextBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Leave
        ' Like the day box, the month value is stored on any Leave, so TextBox3_Leave sees
        ' whatever was last in the box.
        estemonth = TextBox2.Text
    End Sub
    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        Label6.Text = "Colocá el Año (Ej.: 2015)"
    End Sub
    Private Sub TextBox3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim OK As Short = LePuCol(KeyAscii)
        modificado = True

        KeyAscii = OK
        eventArgs.KeyChar = Chr(KeyAscii)

        Select Case KeyAscii
            Case 13      'enter
                If TextBox3.Text = "" Then
                    If fCastIng Then
                        MsgBox("Colocá el Año...", MsgBoxStyle.Exclamation, "Intenta otra vez...")
                    Else
                        MsgBox("Deve inserir o Ano...", MsgBoxStyle.Exclamation, "Tenta novamente...")
                    End If
                    TextBox3.Focus()
                    Exit Select
                ElseIf TextBox3.Text < 2015 Or TextBox3.Text > 2025 Then
                    If fCastIng Then
                        MsgBox(" Año  2015 al 2025", MsgBoxStyle.Exclamation, "Intenta otra vez...")
                    Else
                        MsgBox("Ano 2015 ao 2025", MsgBoxStyle.Exclamation, "Tenta novamente...")
                    End If
                    TextBox3.Focus()
                    Exit Select
                End If
                ' Hiding the year box and moving focus away leaves it, which runs TextBox3_Leave
                ' where the phase is computed. esteDay and estemonth must already be set by then.
                TextBox3.Visible = False
                PictureBox5.Focus()
                esteYear = TextBox3.Text
            Case Else
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub TextBox3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.Leave
        Dim DiaLunar As Integer
        Dim DesfaseAño, Calcula, DesfaseMes, Fase As Integer
        ' With no year typed yet there is nothing to work out.
        If TextBox3.Text = "" Then Exit Sub
        ' Reads the year again from the box, since Leave can run without a validated Enter.
        esteYear = TextBox3.Text

        ' January to March add nothing, and April to December add the month minus 3. For example,
        ' 8 gives 5 and 12 gives 9.
        If estemonth = 1 Then
            DesfaseMes = 0
        ElseIf estemonth = 2 Then
            DesfaseMes = 0
        ElseIf estemonth = 3 Then
            DesfaseMes = 0
        ElseIf estemonth = 4 Then
            DesfaseMes = 1
        ElseIf estemonth = 5 Then
            DesfaseMes = 2
        ElseIf estemonth = 6 Then
            DesfaseMes = 3
        ElseIf estemonth = 7 Then
            DesfaseMes = 4
        ElseIf estemonth = 8 Then
            DesfaseMes = 5
        ElseIf estemonth = 9 Then
            DesfaseMes = 6
        ElseIf estemonth = 10 Then
            DesfaseMes = 7
        ElseIf estemonth = 11 Then
            DesfaseMes = 8
        ElseIf estemonth = 12 Then
            DesfaseMes = 9
        End If

        ' Year offsets exist only for 2015 to 2025, the same range the year box accepts on Enter.
        ' Any other year leaves DesfaseAño at 0.
        If esteYear = 2015 Then
            DesfaseAño = 11
        ElseIf esteYear = 2016 Then
            DesfaseAño = 21
        ElseIf esteYear = 2017 Then
            DesfaseAño = 3
        ElseIf esteYear = 2018 Then
            DesfaseAño = 14
        ElseIf esteYear = 2019 Then
            DesfaseAño = 25
        ElseIf esteYear = 2020 Then
            DesfaseAño = 6
        ElseIf esteYear = 2021 Then
            DesfaseAño = 20
        ElseIf esteYear = 2022 Then
            DesfaseAño = 28
        ElseIf esteYear = 2023 Then
            DesfaseAño = 9
        ElseIf esteYear = 2024 Then
            DesfaseAño = 19
        ElseIf esteYear = 2025 Then
            DesfaseAño = 2
        End If

        ' Worked example: 6 August 2020 gives 6 + 5 + 6 = 17, which is kept as 17 and lands in
        ' phase 6, "Llena camino a Menguante". 10 July 2016 gives 21 + 4 + 10 = 35, which becomes
        ' 5 and lands in phase 2.
        Calcula = DesfaseAño + DesfaseMes + esteDay
        ' Label4 shows the raw sum before any modulo.
        Label4.Text = Calcula

        ' Sums from 17 to 29 are kept as they are. Any other sum is taken modulo 30, so 22 stays 22,
        ' 38 becomes 8, 68 becomes 8 and 3 stays 3.
        If Calcula = 17 Or Calcula = 18 Or Calcula = 19 Or Calcula = 20 Or Calcula = 21 Or Calcula = 22 Or Calcula = 23 Or Calcula = 24 Or Calcula = 25 Or Calcula = 26 Or Calcula = 27 Or Calcula = 28 Or Calcula = 29 Then
            DiaLunar = Calcula
        Else
            DiaLunar = Calcula Mod 30
        End If

        ' Only the two new moon branches also write Form3.Label19 and call invisible().
        If DiaLunar = 0 Then
            ' DiaLunar is 0 when the sum is 30 or 60. For example, 24 June 2017 gives 3 + 3 + 24 =
            ' 30, which becomes 0.
            Fase = 0
            Form3.Label19.Text = "Luna nueva" 'lo llevo a la etiqueta de la cuarta forma
            Label6.Text = "Luna Nueva"
            invisible()
        ElseIf DiaLunar = 1 Or Calcula = -1 Then
            Fase = 1
            Form3.Label19.Text = "Luna nueva" 'lo llevo a la etiqueta de la cuarta forma
            Label6.Text = "Luna Nueva"
            invisible()
        ElseIf DiaLunar = 2 Or DiaLunar = 3 Or DiaLunar = 4 Or DiaLunar = 5 Or DiaLunar = 6 Or DiaLunar = -2 Or DiaLunar = -3 Or DiaLunar = -4 Or DiaLunar = -5 Or DiaLunar = -6 Then
            Fase = 2
            Label6.Text = "Luna camino a Creciente"
        ElseIf DiaLunar = 7 Or DiaLunar = 8 Or DiaLunar = -7 Or DiaLunar = -8 Then
            Fase = 3
            Label6.Text = "Luna Crescient"
        ElseIf DiaLunar = 9 Or DiaLunar = 10 Or DiaLunar = 11 Or DiaLunar = 12 Or DiaLunar = 13 Or DiaLunar = 14 Or DiaLunar = -14 Or DiaLunar = -9 Or DiaLunar = -10 Or DiaLunar = -11 Or DiaLunar = -12 Or DiaLunar = -13 Then
            Fase = 4
            Label6.Text = " Creciente camino a llena"
        ElseIf DiaLunar = 15 Or DiaLunar = 16 Or DiaLunar = -15 Or DiaLunar = -16 Then
            Fase = 5
            Label6.Text = "Luna llena"
        ElseIf DiaLunar = 17 Or DiaLunar = 18 Or DiaLunar = 19 Or DiaLunar = 20 Or DiaLunar = 21 Or DiaLunar = -17 Or DiaLunar = -18 Or DiaLunar = -19 Or DiaLunar = -20 Or DiaLunar = -21 Then
            Fase = 6
            Label6.Text = "Llena camino a Menguante"
        ElseIf DiaLunar = 22 Or DiaLunar = 23 Or DiaLunar = -22 Or DiaLunar = -23 Then
            Fase = 7
            Label6.Text = "Luna Menguante"
        ElseIf DiaLunar = 24 Or DiaLunar = 25 Or DiaLunar = 26 Or DiaLunar = 27 Or DiaLunar = 28 Or DiaLunar = 29 Or DiaLunar = -24 Or DiaLunar = -25 Or DiaLunar = -26 Or DiaLunar = -27 Or DiaLunar = -28 Or DiaLunar = -29 Then
            Fase = 8
            Label6.Text = "Menguante camino a Nueva"
        End If
        ' Label15 is shown after every run that reached the calculation, whichever phase matched.
        Label15.Visible = True
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Form2.Timer2.Enabled = True
        Dim cmd As String

        cmd = "Close All"
        ' Closes all MCI devices first, so music started by PictureBox2_Click stops before the
        ' other program opens.
        mciExecute(cmd)

        AyudaInvisible()
        BordeStyl()
        PictureBox5.BorderStyle = BorderStyle.Fixed3D
        PictureBox37.Visible = False
        Label19.Visible = True
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False

        ' ShellExecute with the "open" verb starts the named program relative to the current
        ' directory. The form handle is passed as the owner window.
        cmd = "open"
        Dim programa As String
        programa = "Oráculo.exe"
        ' The call's return value is ignored, so a missing program gives no message from this
        ' handler.
        ShellExecute(Me.Handle.ToInt32, cmd, programa, vbNullString, vbNullString, 1)
        Timer1.Enabled = False
        PictureBox3.Visible = False
        PictureBox3.BorderStyle = BorderStyle.None
        PictureBox3.BackColor = Color.White
        mnuCiclo.BackColor = Color.White
        mnuOp.BackColor = Color.White
    End Sub
    'mouse
    Private Sub mnuCiclo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCiclo.MouseLeave
        Label12.Text = ""
        Label12.Visible = False
    End Sub
    Private Sub mnuCiclo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mnuCiclo.MouseMove
        ' While Form6 is visible, hovering the menu only clears Label1 and shows no Label12 hint.
        If Form6.Visible = True Then
            Label1.Text = ""
        Else
            Label12.Text = "Anotá en que momento de tu Ciclo Menstrual estás"
            Label12.Visible = True
        End If
    End Sub
    Private Sub mnuOp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOp.MouseLeave
        Label12.Text = ""
        Label12.Visible = False
    End Sub
    Private Sub mnuOp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles mnuOp.MouseMove
        If Form6.Visible = True Then
            Label1.Text = ""
        Else
            Label12.Text = "Anotá como te sentís hoy..."
            Label12.Visible = True
        End If
    End Sub
    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.GotFocus
        ' The box is emptied on every focus, so a retry always starts from blank.
        Label1.Visible = True
        TextBox5.Text = ""
        ' TextBox4 being visible means a first password is already showing, so the prompt asks for
        ' it to be typed again.
        If TextBox4.Visible = True Then
            Label1.Text = " Volvé a escribír  la contraseña y ENTER..."
        Else
            Label1.Text = " Escribí  tu contraseña y ENTER..."
        End If
        ' Masks the typed characters with asterisks.
        TextBox5.PasswordChar = "*"
    End Sub
    Private Sub TextBox5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' The password box filters keys through LePuCo, not the LePuCol used by the date boxes.
        Dim OK As Short = LePuCo(KeyAscii)
        modificado = True

        KeyAscii = OK
        Select Case KeyAscii

            Case 13
                If TextBox5.Text = "" Then
                    If fCastIng Then
                        MsgBox("Colocá tu contraseña...", MsgBoxStyle.Exclamation, "Asi no...")
                    Else
                        MsgBox("Deve inserir uma senha...", MsgBoxStyle.Exclamation, "Asim não...")
                    End If
                    TextBox5.Focus()
                    Exit Select
                End If
                ' A non-empty Enter moves focus away, which runs TextBox5_Leave where the
                ' comparison with TextBox4 happens.
                TextBox5.Enabled = True
                TextBox5.Visible = True
                Label1.Focus()
            Case Else
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub TextBox5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.Leave
        ' With Button1 already hidden, leaving the password box only sends the user on to the
        ' recovery-name box, with no comparison.
        If Button1.Visible = False Then
            TextBox6.Focus()
            Exit Sub
        End If
        ' A match with TextBox4 hides the password controls and Button1, and starts Timer1. It
        ' also enables the menus, picture buttons and Form3, and shows the main pictures.
        If TextBox5.Text = TextBox4.Text Then
            TextBox7.Visible = False
            Button1.Visible = False
            Timer1.Enabled = True
            mnuCiclo.Enabled = True
            PictureBox5.Enabled = True
            mnuOp.Enabled = True
            PictureBox1.Enabled = True
            PictureBox2.Enabled = True
            TextBox5.Visible = False
            TextBox4.Visible = False
            Form3.Enabled = True
            TextBox6.Visible = False
            PictureBox1.Visible = True
            PictureBox10.Visible = True
            PictureBox11.Visible = True
            PictureBox4.Visible = True
            PictureBox2.Visible = True
            PictureBox5.Visible = True
            Label15.Visible = True
            Exit Sub
        Else
            ' On a mismatch, only the message changes, and every control stays as it was.
            Label1.Text = "Contraseña equivocada..."
        End If
    End Sub
    Private Sub DinámicoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DinámicoToolStripMenuItem.Click
        ' Mood items follow the same rule: the clicked one stays checked, and
        ' SociableToolStripMenuItem, BajoToolStripMenuItem and NuloToolStripMenuItem are cleared.
        If (DinámicoToolStripMenuItem.Checked) Then
            SociableToolStripMenuItem.Checked = False
            BajoToolStripMenuItem.Checked = False
            NuloToolStripMenuItem.Checked = False
        Else
            DinámicoToolStripMenuItem.Checked = True
        End If
        ' Label2 shows the chosen mood, and Label13 shows the same acknowledgement the cycle menu
        ' uses.
        Label2.Visible = True
        Label2.Text = "Estas Dinámica"
        Label13.Visible = True ' acuse
    End Sub
    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.GotFocus
        Label1.Visible = True
        Label1.Text = "Escribi un nombre secreto intimo (por si te olvidas la contraseña)..."
    End Sub
    Private Sub TextBox6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' The recovery name uses the same LePuCo key filter as the password.
        Dim OK As Short = LePuCo(KeyAscii)
        modificado = True

        KeyAscii = OK
        Select Case KeyAscii

            Case 13
                If TextBox6.Text = "" Then
                    If fCastIng Then
                        MsgBox("Colocá tu nombre intimo...", MsgBoxStyle.Exclamation, "Asi no...")
                    Else
                        MsgBox("Deve inserir um nome...", MsgBoxStyle.Exclamation, "Asim não...")
                    End If
                    TextBox6.Focus()
                    Exit Select
                Else
                    ' Only the dialog's FileName and Filter are set, and the dialog is not shown,
                    ' so the name is always written to "olvido.Age" relative to the current
                    ' directory.
                    SaveFileDialog1.FileName = "olvido.Age"
                    SaveFileDialog1.Filter = "Archivos de Agenda (olvido.Age)|olvido.Age"
                    Dim TmpString, ArchNum
                    TmpString = TextBox6.Text
                    ' File number 1 is closed before FreeFile is asked for a number, so no earlier
                    ' open file stays on that number.
                    FileClose(1)
                    ArchNum = FreeFile()
                    NombreArchivo = SaveFileDialog1.FileName
                    ' Output mode creates the file or replaces its earlier contents, so only the
                    ' latest name is kept.
                    FileOpen(ArchNum, NombreArchivo, OpenMode.Output)
                    PrintLine(1, TmpString)
                    FileClose(1)
                    ' Exit Sub returns before the key-code write-back below, so the Enter key is
                    ' not marked as handled.
                    Label1.Focus()
                    Exit Sub
                End If
            Case Else
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
