Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts password recovery. It reads the first line of olvido.Age into TextBox6 as the
    ''' expected secret name, then shows TextBox7 so the user can type the name again. The file name
    ''' is relative, so Dir and FileOpen both resolve it against the process's current working
    ''' directory.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ArchNum As Object
        Dim NomPat As Object
        ' Without a saved secret name there is no way to recover the password.
        If Dir("olvido.Age") = "" Then Exit Sub
        InVisiblePic()
        ' Button1's caption becomes a prompt during recovery. TextBox5 is hidden so the
        ' confirmation box is not shown while the name is being asked for.
        Button1.Text = "Escribí tu nombre.."
        TextBox5.Visible = False
        CMDialog1Open.Dispose()
        ' A filter string pairs a description with a pattern, separated by "|". This pattern
        ' matches only the exact file name olvido.Age.
        CMDialog1Open.Filter = "Archivos de Agenda (olvido.Age)|olvido.Age"
        With CMDialog1Open
            .InitialDirectory = My.Application.Info.DirectoryPath
            NombreArchivo = "olvido.Age"
        End With
        ' FreeFile returns a file number that is not currently open. It is kept in ArchNum and
        ' used for the open, the read and the close below.
        ArchNum = FreeFile()
        NombreArchivo = "olvido.Age"
        ' Input mode opens the file for sequential reading only. Nothing in this handler catches
        ' errors, so a failure to open or read leaves the handler with an exception.
        FileOpen(ArchNum, NombreArchivo, OpenMode.Input)
        ' LineInput reads up to the first line break, so only the first line of the file counts as
        ' the name. On an empty file, LineInput raises an end-of-file error instead of returning
        ' an empty string.
        NomPat = LineInput(ArchNum)
        ' TextBox6 holds the expected name. TextBox7_Leave compares the typed name against it.
        TextBox6.Text = NomPat
        ' The file is closed right after the single read, so the file number is free again before
        ' the handler continues.
        FileClose(ArchNum)
        ' The file's existence is checked again after the read. If the file is gone by now,
        ' TextBox7 is never shown and recovery stops here.
        If Dir(NombreArchivo) = "" Then Exit Sub
        ' Reset puts the dialog's properties back to their defaults, which drops the olvido.Age
        ' filter set above.
        CMDialog1Open.Reset()
        ' Showing TextBox7 and giving it focus fires TextBox7_GotFocus, which sets the prompt and
        ' masks the input.
        TextBox7.Visible = True
        TextBox7.Focus()
    End Sub
    ''' <summary>
    ''' GotFocus runs every time TextBox7 receives focus, so the prompt position, the prompt text
    ''' and the masking are applied again on each visit, not only the first.
    ''' </summary>
    Private Sub TextBox7_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.GotFocus
        Label1.Top = 20
        Label1.Text = " Escribí  tu nombre secreto intimo y ENTER..."
        ' PasswordChar only changes how the characters are drawn. Text still holds what was typed,
        ' and that plain text is what TextBox7_Leave compares with TextBox6.
        TextBox7.PasswordChar = "*"
    End Sub
    ''' <summary>
    ''' Enter ends the name entry. The name is not checked here; the check happens in
    ''' TextBox7_Leave.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        ' Asc turns the typed character into its code. Enter, for example, gives 13, which the
        ' Select below matches.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' LePuCo receives the key code and returns the code to use instead. Its result decides
        ' which character reaches the box, and a result of 0 throws the key away (see the last
        ' line of this handler).
        KeyAscii = LePuCo(KeyAscii)
        ' modificado is set to True for every key that arrives, including Enter and keys that
        ' LePuCo discards.
        modificado = True
        Select Case KeyAscii
            Case 13
                If TextBox7.Text = "" Then
                    ' fCastIng picks the language of the warning: True gives the Spanish text,
                    ' False the Portuguese one. In both cases focus returns to the empty box.
                    If fCastIng = True Then MsgBox("Colocá el nombre...", MsgBoxStyle.Exclamation, "Asi no...") Else MsgBox("Deve inserir o nome...", MsgBoxStyle.Exclamation, "Asim não...")
                    TextBox7.Focus()
                Else
                    TextBox7.Enabled = True
                    TextBox7.Visible = True
                    ' Focus is asked to move to Label1 so that TextBox7 is left. The comparison
                    ' with the stored name runs in TextBox7_Leave, not here.
                    Label1.Focus()
                End If
            Case Else
        End Select
        ' The code, possibly changed, is written back into the event. If LePuCo returned 0,
        ' Handled is set so that the box inserts nothing.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    ''' <summary>
    ''' Leave runs whenever focus leaves TextBox7, whether by Enter, Tab or a mouse click. A partly
    ''' typed name is therefore compared too.
    ''' </summary>
    Private Sub TextBox7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Leave
        ' The typed name must equal the first line of olvido.Age. On a mismatch, TextBox7 stays
        ' visible and Button1 is shown so recovery can be started again.
        If TextBox7.Text <> TextBox6.Text Then
            Label1.Text = "Nombre equivocado..."
            Button1.Visible = True
            Exit Sub
        End If
        ' Copying TextBox4 into TextBox5 makes the two equal. That equality is exactly what
        ' TextBox6_Leave tests before unlocking, so a correct secret name takes the place of
        ' typing the password confirmation.
        TextBox5.Text = TextBox4.Text
        TextBox4.Visible = True
        TextBox5.Visible = True
        ' Focus moves to TextBox5 before TextBox7 and TextBox6 are hidden, so the focus does not
        ' fall on a control that is about to disappear.
        TextBox5.Focus()
        TextBox7.Visible = False
        TextBox6.Visible = False
        Button1.Visible = True
    End Sub
    ''' <summary>
    ''' Password entry. Pressing Enter with a non-empty TextBox4 writes its text to senha.Age and
    ''' moves on to the confirmation box, TextBox5.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Keys pass through LePuCo in the same way as in TextBox7_KeyPress, so both boxes accept
        ' the same characters.
        KeyAscii = LePuCo(KeyAscii)
        modificado = True
        Select Case KeyAscii
            Case 13
                ' An empty password is refused with a warning in the language chosen by fCastIng.
                ' TextBox5 is hidden so that no confirmation is asked for.
                If TextBox4.Text = "" Then
                    If fCastIng = True Then MsgBox("Colocá tu contraseña...", MsgBoxStyle.Exclamation, "Asi no...") Else MsgBox("Deve inserir uma senha...", MsgBoxStyle.Exclamation, "Asim não...")
                    TextBox4.Focus()
                    TextBox5.Visible = False
                Else : On Error GoTo SalVacio
                    ' From here on, any run-time error in the save steps jumps to SalVacio. The
                    ' error trap stays in effect for the rest of the handler.
                    TextBox5.Visible = True
                    TextBox4.BorderStyle = BorderStyle.FixedSingle
                    ' SaveFileDialog1 only carries the file name and filter; the dialog is never
                    ' shown. The file written is therefore senha.Age, relative to the current
                    ' working directory.
                    SaveFileDialog1.FileName = "senha.Age"
                    SaveFileDialog1.Filter = "Archivos de Agenda (senha.Age)|senha.Age"
                    Dim TmpString As String = TextBox4.Text
                    Dim ArchNum As Object
                    ' FileClose(1) first releases file number 1 in case it is still open, because
                    ' FileOpen fails on a number that is already in use.
                    FileClose(1)
                    ArchNum = FreeFile()
                    NombreArchivo = SaveFileDialog1.FileName
                    ' Output mode creates the file, or empties it if it exists. After the write,
                    ' the file holds only this one password line, and any earlier content is gone.
                    FileOpen(1, NombreArchivo, OpenMode.Output)
                    ' PrintLine writes the text followed by a line break, so a later LineInput
                    ' reads the password back as exactly one line.
                    PrintLine(1, TmpString)
                    FileClose(1)
                    TextBox5.Focus()
' SalVacio is reached both after a successful save and after an error. Err.Number is 0 on success,
' so the file is closed again and the message shown only when a step failed.
SalVacio:
                    If Err.Number Then FileClose(1) : MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
                End If
            Case Else
        End Select
        ' The key code from LePuCo is written back here for both the Enter case and every other
        ' key. A code of 0 suppresses the character.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
    ''' <summary>
    ''' Unlock step. When focus leaves TextBox6, the confirmation in TextBox5 must match the
    ''' password in TextBox4 exactly before the rest of the form, and Form3, are enabled.
    ''' </summary>
    Private Sub TextBox6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.Leave
        ' A mismatch such as "abc" against "abd" only shows a message. No control is enabled, so
        ' the form stays locked until a later Leave finds the two texts equal.
        If TextBox5.Text <> TextBox4.Text Then
            Label1.Text = "Contraseña equivocada..."
            Exit Sub
        End If
        TextBox7.Visible = False
        Button1.Visible = False
        ' Everything from here on runs only after a successful match: the timer, both menus and
        ' the picture boxes become usable.
        Timer1.Enabled = True
        mnuCiclo.Enabled = True
        PictureBox5.Enabled = True
        mnuOp.Enabled = True
        PictureBox1.Enabled = True
        PictureBox1.Visible = True
        PictureBox3.Visible = True
        PictureBox10.Visible = True
        PictureBox11.Visible = True
        PictureBox2.Enabled = True
        TextBox5.Visible = False
        TextBox4.Visible = False
        ' Form3 is enabled as part of the same unlock, so a successful password also affects that
        ' form and not only this one.
        Form3.Enabled = True
        ' The password, confirmation and name boxes are hidden last, so none of them stays on
        ' screen after unlocking.
        TextBox6.Visible = False
    End Sub
    ''' <summary>
    ''' Removes the hover hint for Button1 that Button1_MouseMove sets.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Label16.Visible = False
        Label16.Text = ""
        ' InVisiblePic is called on leave only while TextBox6 or TextBox5 is visible, that is,
        ' during recovery or password entry. Button1_MouseMove calls it every time without a
        ' condition.
        If TextBox6.Visible = True Or TextBox5.Visible = True Then
            InVisiblePic()
        End If
    End Sub
    ''' <summary>
    ''' MouseMove fires again and again while the pointer moves over Button1, so these assignments
    ''' are repeated on every movement.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        InVisiblePic()
        Label16.Visible = True
        Label16.Top = 150
        Label16.Text = "Click si olvidasté la contraseña"
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        ' End comes after the Try block, so the program ends whether or not the MCI call fails.
        ' End stops execution at once, without raising the forms' closing events.
        Try
            ' "Close All" is an MCI command string that closes every MCI device the application
            ' has open. Any media it is playing therefore stops before the program exits.
            mciExecute("Close All")
        Catch ex As Exception
            ' A failed MCI call only produces this message; the program still ends afterwards.
            MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
        End Try
        End
    End Sub
    ''' <summary>
    ''' Each date field follows the same hover pattern: MouseMove writes an input hint into Label6,
    ''' and MouseLeave clears it.
    ''' </summary>
    Private Sub TextBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.MouseLeave
        Label6.Text = ""
    End Sub
    Private Sub TextBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        Label6.Text = "Colocá el día (Ej.: 6) Enter"
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Label6.Text = ""
    End Sub
    Private Sub PictureBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ' Of the hover handlers here, only PictureBox2's makes Label6 visible as well. The others
        ' change only its text.
        Label6.Visible = True
        Label6.Text = "CLIC para fase lunar según el día"
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        Label6.Text = ""
    End Sub
    Private Sub PictureBox5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        Label6.Text = "Oráculo con Runas"
    End Sub
    ''' <summary>
    ''' This leave handler is empty. The year hint therefore stays in Label6 until another hover
    ''' handler writes over it.
    ''' </summary>
    Private Sub TextBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.MouseLeave
    End Sub
    Private Sub TextBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseMove
        Label6.Text = "Colocá el Año (Ej.: 2015)"
    End Sub
    Private Sub TextBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.MouseLeave
        Label6.Text = ""
    End Sub
    Private Sub TextBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseMove
        Label6.Text = "Colocá el Mes (Ej.: 8) Enter"
    End Sub
    ''' <summary>
    ''' Energy group (Sociable, Dinámico, Bajo, Nulo). Whatever Checked holds when Click runs, this
    ''' item ends up checked. The other items are cleared only when it was already checked, and
    ''' Label2 shows the choice.
    ''' </summary>
    Private Sub SociableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SociableToolStripMenuItem.Click
        ' Example: Bajo is checked and Sociable arrives with Checked True, so Dinámico, Bajo and
        ' Nulo are cleared. If Sociable arrives unchecked instead, it is only set to True, and
        ' Bajo stays checked too.
        If SociableToolStripMenuItem.Checked = True Then
            DinámicoToolStripMenuItem.Checked = False
            BajoToolStripMenuItem.Checked = False
            NuloToolStripMenuItem.Checked = False
        Else : SociableToolStripMenuItem.Checked = True
        End If
        ' Label13 is made visible by the energy, sexual and dream groups. The emotion, cycle and
        ' physical groups never touch it.
        Label2.Visible = True
        Label2.Text = "Estas sociable"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Same rule as Sociable. Bajo clears Sociable, Dinámico and Nulo, and Label2 reports low
    ''' energy.
    ''' </summary>
    Private Sub BajoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BajoToolStripMenuItem.Click
        If BajoToolStripMenuItem.Checked = True Then
            SociableToolStripMenuItem.Checked = False
            DinámicoToolStripMenuItem.Checked = False
            NuloToolStripMenuItem.Checked = False
        Else : BajoToolStripMenuItem.Checked = True
        End If
        Label2.Visible = True
        Label2.Text = "Energia baja.."
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Same rule. Nulo clears the other three energy items, and Label2 reports no energy.
    ''' </summary>
    Private Sub NuloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuloToolStripMenuItem.Click
        If NuloToolStripMenuItem.Checked = True Then
            SociableToolStripMenuItem.Checked = False
            DinámicoToolStripMenuItem.Checked = False
            BajoToolStripMenuItem.Checked = False
        Else : NuloToolStripMenuItem.Checked = True
        End If
        Label2.Visible = True
        Label2.Text = "Energia Nula"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Emotion group of eight items, shown in Label8. When the clicked item is already checked, the
    ''' other seven are cleared; otherwise it is only set to checked. Label13 is left unchanged.
    ''' </summary>
    Private Sub TranquilidadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranquilidadToolStripMenuItem.Click
        If TranquilidadToolStripMenuItem.Checked = True Then
            ArmoniaToolStripMenuItem.Checked = False
            EnfadoToolStripMenuItem.Checked = False
            IrritabilidadToolStripMenuItem.Checked = False
            AfectoToolStripMenuItem.Checked = False
            InstintosMaternalesToolStripMenuItem.Checked = False
            IntuicionToolStripMenuItem.Checked = False
            FacultadesSiquicasToolStripMenuItem.Checked = False
        Else : TranquilidadToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Estoy tranquila"
    End Sub
    ''' <summary>
    ''' Armonía clears the other seven emotion items, in the same way as Tranquilidad.
    ''' </summary>
    Private Sub ArmoniaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArmoniaToolStripMenuItem.Click
        If ArmoniaToolStripMenuItem.Checked = True Then
            EnfadoToolStripMenuItem.Checked = False
            IrritabilidadToolStripMenuItem.Checked = False
            AfectoToolStripMenuItem.Checked = False
            InstintosMaternalesToolStripMenuItem.Checked = False
            IntuicionToolStripMenuItem.Checked = False
            FacultadesSiquicasToolStripMenuItem.Checked = False
            TranquilidadToolStripMenuItem.Checked = False
        Else : ArmoniaToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Estoy en armonia"
    End Sub
    ''' <summary>
    ''' Enfado clears the other seven emotion items and shows the anger text in Label8.
    ''' </summary>
    Private Sub EnfadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnfadoToolStripMenuItem.Click
        If EnfadoToolStripMenuItem.Checked = True Then
            IrritabilidadToolStripMenuItem.Checked = False
            AfectoToolStripMenuItem.Checked = False
            InstintosMaternalesToolStripMenuItem.Checked = False
            IntuicionToolStripMenuItem.Checked = False
            FacultadesSiquicasToolStripMenuItem.Checked = False
            TranquilidadToolStripMenuItem.Checked = False
            ArmoniaToolStripMenuItem.Checked = False
        Else : EnfadoToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Emoción de enojo"
    End Sub
    ''' <summary>
    ''' Irritabilidad follows the same rule, and Label8 reports irritability.
    ''' </summary>
    Private Sub IrritabilidadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IrritabilidadToolStripMenuItem.Click
        If IrritabilidadToolStripMenuItem.Checked = True Then
            AfectoToolStripMenuItem.Checked = False
            InstintosMaternalesToolStripMenuItem.Checked = False
            IntuicionToolStripMenuItem.Checked = False
            FacultadesSiquicasToolStripMenuItem.Checked = False
            TranquilidadToolStripMenuItem.Checked = False
            ArmoniaToolStripMenuItem.Checked = False
            EnfadoToolStripMenuItem.Checked = False
        Else : IrritabilidadToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Estoy Irritable"
    End Sub
    ''' <summary>
    ''' Afecto follows the same rule, and Label8 reports affection.
    ''' </summary>
    Private Sub AfectoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfectoToolStripMenuItem.Click
        If AfectoToolStripMenuItem.Checked = True Then
            InstintosMaternalesToolStripMenuItem.Checked = False
            IntuicionToolStripMenuItem.Checked = False
            FacultadesSiquicasToolStripMenuItem.Checked = False
            TranquilidadToolStripMenuItem.Checked = False
            ArmoniaToolStripMenuItem.Checked = False
            EnfadoToolStripMenuItem.Checked = False
            IrritabilidadToolStripMenuItem.Checked = False
        Else : AfectoToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Estoy afectuosa"
    End Sub
    ''' <summary>
    ''' Instintos maternales follows the same rule. Label8's text changes, but the item's own
    ''' checked state follows the same two branches.
    ''' </summary>
    Private Sub InstintosMaternalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstintosMaternalesToolStripMenuItem.Click
        If InstintosMaternalesToolStripMenuItem.Checked = True Then
            IntuicionToolStripMenuItem.Checked = False
            FacultadesSiquicasToolStripMenuItem.Checked = False
            TranquilidadToolStripMenuItem.Checked = False
            ArmoniaToolStripMenuItem.Checked = False
            EnfadoToolStripMenuItem.Checked = False
            IrritabilidadToolStripMenuItem.Checked = False
            AfectoToolStripMenuItem.Checked = False
        Else : InstintosMaternalesToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Tengo instintos maternales"
    End Sub
    ''' <summary>
    ''' Intuición follows the same rule and clears the seven other emotion items.
    ''' </summary>
    Private Sub IntuicionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntuicionToolStripMenuItem.Click
        If IntuicionToolStripMenuItem.Checked = True Then
            FacultadesSiquicasToolStripMenuItem.Checked = False
            TranquilidadToolStripMenuItem.Checked = False
            ArmoniaToolStripMenuItem.Checked = False
            EnfadoToolStripMenuItem.Checked = False
            IrritabilidadToolStripMenuItem.Checked = False
            AfectoToolStripMenuItem.Checked = False
            InstintosMaternalesToolStripMenuItem.Checked = False
        Else : IntuicionToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Estoy con intuición"
    End Sub
    ''' <summary>
    ''' Facultades psíquicas is the last emotion item handled here. It clears the seven others and
    ''' shows its short label in Label8.
    ''' </summary>
    Private Sub FacultadesSiquicasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacultadesSiquicasToolStripMenuItem.Click
        If FacultadesSiquicasToolStripMenuItem.Checked = True Then
            TranquilidadToolStripMenuItem.Checked = False
            ArmoniaToolStripMenuItem.Checked = False
            EnfadoToolStripMenuItem.Checked = False
            IrritabilidadToolStripMenuItem.Checked = False
            AfectoToolStripMenuItem.Checked = False
            InstintosMaternalesToolStripMenuItem.Checked = False
            IntuicionToolStripMenuItem.Checked = False
        Else : FacultadesSiquicasToolStripMenuItem.Checked = True
        End If
        Label8.Visible = True
        Label8.Text = "Tengo Fac. Psiquicas"
    End Sub
    ''' <summary>
    ''' Cycle group, shown in Label3. When already checked, this item clears the six other cycle
    ''' items. Choosing it also hides TextBox8.
    ''' </summary>
    Private Sub TiempoDeEmbarazoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiempoDeEmbarazoToolStripMenuItem.Click
        If TiempoDeEmbarazoToolStripMenuItem.Checked = True Then
            HoyMenstruéToolStripMenuItem.Checked = False
            DíasDeMenstruaciónToolStripMenuItem.Checked = False
            DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
            Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
            DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
            SiYaNoMestruasMásToolStripMenuItem.Checked = False
        Else : TiempoDeEmbarazoToolStripMenuItem.Checked = True
        End If
        Label3.Visible = True
        Label3.Text = "Tiempo de embarazo"
        ' TextBox8 is hidden for both pregnancy and no-longer-menstruating.
        TextBox8.Visible = False
    End Sub
    ''' <summary>
    ''' Restores the normal caption that the MouseMove handler below replaced while the pointer was
    ''' over the item.
    ''' </summary>
    Private Sub TiempoDeEmbarazoToolStripMenuItem_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiempoDeEmbarazoToolStripMenuItem.MouseLeave
        TiempoDeEmbarazoToolStripMenuItem.Text = "Tiempo de Embarazo"
    End Sub
    ''' <summary>
    ''' While the pointer is over the item, its caption is swapped for an alternative text until
    ''' MouseLeave puts the original back.
    ''' </summary>
    Private Sub TiempoDeEmbarazoToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TiempoDeEmbarazoToolStripMenuItem.MouseMove
        TiempoDeEmbarazoToolStripMenuItem.Text = "Reino de la Gran Madre"
    End Sub
    ''' <summary>
    ''' Same cycle rule: clears the six others, including Tiempo de embarazo, sets Label3 and hides
    ''' TextBox8.
    ''' </summary>
    Private Sub SiYaNoMestruasMásToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiYaNoMestruasMásToolStripMenuItem.Click
        If SiYaNoMestruasMásToolStripMenuItem.Checked = True Then
            HoyMenstruéToolStripMenuItem.Checked = False
            DíasDeMenstruaciónToolStripMenuItem.Checked = False
            DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
            Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
            DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
            TiempoDeEmbarazoToolStripMenuItem.Checked = False
        Else : SiYaNoMestruasMásToolStripMenuItem.Checked = True
        End If
        Label3.Visible = True
        Label3.Text = "No Menstruas más"
        TextBox8.Visible = False
    End Sub
    ''' <summary>
    ''' Puts back the item's normal caption after the hover text.
    ''' </summary>
    Private Sub SiYaNoMestruasMásToolStripMenuItem_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiYaNoMestruasMásToolStripMenuItem.MouseLeave
        SiYaNoMestruasMásToolStripMenuItem.Text = "Si ya no Menstruas más"
    End Sub
    ''' <summary>
    ''' Shows an alternative caption while the pointer is over this item.
    ''' </summary>
    Private Sub SiYaNoMestruasMásToolStripMenuItem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SiYaNoMestruasMásToolStripMenuItem.MouseMove
        SiYaNoMestruasMásToolStripMenuItem.Text = "Tiempo de sabiduria..."
    End Sub
    ''' <summary>
    ''' Physical group of three items, shown in Label5. Each handler clears the other two when its
    ''' own item was already checked.
    ''' </summary>
    Private Sub FatigaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FatigaToolStripMenuItem.Click
        If FatigaToolStripMenuItem.Checked = True Then
            AntojoDeAlimentosToolStripMenuItem.Checked = False
            CambiosFisicosToolStripMenuItem.Checked = False
        Else : FatigaToolStripMenuItem.Checked = True
        End If
        Label5.Visible = True
        Label5.Text = "Estoy con fatiga"
    End Sub
    ''' <summary>
    ''' Antojo clears Fatiga and Cambios físicos, and Label5 reports the craving.
    ''' </summary>
    Private Sub AntojoDeAlimentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AntojoDeAlimentosToolStripMenuItem.Click
        If AntojoDeAlimentosToolStripMenuItem.Checked = True Then
            FatigaToolStripMenuItem.Checked = False
            CambiosFisicosToolStripMenuItem.Checked = False
        Else : AntojoDeAlimentosToolStripMenuItem.Checked = True
        End If
        Label5.Visible = True
        Label5.Text = "Antojo de comer"
    End Sub
    ''' <summary>
    ''' Cambios físicos clears the other two physical items, and Label5 reports the change.
    ''' </summary>
    Private Sub CambiosFisicosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiosFisicosToolStripMenuItem.Click
        If CambiosFisicosToolStripMenuItem.Checked = True Then
            FatigaToolStripMenuItem.Checked = False
            AntojoDeAlimentosToolStripMenuItem.Checked = False
        Else : CambiosFisicosToolStripMenuItem.Checked = True
        End If
        Label5.Visible = True
        Label5.Text = "Siento cambios físicos"
    End Sub
    ''' <summary>
    ''' Sexual group of ten items, shown in Label7 and also showing Label13. When the item is
    ''' already checked, the nine others are cleared; otherwise it is only set to checked.
    ''' </summary>
    Private Sub ActivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivaToolStripMenuItem.Click
        If ActivaToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
        Else : ActivaToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Sexualmente Activa"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Pasiva clears the nine other sexual items, Activa included.
    ''' </summary>
    Private Sub PasivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasivaToolStripMenuItem.Click
        If PasivaToolStripMenuItem.Checked = True Then
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : PasivaToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Sexualmente pasiva"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Erótica follows the same ten-item rule.
    ''' </summary>
    Private Sub ÉroticaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÉroticaToolStripMenuItem.Click
        If ÉroticaToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : ÉroticaToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Erótica"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Sensual follows the same ten-item rule, and Label7 shows its name.
    ''' </summary>
    Private Sub SensualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SensualToolStripMenuItem.Click
        If SensualToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : SensualToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Sensual"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Exigente follows the same rule and clears the other nine.
    ''' </summary>
    Private Sub ExigenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExigenteToolStripMenuItem.Click
        If ExigenteToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : ExigenteToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Exigente"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Agresiva follows the same rule and clears the other nine.
    ''' </summary>
    Private Sub AgresivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgresivaToolStripMenuItem.Click
        If AgresivaToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : AgresivaToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Agresiva"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Nula follows the same rule. It is distinct from the energy item Nulo, which writes to
    ''' Label2.
    ''' </summary>
    Private Sub NulaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NulaToolStripMenuItem.Click
        If NulaToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : NulaToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Nula"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Cariñosa follows the same rule and clears the other nine.
    ''' </summary>
    Private Sub CariñosaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariñosaToolStripMenuItem.Click
        If CariñosaToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : CariñosaToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Cariñosa"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Protectora follows the same rule and clears the other nine.
    ''' </summary>
    Private Sub ProtectoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtectoraToolStripMenuItem.Click
        If ProtectoraToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            LujuriosaToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : ProtectoraToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Protectora"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Lujuriosa follows the same rule. Every handler in this group also shows Label13.
    ''' </summary>
    Private Sub LujuriosaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LujuriosaToolStripMenuItem.Click
        If LujuriosaToolStripMenuItem.Checked = True Then
            PasivaToolStripMenuItem.Checked = False
            ÉroticaToolStripMenuItem.Checked = False
            SensualToolStripMenuItem.Checked = False
            ExigenteToolStripMenuItem.Checked = False
            AgresivaToolStripMenuItem.Checked = False
            NulaToolStripMenuItem.Checked = False
            CariñosaToolStripMenuItem.Checked = False
            ProtectoraToolStripMenuItem.Checked = False
            ActivaToolStripMenuItem.Checked = False
        Else : LujuriosaToolStripMenuItem.Checked = True
        End If
        Label7.Visible = True
        Label7.Text = "Lujuriosa"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Dream group of eight items, shown in Label9 and also showing Label13. When already checked,
    ''' this item clears the seven others; otherwise it is only set to checked.
    ''' </summary>
    Private Sub RelacionesSexualesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelacionesSexualesToolStripMenuItem.Click
        If RelacionesSexualesToolStripMenuItem.Checked = True Then
            InteraccionConHombreMujeresToolStripMenuItem.Checked = False
            ColoresiNtensosToolStripMenuItem.Checked = False
            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = False
            PofeicosOPsiquicosToolStripMenuItem.Checked = False
            RecurrentesToolStripMenuItem.Checked = False
            MiedosToolStripMenuItem.Checked = False
            ConFamiliaresToolStripMenuItem.Checked = False
        Else : RelacionesSexualesToolStripMenuItem.Checked = True
        End If
        Label9.Visible = True
        Label9.Text = "Relaciones Sexuales"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Interacción clears the seven other dream items, in the same way as Relaciones sexuales.
    ''' </summary>
    Private Sub InteraccionConHombreMujeresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InteraccionConHombreMujeresToolStripMenuItem.Click
        If InteraccionConHombreMujeresToolStripMenuItem.Checked = True Then
            RelacionesSexualesToolStripMenuItem.Checked = False
            ColoresiNtensosToolStripMenuItem.Checked = False
            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = False
            PofeicosOPsiquicosToolStripMenuItem.Checked = False
            RecurrentesToolStripMenuItem.Checked = False
            MiedosToolStripMenuItem.Checked = False
            ConFamiliaresToolStripMenuItem.Checked = False
        Else : InteraccionConHombreMujeresToolStripMenuItem.Checked = True
        End If
        Label9.Visible = True
        Label9.Text = "Interacción Hombre-Mujer"
        Label13.Visible = True
    End Sub
    ''' <summary>
    ''' Colores intensos follows the same rule and writes its text to Label9.
    ''' </summary>
    Private Sub ColoresiNtensosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColoresiNtensosToolStripMenuItem.Click
        If ColoresiNtensosToolStripMenuItem.Checked = True Then
            RelacionesSexualesToolStripMenuItem.Checked = False
            InteraccionConHombreMujeresToolStripMenuItem.Checked = False
            AnimalesDeIndoleMágicoToolStripMenuItem.Checked = False
            PofeicosOPsiquicosToolStripMenuItem.Checked = False
            RecurrentesToolStripMenuItem.Checked = False
            MiedosToolStripMenuItem.Checked = False
            ConFamiliaresToolStripMenuItem.Checked = False
        Else : ColoresiNtensosToolStripMenuItem.Checked = True
        End If
        Label9.Visible = True
        Label9.Text = "Colores intensos"
        Label13.Visible = True
    End Sub
End Class
