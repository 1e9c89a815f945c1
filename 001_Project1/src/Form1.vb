' Shows and edits the rows of the Agenda_Eletronica3 table in actividades.mdb one record at a
' time, as an MDI child of Form2, and keeps the user's name in a one-line nombre.Age file.
' Form1_Load opens the database and a dynaset on that table and shares it through Tabela_Agenda.
' Every navigation, add, save and delete handler moves that recordset, and Atualiza_Campos then
' copies the current row into the text boxes. Adding takes two steps in order: PictureBox3_Click
' starts AddNew and enables Label15, then Label15_Click writes the boxes and calls Update. Most
' handlers also set controls on form5 so its calendars and labels match the current action.
Imports DAO
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Public Class Form1
    ''' <summary>
    ''' Path of the one-line file that stores the user's name; Form1_Load and TextBox1_KeyPress both
    ''' set it to nombre.Age before using it.
    ''' </summary>
    Private sNomeArchivo As String
    ''' <summary>
    ''' Backing value for modificado; TextBox1_KeyPress sets it to True on each key.
    ''' </summary>
    Private fModificado As Boolean

    Public Sub New()
        InitializeComponent()
        ' Form2 is the MDI container, so this form opens inside it.
        MdiParent = Form2
    End Sub

    Public Property modificado() As Boolean
        Get
            modificado = fModificado
        End Get
        Set(ByVal Value As Boolean)
            fModificado = Value ' don't if value = fModificado then... it will not be valid
        End Set
    End Property

    Public Property NomeArchivo() As String
        Get
            NomeArchivo = sNomeArchivo
        End Get
        Set(ByVal Value As String)
            sNomeArchivo = Value
        End Set
    End Property

    ''' <summary>
    ''' Opened once in Form1_Load; Tabela_Agenda is opened from it.
    ''' </summary>
    Public Agenda As DAO.Database
    ''' <summary>
    ''' Shared cursor over the activity rows: every navigation handler repositions it and
    ''' Atualiza_Campos reads whichever row is current.
    ''' </summary>
    Public Tabela_Agenda As DAO.Recordset
    Public Pesquisa As DAO.Recordset

    ''' <summary>
    ''' Fills five boxes from Pesquisa's current row, including Text6 and Text7 from Endereço3 and
    ''' Endereço4; a field is copied only when it compares greater than an empty string, otherwise
    ''' the box is cleared so text from the previously shown row does not linger.
    ''' </summary>
    Function Atualiza_Campo_Pesquisa_SQL() As Integer
        If Pesquisa.Fields("Nome").Value > "" Then Text1.Text = Pesquisa.Fields("Nome").Value Else Text1.Text = ""
        If Pesquisa.Fields("Endereço").Value > "" Then Text3.Text = Pesquisa.Fields("Endereço").Value Else Text3.Text = ""
        If Pesquisa.Fields("Endereço52").Value > "" Then Text2.Text = Pesquisa.Fields("Endereço52").Value Else Text2.Text = ""
        If Pesquisa.Fields("Endereço3").Value > "" Then Text6.Text = Pesquisa.Fields("Endereço3").Value Else Text6.Text = ""
        If Pesquisa.Fields("Endereço4").Value > "" Then Text7.Text = Pesquisa.Fields("Endereço4").Value Else Text7.Text = ""
    End Function
    ''' <summary>
    ''' Same copy as above but for the first three fields only, leaving Text6 and Text7 untouched.
    ''' </summary>
    Function Atualiza_Campos_Pesquisa_SQL() As Integer
        If Pesquisa.Fields("Nome").Value > "" Then Text1.Text = Pesquisa.Fields("Nome").Value Else Text1.Text = ""
        If Pesquisa.Fields("Endereço").Value > "" Then Text3.Text = Pesquisa.Fields("Endereço").Value Else Text3.Text = ""
        If Pesquisa.Fields("Endereço52").Value > "" Then Text2.Text = Pesquisa.Fields("Endereço52").Value Else Text2.Text = ""
    End Function
    ''' <summary>
    ''' Shows Tabela_Agenda's current row: Nome goes to Text1, Endereço to Text3 and Endereço52 to
    ''' Text2, so Text2 and Text3 are crossed against field order. The navigation, delete and search
    ''' handlers call it after moving the cursor.
    ''' </summary>
    Function Atualiza_Campos() As Integer
        If Tabela_Agenda.Fields("Nome").Value > "" Then Text1.Text = Tabela_Agenda.Fields("Nome").Value Else Text1.Text = ""
        If Tabela_Agenda.Fields("Endereço").Value > "" Then Text3.Text = Tabela_Agenda.Fields("Endereço").Value Else Text3.Text = ""
        If Tabela_Agenda.Fields("Endereço52").Value > "" Then Text2.Text = Tabela_Agenda.Fields("Endereço52").Value Else Text2.Text = ""
    End Function
    ''' <summary>
    ''' Clears only the three boxes that Atualiza_Campos fills.
    ''' </summary>
    Function Limpa_Campos() As Integer
        Text1.Text = ""
        Text2.Text = ""
        Text3.Text = ""
    End Function
    ''' <summary>
    ''' Turns off input in all five text boxes; the navigation, print, delete and save handlers call
    ''' it so a displayed row cannot be typed into.
    ''' </summary>
    Public Function inhabilita() As Boolean
        Text6.Enabled = False
        Text7.Enabled = False
        Text1.Enabled = False
        Text2.Enabled = False
        Text3.Enabled = False
    End Function
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens the database from the application folder, not the current directory that
        ' nombre.Age is resolved against below.
        Agenda = DAODBEngine_definst.OpenDatabase(My.Application.Info.DirectoryPath + "\actividades.mdb", False)
        ' A dynaset can be updated, which AddNew, Update and Delete in the handlers below need.
        Tabela_Agenda = Agenda.OpenRecordset("Agenda_Eletronica3", RecordsetTypeEnum.dbOpenDynaset)

        ' DAO raises an error on MoveFirst when the recordset is empty, as it is once every
        ' activity is deleted.
        If Not Tabela_Agenda.EOF Then Tabela_Agenda.MoveFirst()
        ' Saving stays off until PictureBox3_Click starts a new row.
        Label15.Enabled = False
        Dim Arquivo, Linha
        OpenFileDialog1.Dispose()
        OpenFileDialog1.Filter = "Archivos de Agenda (nombre.Age)|nombre.Age"
        With (OpenFileDialog1)
            .InitialDirectory = My.Application.Info.DirectoryPath
            NomeArchivo = "nombre.Age"
        End With
        ' FreeFile picks an unused file number for reading the name file.
        Arquivo = FreeFile()
        ' This relative name is resolved against the current directory. Until TextBox1_KeyPress
        ' first writes it there is no file, and TextBox1 stays empty.
        NomeArchivo = "nombre.Age"
        ' Only the first line is read; it holds the name written by TextBox1_KeyPress.
        If Dir(NomeArchivo) <> "" Then
            FileOpen(Arquivo, NomeArchivo, OpenMode.Input)
            Linha = LineInput(Arquivo)
            TextBox1.Text = Linha
            FileClose(Arquivo)
        End If

        ' The greeting block below runs only when Dir finds the dialog's FileName; otherwise Load
        ' ends here.
        If Dir(OpenFileDialog1.FileName) = "" Then
            Exit Sub
        Else
            OpenFileDialog1.Reset()
        End If

        ' With no saved name, TextBox1 gets a border, tab index 0 and focus, and Text1 is pushed
        ' to tab index 32 so the name is asked for first.
        If TextBox1.Text = "" Then
            TextBox1.BorderStyle = BorderStyle.FixedSingle
            Label8.Text = "Tu nombre y Enter -->"
            TextBox1.TabIndex = 0
            Text1.TabIndex = 32
            TextBox1.Focus()
        Else
            Label8.Text = "Hola, todo lo mejor para vos "
            TextBox1.BorderStyle = BorderStyle.None
        End If
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Label19.Visible = True
        ' VB6-style Printer from the Power Packs compatibility library; each Print call writes one
        ' line and EndDoc sends the document to the printer.
        Dim printer As New Printer
        inhabilita()
        form5.TextBox8.Visible = False
        ' All five boxes are printed, though Atualiza_Campos refreshes only the first three.
        printer.Print((Text1.Text))
        printer.Print((Text2.Text))
        printer.Print((Text3.Text))
        printer.Print((Text6.Text))
        printer.Print((Text7.Text))
        printer.EndDoc()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Label19.Visible = True
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        inhabilita()
        Tabela_Agenda.MoveLast()
        invisible()
        form5.TextBox8.Visible = False
        Atualiza_Campos()
        form5.Label13.Visible = True
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Label19.Visible = True
        inhabilita()
        Tabela_Agenda.MoveFirst()
        invisible()
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        form5.TextBox8.Visible = False
        form5.Label13.Visible = True
        Atualiza_Campos()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Label19.Visible = True
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        inhabilita()
        Tabela_Agenda.MoveNext()
        invisible()
        form5.TextBox8.Visible = False
        form5.Label13.Visible = True
        ' MoveNext from the last row lands on EOF, which has no current record, so the cursor goes
        ' back to the last row; with 3 rows and row 3 shown, a click leaves row 3 on screen.
        If Tabela_Agenda.EOF Then
            Tabela_Agenda.MoveLast()
        End If

        Atualiza_Campos()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        inhabilita()
        Tabela_Agenda.MovePrevious()
        invisible()
        form5.Label13.Visible = True
        ' Mirror of the next-button clamp: MovePrevious from the first row gives BOF, so the
        ' cursor returns to row 1.
        If Tabela_Agenda.BOF Then
            Tabela_Agenda.MoveFirst()
        End If
        form5.TextBox8.Visible = False

        Atualiza_Campos()
        Label19.Visible = True
    End Sub

    ''' <summary>
    ''' Saves the new activity; it turns itself off before writing, so another click cannot reach
    ''' Update until PictureBox3_Click starts another row.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        inhabilita()
        PictureBox3.Enabled = True
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        form5.PictureBox10.BringToFront()
        form5.PictureBox1.Enabled = True
        ' Empty boxes become a single space so no field is written as an empty string; Text6 and
        ' Text7 get the same treatment but are not saved here.
        If Text1.Text = "" Then Text1.Text = " "
        If Text2.Text = "" Then Text2.Text = " "
        If Text3.Text = "" Then Text3.Text = " "
        If Text6.Text = "" Then Text6.Text = " "
        If Text7.Text = "" Then Text7.Text = " "

        ' Mid keeps at most the first 255 characters, so a 300-character entry is stored as its
        ' first 255.
        Tabela_Agenda.Fields("Nome").Value = Mid(Text1.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço").Value = Mid(Text3.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço52").Value = Mid(Text2.Text, 1, 255)
        ' Label15 is turned on only by PictureBox3_Click right after AddNew, so this Update
        ' completes that pending new row.
        Tabela_Agenda.Update(UpdateTypeEnum.dbUpdateRegular, False)

        invisible()
        form5.TextBox8.Visible = False

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Label19.Visible = True
        inhabilita()
        form5.TextBox8.Visible = False
        Dim excluir
        Dim VarNome = Text1.Text
        ' The prompt names Text1, the Nome of the row on screen.
        excluir = MsgBox(" Excluir el Nombre " & VarNome & " ? ", MsgBoxStyle.YesNo, "Excluir")
        If excluir = vbYes Then
            Tabela_Agenda.Delete()
        End If

        ' The move runs whether or not the row was deleted, so answering No still steps forward
        ' one record; after a delete it moves off the removed row.
        Tabela_Agenda.MoveNext()
        If Tabela_Agenda.EOF Then
            ' With the last row deleted there is none to show, and the errors are passed over.
            On Error Resume Next
            Tabela_Agenda.MoveLast()
        End If
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        Atualiza_Campos()
    End Sub

    ''' <summary>
    ''' Label18 works as a status line: each MouseMove on an action control writes its hint and the
    ''' matching MouseLeave clears it.
    ''' </summary>
    Private Sub Label15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label18.Text = ""
    End Sub

    Private Sub Label15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label15.MouseMove
        Label18.Text = "Guardá tus actividaes de hoy..."
    End Sub

    Private Sub TextBox1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' The key goes through LePuCo, whose result replaces the typed character; Enter (13) saves
        ' the name, and a result of 0 discards the key below.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        Dim fLiberaKey As Short = LePuCo(KeyAscii)

        ' Set on every key, including Enter.
        modificado = True
        KeyAscii = fLiberaKey
        Select Case KeyAscii
            Case 13
                If TextBox1.Text = "" Then
                    ' Which of the two messages appears depends on fCastIng.
                    If fCastIng = True Then
                        MsgBox("Colocá tu nombre...", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Por favor...")
                    Else
                        MsgBox("Deve inserirteu nome...", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Asim não...")
                    End If
                    TextBox1.Focus()

                    Exit Sub
                End If

                form5.Label1.Visible = True
                TextBox1.BorderStyle = BorderStyle.None
                SaveFileDialog2.FileName = "nombre.Age"
                SaveFileDialog2.Filter = "Archivos de Agenda (nombre.Age)|nombre.Age"

                Dim Esc, Arquivo

                Esc = TextBox1.Text

                FileClose(1)

                Arquivo = FreeFile()

                NomeArchivo = SaveFileDialog2.FileName
                ' Output mode replaces the file, so it holds just the latest name, which
                ' Form1_Load reads back as its first line.
                FileOpen(Arquivo, NomeArchivo, OpenMode.Output)
                PrintLine(1, Esc)
                FileClose(1)
                Label8.Text = "Hola, todo lo mejor para vos "

                form5.MainMenu1.Focus()

                Exit Sub
        End Select

        eventArgs.KeyChar = Chr(KeyAscii)
        ' Marking the event handled stops a key mapped to 0 from reaching the box.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub TextBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseLeave
        Label8.Text = "Hola, todo lo mejor para vos "
        TextBox1.BorderStyle = BorderStyle.None
    End Sub

    Private Sub TextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        Label8.Text = "Cambiá nombre.. y Enter"
        TextBox1.BorderStyle = BorderStyle.FixedSingle

        ' Hovering moves keyboard focus to the name box, so Enter can be pressed without clicking.
        TextBox1.Focus()
    End Sub

    Private Sub Text2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text2.MouseLeave
        Text2.BorderStyle = BorderStyle.None
        Text2.ScrollBars = ScrollBars.None
        Label19.Text = ""
    End Sub

    ''' <summary>
    ''' Highlights Text2 with a border and scroll bar and removes Text3's border; Label19 reports
    ''' edit mode from Label15.Enabled, which is on only while a new row is pending.
    ''' </summary>
    Private Sub Text2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text2.MouseMove
        Text2.BorderStyle = BorderStyle.FixedSingle
        Text2.Focus()
        Text3.BorderStyle = BorderStyle.None
        Text2.ScrollBars = ScrollBars.Vertical
        If Label15.Enabled Then
            Label19.Text = "Podes editar este texto"
        Else
            Label19.Text = "Texto no editable..."
        End If
        Call border()
    End Sub

    Private Sub Text3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text3.MouseLeave
        Text3.BorderStyle = BorderStyle.None
        Text3.ScrollBars = ScrollBars.None
        Label19.Text = ""
    End Sub

    ''' <summary>
    ''' Same as Text2_MouseMove with the roles of Text2 and Text3 swapped.
    ''' </summary>
    Private Sub Text3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text3.MouseMove
        Text2.BorderStyle = BorderStyle.None
        Text3.BorderStyle = BorderStyle.FixedSingle
        Text3.ScrollBars = ScrollBars.Vertical
        Text3.Focus()
        Call border()
        If Label15.Enabled Then
            Label19.Text = "Podes editar este texto"
        Else
            Label19.Text = "Texto no editable..."
        End If
    End Sub

    ''' <summary>
    ''' Starts a new activity: AddNew opens a blank row in Tabela_Agenda that stays pending until
    ''' Label15_Click calls Update, which is why Label15 is enabled here.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Call invisible()
        Call InVisiblePic()
        Call AyudaInvisible()
        Label15.Enabled = True
        form5.TextBox8.Visible = False
        form5.MonthCalendar2.Visible = False
        form5.MonthCalendar1.Visible = False
        form5.MonthCalendar4.Visible = False
        form5.MonthCalendar6.Visible = False
        form5.MonthCalendar3.Visible = False
        ' Only MonthCalendar5 stays visible and is brought to the front for picking the schedule
        ' date.
        form5.MonthCalendar5.Visible = True
        form5.MonthCalendar5.BringToFront()
        form5.PictureBox37.Visible = False
        Tabela_Agenda.AddNew()
        Dim fe As String = ""
        ' Text1 is prefilled with the current date, five spaces and the current time, and becomes
        ' the new row's Nome when saved.
        fe = fe & Today() & "     " & TimeOfDay
        Text1.Text = fe
        ' A single space rather than empty, matching what Label15_Click would store for a blank
        ' box.
        Text2.Text = " "
        Text3.Text = " "
        form5.Label1.Text = "Click en la fecha del Almanaque para Agendar.. "
    End Sub

    ''' <summary>
    ''' Prepares a date search: shows the last row, leaves MonthCalendar6 as the only visible
    ''' calendar on form5, and hides form5's other labels.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Call InVisiblePic()
        Call invisible()
        Call AyudaInvisible()
        form5.TextBox8.Visible = False
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        Tabela_Agenda.MoveLast()


        Atualiza_Campos()
        form5.MonthCalendar2.Visible = False
        form5.MonthCalendar1.Visible = False
        form5.MonthCalendar4.Visible = False
        form5.MonthCalendar5.Visible = False
        form5.MonthCalendar3.Visible = False
        form5.MonthCalendar6.Visible = True
        form5.MonthCalendar6.BringToFront()
        form5.PictureBox37.Visible = False
        form5.Label1.Text = "Click en la fecha del Almanaque para buscar.. "
        form5.Label1.Top = 40
        form5.Label2.Visible = False
        form5.Label3.Visible = False
        form5.Label5.Visible = False
        form5.Label7.Visible = False
        form5.Label8.Visible = False
        form5.Label9.Visible = False
        form5.Label10.Visible = False
        form5.Label11.Visible = False
        form5.TextBox8.Visible = False
        form5.Label13.Visible = False

    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Label18.Text = ""
    End Sub

    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        Label18.Text = "Buscá tus actividaes por fecha"
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        Label18.Text = ""
    End Sub

    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        Label18.Text = "Agendá tus actividaes por fecha"
    End Sub

    ''' <summary>
    ''' Hint for the delete action in Label16_Click.
    ''' </summary>
    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label18.Text = ""
    End Sub

    Private Sub Label16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label16.MouseMove
        Label18.Text = "Eliminá esta activdad"
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label18.Text = ""
    End Sub

    ''' <summary>
    ''' Hint for the print action in Label4_Click.
    ''' </summary>
    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        Label18.Text = "Imprimí esta actividad"
    End Sub
End Class
