' Handles the main form's icon clicks, calendar picks and help labels for an agenda app spread
' over several forms. Three icon handlers open the people agenda on Form3, the activity agenda on
' Form1 or the women's agenda on Form6. Each one closes MCI playback, hides the six month
' calendars, stops this form's three timers and checks exactly one CheckBox1 among Form1, Form3,
' Form6 and frmEdito1. Label19_Click later reads those check boxes to decide which help text to
' show. MonthCalendar4 estimates a moon phase from a date, MonthCalendar6 searches Form1's DAO
' database by date, and MonthCalendar5 writes a date and time into Form1.
Partial Public Class form5
    Inherits System.Windows.Forms.Form

    Private Sub MonthCalendar4_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar4.DateSelected
        ' SelectionEnd becomes text in the current culture's short date format, and the Mid slices
        ' below assume a dd/MM/yyyy layout: 10/05/2017 gives month 05 in Label1, day 10 in Label2
        ' and year 2017 in TextBox3.
        TextBox1.Text = Me.MonthCalendar4.SelectionEnd
        Label1.Text = Mid(TextBox1.Text, 4, 2)
        Label2.Text = Mid(TextBox1.Text, 1, 2)
        TextBox3.Text = Mid(TextBox1.Text, 7, 4)
        ' The day, month and year are copied from the controls into esteDay, estemonth and
        ' esteYear, which drive the two lookups and the sum below.
        esteDay = Label2.Text
        estemonth = Label1.Text
        esteYear = TextBox3.Text
        esteYear = TextBox3.Text
        Dim DiaLunar, DesfaseAño, Calcula, fase, DesfaseMes As Integer

        ' Month offset: January to March add nothing, and from April on the offset is the month
        ' number minus 3, so April gives 1 and December gives 9.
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

        '1 =Luna Nueva; 2= Luna camino a Creciente; 3= LunaCreciente; 4= Creciente camino Llena; 5=luna Llena; 6= llena camino menguante; 7= Luna Menguante; 8= Menguante camino a Nueva

        If esteYear = 2015 Then
            ' The year offsets come only from this fixed table, one per year from 2015 to 2025;
            ' 2017, for instance, adds 3.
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

        ' Example: 10 May 2017 gives 3 + 2 + 10 = 15. A year outside 2015 to 2025 matches no
        ' branch above, so DesfaseAño stays 0 and only the month and day count.
        Calcula = DesfaseAño + DesfaseMes + esteDay
        Label4.Text = Calcula

        ' Sums from 17 to 29 are used as they are. Any other sum is taken modulo 30, so 15 stays
        ' 15, 31 becomes 1 and 68 becomes 8.
        If Calcula = 17 Or Calcula = 18 Or Calcula = 19 Or Calcula = 20 Or Calcula = 21 Or Calcula = 22 Or Calcula = 23 Or Calcula = 24 Or Calcula = 25 Or Calcula = 26 Or Calcula = 27 Or Calcula = 28 Or Calcula = 29 Then
            DiaLunar = Calcula

        Else
            DiaLunar = Calcula Mod 30
        End If

        ' Label6 turns blue here and goes back to black, cleared, only in
        ' MonthCalendar4_MouseLeave.
        Label6.ForeColor = Color.Blue
        ' DiaLunar runs from 0 to 29, so the example above ends here as "Luna llena".
        If DiaLunar = 0 Then
            fase = 0
            ' Only the two new-moon branches also write the phase to Form3.Label19, so other
            ' phases leave that label's text as it was. In every branch Label1, which held the
            ' month, ends up holding the phase name.
            Form3.Label19.Text = "Luna nueva"
            Label6.Text = "Luna Nueva"
            Label1.Text = "Luna Nueva"
        ElseIf DiaLunar = 1 Or Calcula = -1 Then
            fase = 1
            Form3.Label19.Text = "Luna nueva"
            Label6.Text = "Luna Nueva"
            Label1.Text = "Luna Nueva"
        ElseIf DiaLunar = 2 Or DiaLunar = 3 Or DiaLunar = 4 Or DiaLunar = 5 Or DiaLunar = 6 Or DiaLunar = -2 Or DiaLunar = -3 Or DiaLunar = -4 Or DiaLunar = -5 Or DiaLunar = -6 Then
            fase = 2
            Label6.Text = "Luna camino a Creciente"
            Label1.Text = "Luna camino a Creciente"

        ElseIf DiaLunar = 7 Or DiaLunar = 8 Or DiaLunar = -7 Or DiaLunar = -8 Then
            fase = 3
            Label6.Text = "Luna Cresciente"
            Label1.Text = "Luna Cresciente"
        ElseIf DiaLunar = 9 Or DiaLunar = 10 Or DiaLunar = 11 Or DiaLunar = 12 Or DiaLunar = 13 Or DiaLunar = 14 Or DiaLunar = -14 Or DiaLunar = -9 Or DiaLunar = -10 Or DiaLunar = -11 Or DiaLunar = -12 Or DiaLunar = -13 Then
            fase = 4
            Label6.Text = "Creciente camino a llena"
            Label1.Text = "Creciente camino a llena"

        ElseIf DiaLunar = 15 Or DiaLunar = 16 Or DiaLunar = -15 Or DiaLunar = -16 Then
            fase = 5
            Label6.Text = "Luna llena"
            Label1.Text = "Luna llena"

        ElseIf DiaLunar = 17 Or DiaLunar = 18 Or DiaLunar = 19 Or DiaLunar = 20 Or DiaLunar = 21 Or DiaLunar = -17 Or DiaLunar = -18 Or DiaLunar = -19 Or DiaLunar = -20 Or DiaLunar = -21 Then
            fase = 6
            Label6.Text = "Llena camino a Menguante"
            Label1.Text = "Llena camino a Menguante"

        ElseIf DiaLunar = 22 Or DiaLunar = 23 Or DiaLunar = -22 Or DiaLunar = -23 Then
            fase = 7
            Label6.Text = "Luna Menguante"
            Label1.Text = "Luna Menguante"

        ElseIf DiaLunar = 24 Or DiaLunar = 25 Or DiaLunar = 26 Or DiaLunar = 27 Or DiaLunar = 28 Or DiaLunar = 29 Or DiaLunar = -24 Or DiaLunar = -25 Or DiaLunar = -26 Or DiaLunar = -27 Or DiaLunar = -28 Or DiaLunar = -29 Then
            fase = 8
            Label6.Text = "Menguante camino a Nueva"
            Label1.Text = "Menguante camino a Nueva"
        End If

    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        ' Form2's Timer2 is started, while this form's own three timers are stopped further down.
        Form2.Timer2.Enabled = True
        Dim nomemusica As String
        Dim retorno As Long
        Dim err As Exception
        ' Close All shuts every open MCI device, so a track started by another icon stops before
        ' this one plays.
        Dim cmd As String = "Close All"
        mciExecute _
            (cmd)
        AyudaInvisible()
        PictureBox37.Visible = True
        BordeStyl()
        PictureBox10.BorderStyle = BorderStyle.Fixed3D
        Label13.Visible = False
        Label19.Visible = True
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False
        MonthCalendar3.Visible = False
        MonthCalendar4.Visible = False
        MonthCalendar5.Visible = False
        MonthCalendar6.Visible = False
        frmEdito1.Visible = False

        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False

        Form3.Label19.Visible = True

        Form3.Show()
        Form6.CheckBox1.Checked = False
        Form1.CheckBox1.Checked = False
        ' Form3's CheckBox1 is left as the only one checked, so Label19_Click shows the
        ' people-agenda help.
        Form3.CheckBox1.Checked = True
        frmEdito1.CheckBox1.Checked = False
        Form1.Visible = False
        Form3.Label15.Enabled = True

        PictureBox1.Enabled = True
        Label1.Text = ""
        Form3.habilita()
        Form3.Text1.Enabled = True
        Form3.Text1.Visible = True
        Form3.Text2.Visible = True
        Form3.Text3.Visible = True
        Form3.Text5.Visible = True
        Form3.Text7.Visible = True
        Form3.Text6.Visible = True
        Form3.Text9.Visible = True
        Form3.Label2.Visible = True
        Form3.Label1.Visible = True

        ' Form3's field captions are set for a person's record: name, address, phone, e-mail,
        ' activities, city, DNI and meeting date.
        Form3.Label1.Text = "Nombre"
        Form3.Label2.Text = "Dirección"
        Form3.Label3.Text = "Telefono"
        Form3.Label5.Text = "E-mail"
        Form3.Label7.Text = "Actividades" & vbLf & "Compras"
        Form3.Label6.Text = "Ciudad"
        Form3.Label10.Text = "DNI"
        Form3.Label20.Text = "Fecha - Encuentro"

        Form3.Label3.Visible = True
        Form3.Label5.Visible = True
        Form3.Label6.Visible = True
        Form3.Label7.Visible = True
        Form3.Label10.Visible = True
        Form3.Label20.Visible = True

        Form6.Label19.Visible = True ' Form 6

        Form3.Text1.Focus()
        Form3.Text1.Text = ""
        ' AddNew starts a new record on Form3's Tabela_Agenda. Text1 is cleared just before this
        ' call and the other text boxes just after it.
        Form3.Tabela_Agenda.AddNew()
        Form3.Text2.Text = ""
        Form3.Text3.Text = ""
        Form3.Text5.Text = ""
        Form3.Text6.Text = ""
        Form3.Text7.Text = ""
        Form3.Text9.Text = ""
        Form3.TextBox2.Text = ""

        Form6.Visible = False
        Form3.Label15.Enabled = True
        TextBox8.Visible = False
        PictureBox2.Visible = True
        PictureBox4.Visible = True
        PictureBox5.Visible = True


        Try
            nomemusica = "InTheOliveGarden.mp3"

            ' Both music file names in this form are longer than 13 characters (this one has 20),
            ' so each one goes through PathCorto before the MCI Play command is built.
            If nomemusica.Length > 13 Then
                nomemusica = PathCorto(nomemusica)
            End If

            cmd = "Play " & nomemusica

            ' The result of mciExecute is kept in retorno. The message box below appears only when
            ' an exception is thrown inside this Try block.
            retorno = mciExecute(cmd)

        Catch err

            MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Agenda Mujer")

        End Try
        Label15.Visible = True
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Form2.Timer2.Enabled = True
        Dim nomemusica As String
        Dim retorno As Long
        Dim err As Exception
        Dim cmd As String = "Close All"
        mciExecute _
            (cmd)
        AyudaInvisible()
        BordeStyl()
        PictureBox11.BorderStyle = BorderStyle.Fixed3D
        PictureBox37.Visible = True
        Label19.Visible = True
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False
        MonthCalendar3.Visible = False
        MonthCalendar4.Visible = False
        MonthCalendar5.Visible = False
        MonthCalendar6.Visible = False
        frmEdito1.Visible = False

        Form1.Label19.Visible = True
        Form1.Show()
        Form6.CheckBox1.Checked = False
        ' Form1's CheckBox1 becomes the only one checked, so Label19_Click shows the
        ' activity-agenda help.
        Form1.CheckBox1.Checked = True
        Form3.CheckBox1.Checked = False
        frmEdito1.CheckBox1.Checked = False

        Form1.Label15.Enabled = True
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        PictureBox1.Enabled = True
        Label1.Text = ""
        Form1.Text1.Enabled = True
        Form1.Text2.Enabled = True
        Form1.Text3.Enabled = True

        Form1.Text1.Visible = True
        Form1.Text2.Visible = True
        Form1.Text3.Visible = True
        Form1.Text7.Visible = True
        Form1.Text6.Visible = True
        ' Text6 and Text7 get fixed placeholder activity names each time this handler runs.
        Form1.Text6.Text = "Actividad Prmera"
        Form1.Text7.Text = "Actividad Sescundaria"

        Label13.Visible = True

        Form6.Label19.Visible = True ' Form 6

        Form1.Text1.Focus()
        ' Text1 is set to today's date before AddNew starts a new record on Form1's Tabela_Agenda,
        ' and Text2 and Text3 are cleared after it.
        Form1.Text1.Text = Today
        Form1.Tabela_Agenda.AddNew()
        Form1.Text2.Text = ""
        Form1.Text3.Text = ""

        Form6.Visible = False
        Form1.Label15.Enabled = True
        TextBox8.Visible = False
        PictureBox2.Visible = True
        PictureBox4.Visible = True
        PictureBox5.Visible = True

        Try
            nomemusica = "InDefenceofFaiths.mp3"

            If nomemusica.Length > 13 Then
                ' This name has 21 characters, so it also goes through PathCorto.
                nomemusica = PathCorto(nomemusica)
            End If

            cmd = "Play " & nomemusica

            retorno = mciExecute(cmd)

        Catch err

            MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Agenda Mujer")

        End Try
        Label15.Visible = True
    End Sub
    ''' <summary>
    ''' Opens the women's agenda on Form6 with the same steps as PictureBox10_Click and
    ''' PictureBox11_Click, leaving Form6's CheckBox1 the one checked.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Form2.Timer2.Enabled = True
        ' Unlike the other two openers, this one starts no music after closing the MCI devices. It
        ' also hides both Form1 and Form3.
        mciExecute("Close All")
        AyudaInvisible()
        BordeStyl()
        PictureBox37.Visible = True
        Label19.Visible = True
        MonthCalendar1.Visible = False
        MonthCalendar2.Visible = False
        MonthCalendar3.Visible = False
        MonthCalendar4.Visible = False
        MonthCalendar5.Visible = False
        MonthCalendar6.Visible = False
        frmEdito1.Visible = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False

        Form6.Show()
        Form6.BringToFront()
        Form6.CheckBox1.Checked = True
        Form1.CheckBox1.Checked = False
        Form3.CheckBox1.Checked = False
        frmEdito1.CheckBox1.Checked = False
        Form1.Visible = False
        Form3.Visible = False
        Label1.Text = ""
        PictureBox2.Visible = True
        PictureBox4.Visible = True
        PictureBox5.Visible = True
        Label15.Visible = True
    End Sub
    Private Sub PictureBox10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave
        Label6.Text = ""
    End Sub
    Private Sub PictureBox10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseMove
        ' Hovering an icon puts its caption in Label6 and leaving clears it. Both agenda icons
        ' share this label.
        Label6.Visible = True
        Label6.Text = "Agenda de Personas..."
    End Sub
    Private Sub PictureBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseLeave
        Label6.Text = ""
    End Sub
    Private Sub PictureBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseMove
        Label6.Visible = True
        Label6.Text = "Agenda de Actividades..."
    End Sub

    Private Sub MonthCalendar6_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar6.DateSelected
        Dim i As Short = 0
        Dim q As String
        Dim mens As String
        Dim corre As Short = 0
        Dim total As String
        Dim num As String
        q = ""
        ' q holds the selected date as culture-formatted text, and the query matches it as a
        ' prefix of the Nome field.
        q = q & Me.MonthCalendar6.SelectionEnd
        ' Single quotes are doubled so the SQL literal stays intact. The trailing * is the Jet
        ' LIKE wildcard, so a Nome of 10/05/2017 14:30 matches a pick of 10/05/2017.
        total = "SELECT * FROM Agenda_Eletronica3 WHERE Nome LIKE'" & Replace(q, "'", "''") & "*' ORDER BY Nome;"
        Form1.Pesquisa = Form1.Agenda.OpenRecordset(total, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        ' A snapshot counts only the rows it has reached, so it is read to its end and back first.
        If Not Form1.Pesquisa.EOF Then Form1.Pesquisa.MoveLast() : Form1.Pesquisa.MoveFirst()
        ' Str puts a leading space before a positive number, so three matches read "Fechas =  3".
        mens = "Presentó un total de Fechas = " & Str(Form1.Pesquisa.RecordCount)
        num = MsgBox(mens, MsgBoxStyle.Information)
        corre = Form1.Pesquisa.RecordCount
        ' The Do...Loop While body always runs at least once. With no matches, AbsolutePosition is
        ' -1, the not-found message shows once, and corre is 0, so the loop ends. With three
        ' matches it shows records 1 to 3 and calls Atualiza_Campos_Pesquisa_SQL on each one
        ' before moving on.
        Do
            If Form1.Pesquisa.AbsolutePosition > (-1) Then
                Form1.Atualiza_Campos_Pesquisa_SQL()
                mens = Str(i + 1) & "º Fecha encontrada: " + Form1.Pesquisa.Fields("Nome").Value
                num = MsgBox(mens, MsgBoxStyle.Information)
                i = i + 1
                Form1.Pesquisa.MoveNext()
            Else
                num = MsgBox("Fecha no encontrada.", MsgBoxStyle.Information)
            End If
        Loop While i < corre
        ' After the search Form1's fields are shown, but Text1 and Form1's Label15 are disabled.
        Form1.Text1.Enabled = False
        Form1.Text1.Visible = True
        Form1.Text2.Visible = True
        Form1.Text3.Visible = True
        Form1.Text7.Visible = True
        Form1.Text6.Visible = True
        Form3.Visible = False
        Form1.Label15.Enabled = False
        PictureBox10.Enabled = True
        Form1.Label19.Visible = True

    End Sub
    Private Sub MonthCalendar5_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar5.DateSelected
        ' Form1.Text1 gets the picked date, two spaces and the current time, for example
        ' "10/05/2017  14:30:00" in a dd/MM/yyyy culture.
        Form1.Text1.Text = Me.MonthCalendar5.SelectionEnd & "  " & TimeOfDay
    End Sub
    Private Sub MonthCalendar4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar4.MouseLeave
        Label6.ForeColor = Color.Black
        Label6.Text = ""
    End Sub
    Private Sub MonthCalendar4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MonthCalendar4.MouseMove
        ' Hovering the phase calendar shows a hint in Label1, which DateSelected later replaces
        ' with the phase name.
        Label1.Text = "Click en el día y sabes la Fase Lunar..."
    End Sub
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        PictureBox37.Visible = False
        ' An empty TextBox4 keeps Form7's default labels. Otherwise Form7.Label1 gets the full
        ' usage instructions, and Label2 is made visible but ends hidden.
        If TextBox4.Text = "" Then
            Form7.PictureBox1.Visible = False
            Form7.Label1.Visible = True
            Form7.Label2.Visible = True
        Else
            Form7.Label1.Text = "Colocá tu seña y dá un ENTER, luego es conveniente que hagas Click en las opciones de 'Ciclo Menstrual' y en 'Como estas'." & vbLf & " Una ves marcadas las opciones, podes agendarlas haciendo Click en el Icono de agenda Mujer, el mas grande a la izquierda" & vbLf & "si queres podes hacer Click  en los otros Iconos: Agenda Personas; Agenda Actividades; Calendario de Fase Lunar; Oráculo con Runas ó Escribir y Enviar Poemas "
            Form7.Label2.Visible = True
            Form7.PictureBox1.Visible = False
            Form7.Label1.Visible = True
            Form7.Label2.Visible = False
            Form7.Label3.Visible = True
        End If

        ' The help section is chosen by the first checked CheckBox1 in the order Form6, Form1,
        ' Form3, frmEdito1. The openers keep only one checked, and with none checked only
        ' PictureBox37 and the Form7 labels above change.
        If Form6.CheckBox1.Checked = True Then
            invisible()
            Label12.Visible = False
            TextBox8.Visible = False
            Label20.Visible = True
            Label21.Visible = True
            ' Label21 sits at 257 for the women's agenda and moves to 157 for the activity agenda.
            Label21.Top = 257
        ElseIf Form1.CheckBox1.Checked = True Then
            invisible()
            Label12.Visible = False
            TextBox8.Visible = False
            Label20.Visible = True
            Label21.Visible = True
            Label21.Top = 157
            Label22.Visible = False
            Label20.Text = "Podes escribr hasta 255 caracteres en cada texto." & vbLf & " Click en Icono de almanaque con lupa para buscar." & vbLf & "Icono almanaque con lapis y  podés Agendar por fecha." & vbLf & "No olvides guardar con el Icono del diskette..."
        ElseIf Form3.CheckBox1.Checked = True Then
            invisible()
            Label12.Visible = False
            TextBox8.Visible = False
            Label20.Visible = True
            Label22.Visible = True
            Label21.Visible = False

            Label20.Text = "Podes agendar nombre y llenar los demas datos; es aconsejable colocar fecha para despues " & " buscar por Fecha ó por Nombre" & vbLf & "Una ves guardado los datos podes podes agendar más, haciendo Click en el segundo Icono de agenda.."
        ElseIf frmEdito1.CheckBox1.Checked = True Then
            invisible()
            Label12.Visible = False
            TextBox8.Visible = False
            Label20.Visible = True
            Label21.Visible = False
            Label20.Text = "El Editor de Texto te ofrece varaias posibilidades según hagas Click en los distintos titulos, una de ellas es que puedas enviar tus escritos, un poema por ejemplo." & vbLf & " Si es aprobado será publicado en la página de interne: Agenda Mujer " & vbLf & "Podes guardar tu escrito en la ubicación de tu computador que vos prefieras..."
            Label22.Visible = False

        End If
    End Sub
    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click
        ' Clicking the help text swaps it for instructions on browsing records and saving.
        Label20.Text = "Las flechas azules pequeñas son para recorrer datos registrados; el Icono de disquete se pondra opaco, es decir que no puedes editar ni grabar datos, " &
         "entonces hacé Click nuevamente en el Icono grande de la Agenda que esta a la izquierda, abajo..."
    End Sub
    Private Sub Label19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        ' Label19 acts as a hover link: it is colored clrLinkHot under the mouse and
        ' clrLinkInactive when the mouse leaves.
        Label19.ForeColor = clrLinkInactive

    End Sub
    Private Sub Label19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label19.MouseMove
        Label19.ForeColor = clrLinkHot
    End Sub

    Private Sub SexualidadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SexualidadToolStripMenuItem.Click

    End Sub
End Class
