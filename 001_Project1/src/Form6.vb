' Keeps a diary form over the Agenda_Eletronica table in Mujer.mdb, opened through DAO. One
' dynaset, Tabela_Agenda, is opened at load and stays on the record shown, while each search
' handler opens a new snapshot into Pesquisa. Navigation, search and delete handlers move one of
' these recordsets and then copy its current row into the text boxes through the Atualiza_*
' functions. A new entry starts in PictureBox3_Click, which calls AddNew and enables Label15, and
' Label15_Click copies the boxes back and commits them; the navigation handlers, PictureBox2_Click
' and PictureBox4_Click disable Label15 again. The form also reads and writes the user's name in
' the text file nombre.Age and sets many controls on Form5.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Drawing
Partial Public Class Form6
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Backing field for NomeArchivo; it holds the bare file name nombre.Age, which is used both to
    ''' read the user's name at load and to write it on Enter.
    ''' </summary>
    Private sNomeArchivo As String
    ''' <summary>
    ''' Backing field for modificado. TextBox1_KeyPress sets it on every key press, and nothing in
    ''' this form sets it back to False.
    ''' </summary>
    Private fModificado As Boolean
    ''' <summary>
    ''' Opened once in Form6_Load from Mujer.mdb in the executable's folder; every recordset and
    ''' query in this form is opened from it.
    ''' </summary>
    Public Agenda As DAO.Database
    ''' <summary>
    ''' Dynaset over the whole table. Its current row is the record on screen, and AddNew, Update,
    ''' Delete and every navigation move act on it.
    ''' </summary>
    Public Tabela_Agenda As DAO.Recordset
    ''' <summary>
    ''' Replaced with a new snapshot by each search handler. The Atualiza_*_Pesquisa_SQL functions
    ''' read its current row, so a search must have run and left it on a row before they are called.
    ''' </summary>
    Public Pesquisa As DAO.Recordset

    ''' <summary>
    ''' modificado and NomeArchivo only read and write the two private fields above, with no checks.
    ''' </summary>
    Property modificado() As Boolean
        Get
            modificado = fModificado
        End Get
        Set(ByVal Value As Boolean)
            fModificado = Value
        End Set
    End Property
    Property NomeArchivo() As String
        Get
            NomeArchivo = sNomeArchivo
        End Get
        Set(ByVal Value As String)
            sNomeArchivo = Value
        End Set
    End Property

    ''' <summary>
    ''' Copies twelve columns of Pesquisa's current row into the text boxes, one box per column. A
    ''' value that does not compare greater than the empty string leaves its box empty. Cidade is
    ''' not copied, so TextBox6 keeps whatever it held. Pesquisa must be on a row, because DAO
    ''' raises an error when fields are read with no current record; the callers test
    ''' AbsolutePosition first.
    ''' </summary>
    Function Atualiza_Campo_Pesquisa_SQL() As Integer


        ' The comparison runs late bound under Option Strict Off. A non-empty text such as "Ana"
        ' is greater than "" and is copied, and an empty value clears the box.
        If Pesquisa.Fields("Nome").Value > "" Then
            Me.Text1.Text = Pesquisa.Fields("Nome").Value
        Else
            Me.Text1.Text = ""
        End If

        If Pesquisa.Fields("Endereço").Value > "" Then
            Me.Text3.Text = Pesquisa.Fields("Endereço").Value
        Else
            Me.Text3.Text = ""
        End If

        If Pesquisa.Fields("Endereço52").Value > "" Then
            Me.Text2.Text = Pesquisa.Fields("Endereço52").Value
        Else
            Me.Text2.Text = ""
        End If

        If Pesquisa.Fields("Endereço51").Value > "" Then
            Me.TextBox2.Text = Pesquisa.Fields("Endereço51").Value
        Else
            Me.TextBox2.Text = ""
        End If
        If Pesquisa.Fields("Pirulo").Value > "" Then
            Me.TextBox3.Text = Pesquisa.Fields("Pirulo").Value
        Else
            Me.TextBox3.Text = ""
        End If
        If Pesquisa.Fields("Pirulon").Value > "" Then
            Me.TextBox4.Text = Pesquisa.Fields("Pirulon").Value
        Else
            Me.TextBox4.Text = ""
        End If
        If Pesquisa.Fields("Endereço1").Value > "" Then
            Me.TextBox7.Text = Pesquisa.Fields("Endereço1").Value
        Else
            TextBox7.Text = ""
        End If
        If Pesquisa.Fields("Endereço53").Value > "" Then
            Me.TextBox5.Text = Pesquisa.Fields("Endereço53").Value
        Else
            Me.TextBox5.Text = ""
        End If


        If Pesquisa.Fields("Endereço2").Value > "" Then
            Me.Text5.Text = Pesquisa.Fields("Endereço2").Value
        Else
            Me.Text5.Text = ""
        End If

        If Pesquisa.Fields("Endereço3").Value > "" Then
            Me.Text6.Text = Pesquisa.Fields("Endereço3").Value
        Else
            Me.Text6.Text = ""
        End If

        If Pesquisa.Fields("Endereço4").Value > "" Then
            Me.Text7.Text = Pesquisa.Fields("Endereço4").Value
        Else
            Me.Text7.Text = ""
        End If

        If Pesquisa.Fields("Endereço5").Value > "" Then
            Me.Text9.Text = Pesquisa.Fields("Endereço5").Value
        Else
            Me.Text9.Text = ""
        End If
    End Function


    ''' <summary>
    ''' Uses the same twelve column-to-box mapping as Atualiza_Campo_Pesquisa_SQL. The name searches
    ''' call this copy and the month search calls the other one, so a change to the mapping has to
    ''' be made in both, and in Atualiza_Campos.
    ''' </summary>
    Function Atualiza_Campos_Pesquisa_SQL() As Integer


        If Pesquisa.Fields("Nome").Value > "" Then
            Me.Text1.Text = Pesquisa.Fields("Nome").Value
        Else
            Me.Text1.Text = ""
        End If

        If Pesquisa.Fields("Endereço").Value > "" Then
            Me.Text3.Text = Pesquisa.Fields("Endereço").Value
        Else
            Me.Text3.Text = ""
        End If

        If Pesquisa.Fields("Endereço52").Value > "" Then
            Me.Text2.Text = Pesquisa.Fields("Endereço52").Value
        Else
            Me.Text2.Text = ""
        End If
        If Pesquisa.Fields("Endereço51").Value > "" Then
            Me.TextBox2.Text = Pesquisa.Fields("Endereço51").Value
        Else
            Me.TextBox2.Text = ""
        End If

        If Pesquisa.Fields("Pirulo").Value > "" Then
            Me.TextBox3.Text = Pesquisa.Fields("Pirulo").Value
        Else
            Me.TextBox3.Text = ""
        End If

        If Pesquisa.Fields("Pirulon").Value > "" Then
            Me.TextBox4.Text = Pesquisa.Fields("Pirulon").Value
        Else
            Me.TextBox4.Text = ""
        End If

        If Pesquisa.Fields("Endereço1").Value > "" Then
            Me.TextBox7.Text = Pesquisa.Fields("Endereço1").Value
        Else
            Me.TextBox7.Text = ""
        End If

        If Pesquisa.Fields("Endereço53").Value > "" Then
            Me.TextBox5.Text = Pesquisa.Fields("Endereço53").Value
        Else
            Me.TextBox5.Text = ""
        End If

        If Pesquisa.Fields("Endereço2").Value > "" Then
            Me.Text5.Text = Pesquisa.Fields("Endereço2").Value
        Else
            Me.Text5.Text = ""
        End If

        If Pesquisa.Fields("Endereço3").Value > "" Then
            Me.Text6.Text = Pesquisa.Fields("Endereço3").Value
        Else
            Me.Text6.Text = ""
        End If

        If Pesquisa.Fields("Endereço4").Value > "" Then
            Me.Text7.Text = Pesquisa.Fields("Endereço4").Value
        Else
            Me.Text7.Text = ""
        End If

        If Pesquisa.Fields("Endereço5").Value > "" Then
            Me.Text9.Text = Pesquisa.Fields("Endereço5").Value
        Else
            Me.Text9.Text = ""
        End If
    End Function


    ''' <summary>
    ''' Shows the current row of Tabela_Agenda. It uses the same twelve mappings as the Pesquisa
    ''' loaders and also copies Cidade into TextBox6, so it is the only loader that refreshes
    ''' TextBox6. Every navigation handler calls it after moving, and the EOF and BOF checks before
    ''' it in those handlers step back onto a row so that a current record exists.
    ''' </summary>
    Function Atualiza_Campos() As Integer

        If Tabela_Agenda.Fields("Nome").Value > "" Then
            Me.Text1.Text = Tabela_Agenda.Fields("Nome").Value
        Else
            Me.Text1.Text = ""
        End If

        If Tabela_Agenda.Fields("Endereço").Value > "" Then
            Me.Text3.Text = Tabela_Agenda.Fields("Endereço").Value
        Else
            Me.Text3.Text = ""
        End If
        If Tabela_Agenda.Fields("Endereço52").Value > "" Then
            Me.Text2.Text = Tabela_Agenda.Fields("Endereço52").Value
        Else
            Me.Text2.Text = ""
        End If
        If Tabela_Agenda.Fields("Endereço51").Value > "" Then
            Me.TextBox2.Text = Tabela_Agenda.Fields("Endereço51").Value
        Else
            Me.TextBox2.Text = ""
        End If
        If Tabela_Agenda.Fields("Pirulo").Value > "" Then
            Me.TextBox3.Text = Tabela_Agenda.Fields("Pirulo").Value
        Else
            Me.TextBox3.Text = ""
        End If
        If Tabela_Agenda.Fields("Pirulon").Value > "" Then
            Me.TextBox4.Text = Tabela_Agenda.Fields("Pirulon").Value
        Else
            Me.TextBox4.Text = ""
        End If

        ' Endereço1 holds the cycle-stage text, such as "Menstruasté Hoy...", that
        ' PictureBox3_Click puts into TextBox7 and Label15_Click saves. PictureBox2_Click and
        ' Label16_Click test this box's text.
        If Tabela_Agenda.Fields("Endereço1").Value > "" Then
            Me.TextBox7.Text = Tabela_Agenda.Fields("Endereço1").Value
        Else
            TextBox7.Text = ""
        End If

        If Tabela_Agenda.Fields("Endereço53").Value > "" Then
            Me.TextBox5.Text = Tabela_Agenda.Fields("Endereço53").Value
        Else
            Me.TextBox5.Text = ""
        End If
        If Tabela_Agenda.Fields("Endereço2").Value > "" Then
            Me.Text5.Text = Tabela_Agenda.Fields("Endereço2").Value
        Else
            Me.Text5.Text = ""
        End If

        If Tabela_Agenda.Fields("Endereço3").Value > "" Then
            Me.Text6.Text = Tabela_Agenda.Fields("Endereço3").Value
        Else
            Me.Text6.Text = ""
        End If

        If Tabela_Agenda.Fields("Endereço4").Value > "" Then
            Me.Text7.Text = Tabela_Agenda.Fields("Endereço4").Value
        Else
            Me.Text7.Text = ""
        End If

        If Tabela_Agenda.Fields("Endereço5").Value > "" Then
            Me.Text9.Text = Tabela_Agenda.Fields("Endereço5").Value
        Else
            Me.Text9.Text = ""
        End If

        ' Cidade holds the month number that PictureBox2_Click searches for. PictureBox3_Click
        ' fills TextBox6 with the current month only for entries marked "Menstruasté Hoy...".
        If Tabela_Agenda.Fields("Cidade").Value > "" Then
            Me.TextBox6.Text = Tabela_Agenda.Fields("Cidade").Value
        Else
            Me.TextBox6.Text = ""
        End If
    End Function


    ''' <summary>
    ''' Empties all thirteen record boxes, including TextBox6 and TextBox7, which habilita and
    ''' inhabilita do not touch. TextBox1, the user's name, is left as it is.
    ''' </summary>
    Function Limpa_Campos() As Integer
        Me.TextBox7.Text = ""
        Me.Text1.Text = ""
        Me.Text2.Text = ""
        Me.Text3.Text = ""
        Me.Text5.Text = ""
        Me.Text6.Text = ""
        Me.Text7.Text = ""
        Me.Text9.Text = ""
        Me.TextBox2.Text = ""
        Me.TextBox3.Text = ""
        Me.TextBox4.Text = ""
        Me.TextBox5.Text = ""
        Me.TextBox6.Text = ""

    End Function

    ''' <summary>
    ''' Unlocks the boxes that inhabilita locks, for a new entry.
    ''' </summary>
    Function habilita() As Boolean
        Me.Text6.Enabled = True
        Me.Text9.Enabled = True
        Me.Text5.Enabled = True
        Me.Text1.Enabled = True
        Me.TextBox7.Enabled = True
        Me.TextBox3.Enabled = True
        Me.TextBox2.Enabled = True
        Me.TextBox4.Enabled = True
        Me.TextBox5.Enabled = True
        Me.Text2.Enabled = True
        Me.Text3.Enabled = True
    End Function

    ''' <summary>
    ''' Disables the same eleven boxes that habilita enables, so the record shown cannot be typed
    ''' into; TextBox6 and TextBox1 keep their state. The navigation, search, print, delete and save
    ''' handlers call it, and PictureBox3_Click reverses it through habilita.
    ''' </summary>
    Function inhabilita() As Boolean
        Me.Text6.Enabled = False
        Me.Text9.Enabled = False
        Me.Text5.Enabled = False
        Me.Text1.Enabled = False
        Me.TextBox7.Enabled = False
        Me.TextBox3.Enabled = False
        Me.TextBox2.Enabled = False
        Me.TextBox4.Enabled = False
        Me.TextBox5.Enabled = False
        Me.Text2.Enabled = False
        Me.Text3.Enabled = False

    End Function
    ''' <summary>
    ''' Looks up a record in Tabela_Agenda by its exact Nome text. The prompt offers today's date as
    ''' the default, because saved Nome values begin with a date. Single quotes are doubled so the
    ''' text stays inside the criteria literal: O'Neil becomes Nome= 'O''Neil'. On a match,
    ''' FindFirst moves the dynaset to that row and Atualiza_Campos shows it; otherwise the message
    ''' repeats the text that was typed.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim c3 As String
        Dim c6 As String

        c3 = ""

        ' Joining VB.Today to a string converts the date with the current culture's short date
        ' format.
        c3 = c3 & VB.Today

        c6 = InputBox("Informe o Dia Completo", " Dia ", c3)
        c3 = " Nome= '" & Replace(c6, "'", "''") & "'"

        Tabela_Agenda.FindFirst(c3)

        If Tabela_Agenda.NoMatch Then
            MsgBox(" O Nome " & c6 & " não existe! ")
        Else
            Atualiza_Campos()
        End If
    End Sub
    ''' <summary>
    ''' Opens the data, reads the saved user name and sets up the greeting. The database and dynaset
    ''' are opened before anything reads Tabela_Agenda, and MoveFirst makes the first record current
    ''' so navigation starts at the top. MoveFirst needs at least one row, because DAO raises an
    ''' error on an empty recordset.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Form3.Label19.Text
        ' The database path is built from the executable's folder. nombre.Age below is opened by a
        ' bare name, so it resolves against the current working directory instead.
        Agenda = DAODBEngine_definst.OpenDatabase(My.Application.Info.DirectoryPath & "\Mujer.mdb")
        Tabela_Agenda = Agenda.OpenRecordset("Agenda_Eletronica", DAO.RecordsetTypeEnum.dbOpenDynaset)
        Tabela_Agenda.MoveFirst()

        ' The save control starts disabled, and only PictureBox3_Click enables it once it has
        ' opened a new row.
        Label15.Enabled = False
        Dim FreeNumFile As Object
        Dim Linha_de_Texto As Object


        OpenFileDialog1.Dispose()
        ' The filter matches only a file named exactly nombre.Age.
        OpenFileDialog1.Filter = "Archivos de Agenda (nombre.Age)|nombre.Age"
        With OpenFileDialog1
            .InitialDirectory = My.Application.Info.DirectoryPath
            NomeArchivo = "nombre.Age"
        End With
        ' If nombre.Age is missing, FileOpen in Input mode raises an error. Only the first line is
        ' read.
        FreeNumFile = FreeFile()

        NomeArchivo = "nombre.Age"

        ' Input mode opens the file for reading. LineInput returns the first line without its line
        ' break, and that text becomes the name in TextBox1.
        FileOpen(FreeNumFile, NomeArchivo, OpenMode.Input)
        Linha_de_Texto = LineInput(FreeNumFile)

        TextBox1.Text = Linha_de_Texto
        FileClose(FreeNumFile)


        ' The greeting setup below runs only when Dir finds a file at OpenFileDialog1.FileName.
        ' When Dir returns an empty string, the handler ends here and TextBox1 keeps the text
        ' loaded above, with no border or focus change.
        If Dir(OpenFileDialog1.FileName) = "" Then
            Exit Sub
        Else
            OpenFileDialog1.Reset()
        End If

        ' An empty saved name switches the form to name entry. TextBox1 gets a border and tab
        ' index 0 so it comes first in tab order, Text1 moves to 32, and focus goes to TextBox1,
        ' where pressing Enter saves the name in TextBox1_KeyPress.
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
    ''' <summary>
    ''' Searches by part of the name. The typed text is wrapped in Jet's * wildcards, so "ana" gives
    ''' Nome LIKE '*ana*' and finds Ana, Mariana and Juliana, sorted by Nome. The SQL and the row
    ''' count are shown first, and then each match is loaded into the boxes and announced in turn,
    ''' numbered from 1 by Contador.
    ''' </summary>
    Private Sub Letras_Nome_Btn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim psql As String
        Dim Total As Short
        Dim pbusca_nome, resp, sPrompt As String
        Dim Contador As Short


        ' Only the prompt wording depends on fCastIng; the search itself is the same either way.
        If fCastIng Then
            sPrompt = "Informe uma letra ou uma seqüência de letras do nome." & Chr(13) & "Por exemplo: ao especificar ana você estará" & Chr(13) & "pesquisando Ana, Mariana, Juliana, etc."
        Else
            sPrompt = "Informe una letra o una seqüência de letras de fecha." & Chr(13) & "Por ejemplo: al especificar 06 vos estará" & Chr(13) & "pesquisando 06,07,08, etc."
        End If
        ' InputBox returns an empty string on Cancel, which gives the pattern '**' and matches
        ' every row whose Nome is not Null.
        pbusca_nome = InputBox(sPrompt)
        'Define string com o comando SQL "SELECT".
        psql = "SELECT * FROM Agenda_Eletronica " & "WHERE Nome LIKE " & "'*" & Replace(pbusca_nome, "'", "''") & "*'" & " ORDER BY Nome;"
        'Abre a consulta no objeto Pesquisa.
        Pesquisa = Agenda.OpenRecordset(psql, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        ' A snapshot counts only the rows it has reached, so it is read to its end and back first.
        If Not Pesquisa.EOF Then Pesquisa.MoveLast() : Pesquisa.MoveFirst()
        ' Str adds a leading space for positive numbers, so a count of 3 shows as " 3".
        sPrompt = psql & Chr(13) & Chr(10) & "Apresentou total de registros = " & Str(Pesquisa.RecordCount)
        resp = MsgBox(sPrompt, MsgBoxStyle.Information)

        ' RecordCount is complete only because of the MoveLast above. Total is a Short, so a count
        ' above 32767 would not fit and raises an overflow.
        Total = Pesquisa.RecordCount

        ' Clearing first means a search that finds nothing leaves the boxes empty, not showing the
        ' previous record.
        Limpa_Campos()
        ' Same stop rule as the month search: the loop stops once Contador reaches Total. With
        ' Total 0 it shows "Nome não encontrado." once and exits.
        Do While True = True

            ' AbsolutePosition is -1 when the snapshot has no current row, as with an empty
            ' result, and zero-based otherwise.
            If Pesquisa.AbsolutePosition > -1 Then
                Atualiza_Campos_Pesquisa_SQL()
                ' Contador + 1 gives the 1-based number, so the first match shows as " 1º Registro
                ' encontrado: " followed by its Nome.
                sPrompt = Str(Contador + 1) & "º Registro encontrado: " + Pesquisa.Fields("nome").Value
                resp = MsgBox(sPrompt, MsgBoxStyle.Information)
                Contador = Contador + 1
                ' With Total 3, the third pass raises Contador to 3 and the check below ends the
                ' loop. MoveNext past the last row sets EOF, but that state is never shown.
                Pesquisa.MoveNext()
            Else
                Limpa_Campos()
                resp = MsgBox("Nome não encontrado.", MsgBoxStyle.Information)

            End If

            If Contador >= Total Then
                Exit Do
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Searches for an exact Nome, with quotes doubled as in the partial search. It shows
    ''' AbsolutePosition first, which is 0 when a row was found and -1 when none was. Only the first
    ''' matching row is loaded, even when several rows have the same name.
    ''' </summary>
    Private Sub Nome_Completo_Btn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim psql As String
        Dim resp, sPrompt, pbusca_nome As String

        pbusca_nome = InputBox("Informe o Nome Completo")
        'Define string com o comando SQL "SELECT".
        psql = "SELECT * FROM Agenda_Eletronica WHERE Nome = " & "'" & Replace(pbusca_nome, "'", "''") & "';"

        'Abre a consulta no objeto Pesquisa.
        Pesquisa = Agenda.OpenRecordset(psql, DAO.RecordsetTypeEnum.dbOpenSnapshot)

        sPrompt = "Posição retornada por Pesquisa.AbsolutePosition = " & Str(Pesquisa.AbsolutePosition)

        resp = MsgBox(sPrompt, MsgBoxStyle.Information)
        ' The boxes are emptied before loading, so a failed search leaves them blank.
        Limpa_Campos()
        If Pesquisa.AbsolutePosition > -1 Then
            sPrompt = "Nome encontrado: " + Pesquisa.Fields("nome").Value
            resp = MsgBox(sPrompt, MsgBoxStyle.Information)
            Atualiza_Campos_Pesquisa_SQL()
        Else
            resp = MsgBox("Nome não encontrado.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Prints eleven box texts through the VB6-compatible Printer, one Print call per box so each
    ''' text starts on its own line, in the order below. TextBox6 and TextBox7 are not printed.
    ''' EndDoc ends the document and releases it to the print spooler. A new Printer object is
    ''' created on each click.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Label19.Visible = True
        Dim Printer As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer
        inhabilita()
        AyudaInvisible()
        Form5.TextBox8.Visible = False
        Printer.Print(Text1.Text)
        Printer.Print(Text2.Text)
        Printer.Print(Text3.Text)
        Printer.Print(Text5.Text)
        Printer.Print(Text6.Text)
        Printer.Print(Text7.Text)
        Printer.Print(TextBox2.Text)
        Printer.Print(Text9.Text)
        Printer.Print(TextBox3.Text)
        Printer.Print(TextBox4.Text)
        Printer.Print(TextBox5.Text)
        Printer.EndDoc()
    End Sub

    ''' <summary>
    ''' Jumps to the last record. As in every navigation handler, Label15 is disabled and
    ''' Form5.PictureBox10 enabled. If PictureBox3_Click had started an AddNew, moving the dynaset
    ''' drops that unsaved row, which is how DAO treats a move before Update.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Label19.Visible = True
        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True
        inhabilita()
        Tabela_Agenda.MoveLast(0)
        AyudaInvisible()
        invisible()
        Form5.TextBox8.Visible = False
        Atualiza_Campos()
        Form5.Label13.Visible = True
    End Sub

    ''' <summary>
    ''' Jumps to the first record, with the same Label15 and Form5 settings as the other navigation
    ''' handlers.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        Label19.Visible = True
        inhabilita()
        Tabela_Agenda.MoveFirst()
        invisible()
        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True
        AyudaInvisible()
        Form5.TextBox8.Visible = False
        Form5.Label13.Visible = True
        Atualiza_Campos()
    End Sub

    ''' <summary>
    ''' Steps to the next record, with the same Label15 and Form5 settings as the other navigation
    ''' handlers.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Label19.Visible = True
        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True
        inhabilita()
        Tabela_Agenda.MoveNext()
        AyudaInvisible()
        invisible()
        Form5.TextBox8.Visible = False
        Form5.Label13.Visible = True
        ' On the last record, MoveNext reaches EOF and this line goes back to the last record.
        ' Clicking "next" at the end therefore keeps the last record on screen, and
        ' Atualiza_Campos always has a row to read.
        If Tabela_Agenda.EOF Then Tabela_Agenda.MoveLast(0)
        Atualiza_Campos()
    End Sub

    ''' <summary>
    ''' Steps to the previous record, with the same Label15 and Form5 settings as the other
    ''' navigation handlers.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True

        inhabilita()
        Tabela_Agenda.MovePrevious()
        AyudaInvisible()
        invisible()
        Form5.Label13.Visible = True
        ' This mirrors the EOF check in Label12_Click: at the first record, MovePrevious reaches
        ' BOF and MoveFirst goes back onto the first row.
        If Tabela_Agenda.BOF Then Tabela_Agenda.MoveFirst()
        Form5.TextBox8.Visible = False
        Atualiza_Campos()
        Label19.Visible = True
    End Sub
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes the boxes into Tabela_Agenda's current row and commits it with Update. Update works
    ''' only while the dynaset is in add or edit mode, and in this form only PictureBox3_Click
    ''' starts that mode, through AddNew; otherwise DAO raises an error.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        inhabilita()

        PictureBox3.Enabled = True
        ' Label15 is disabled before the writes, so each AddNew is followed by one save at most.
        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True
        Form5.PictureBox10.BringToFront()
        TextBox6.Visible = False
        Form5.PictureBox1.Enabled = True
        Text7.ForeColor = Color.Gray
        ' Each empty box becomes a single space (TextBox5 becomes two) before saving, so no column
        ' receives an empty string. When the Atualiza_* loaders read it later, " " is greater than
        ' "" and shows again as a space.
        If Text1.Text = "" Then Text1.Text = " "
        AyudaInvisible()
        If Text2.Text = "" Then Text2.Text = " "
        If Text3.Text = "" Then Text3.Text = " "
        If TextBox2.Text = "" Then TextBox2.Text = " "
        If Text5.Text = "" Then Text5.Text = " "
        If Text6.Text = "" Then Text6.Text = " "
        If Text7.Text = "" Then Text7.Text = " "
        If TextBox5.Text = "" Then TextBox5.Text = "  "
        If Text9.Text = "" Then Text9.Text = " "
        If TextBox3.Text = "" Then TextBox3.Text = " "
        If TextBox4.Text = "" Then TextBox4.Text = " "
        If TextBox7.Text = "" Then TextBox7.Text = " "
        If TextBox6.Text = "" Then TextBox6.Text = " "

        ' Mid(text, 1, 255) keeps at most the first 255 characters. A 300-character entry is saved
        ' as its first 255, and shorter text is saved whole.
        Tabela_Agenda.Fields("Nome").Value = Mid(Text1.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço1").Value = Mid(TextBox7.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço").Value = Mid(Text3.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço2").Value = Mid(Text5.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço3").Value = Mid(Text6.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço4").Value = Mid(Text7.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço5").Value = Mid(Text9.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço51").Value = Mid(TextBox2.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço53").Value = Mid(TextBox5.Text, 1, 255)
        Tabela_Agenda.Fields("Cidade").Value = Mid(TextBox6.Text, 1, 255)
        Tabela_Agenda.Fields("Pirulon").Value = Mid(TextBox4.Text, 1, 255)
        Tabela_Agenda.Fields("Pirulo").Value = Mid(TextBox3.Text, 1, 255)
        Tabela_Agenda.Fields("Endereço52").Value = Mid(Text2.Text, 1, 255)

        ' After Update following AddNew, DAO leaves the current record on the row that was current
        ' before AddNew, not on the new row.
        Tabela_Agenda.Update()
        invisible()
        Form5.TextBox8.Visible = False

    End Sub

    ''' <summary>
    ''' Deletes the record on screen after a Yes/No question. A record whose TextBox7 reads exactly
    ''' "No borrar" is never offered for deletion. Whatever the answer, the dynaset then moves to
    ''' the next record, or to the last one when the move runs past the end.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim opc As Object
        If TextBox7.Text = "No borrar" Then Exit Sub
        Dim nome As Object


        AyudaInvisible()

        Label19.Visible = True
        inhabilita()
        Form5.TextBox8.Visible = False

        nome = Text1.Text
        ' Text1 holds the record's Nome, so the question names the record by its date and time
        ' text.
        opc = MsgBox(" Excluir o Nome " & nome & " ? ", MsgBoxStyle.YesNo, "Excluir")
        Select Case (opc)
            Case vbYes
                ' After Delete, the deleted row stays current and cannot be read, so a move has to
                ' come before Atualiza_Campos.
                Tabela_Agenda.Delete()
        End Select
        Tabela_Agenda.MoveNext()
        If Tabela_Agenda.EOF Then
            ' On Error Resume Next stays in force for the rest of this handler. If MoveLast fails,
            ' for example because the last row was just deleted and the table is empty, Err.Number
            ' is set and the check below returns before Atualiza_Campos tries to read a missing
            ' row.
            On Error Resume Next
            Tabela_Agenda.MoveLast(0)
        End If
        If Err.Number Then Exit Sub

        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True
        Atualiza_Campos()


    End Sub
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Label18.Text = ""
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Label18.Text = "Agendá personas de tu interes..."
    End Sub

    ''' <summary>
    ''' Label18 is the form's hint line: the MouseMove handlers write a short hint into it and the
    ''' MouseLeave handlers clear it.
    ''' </summary>
    Private Sub Label15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label18.Text = ""
    End Sub

    Private Sub Label15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label15.MouseMove
        Label18.Text = "Guardá tus sentires..."
    End Sub
    ''' <summary>
    ''' Handles typing in the name box. Every key marks the form modified, and Enter with a
    ''' non-empty name saves that name as the only line of nombre.Age.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim Titulo, Mensaje As String
        Dim NumArq, Item As Object
        Dim Key As Short = Asc(eventArgs.KeyChar)
        'AE: Acentos y eñes.
        eventArgs.KeyChar = Chr(Key)
        Dim AE As Short
        ' LePuCo's result replaces the typed key. When it returns 0, the key is swallowed at the
        ' end of this handler.
        AE = LePuCo(Key)
        modificado = True
        Key = AE


        ' The Select acts on the key returned by LePuCo, so Enter is handled only when LePuCo
        ' returns 13 for it.
        Select Case Key
            Case 13
                ' An empty name on Enter shows a warning whose text depends on fCastIng, and focus
                ' stays in TextBox1.
                If TextBox1.Text = "" Then
                    If fCastIng Then
                        Mensaje = "Colocá tu nombre..."
                        Titulo = "Por favor..."
                    Else
                        Mensaje = "Deve inserirteu nome..."
                        Titulo = "Asim não..."
                    End If
                    MsgBox(Mensaje, MsgBoxStyle.Exclamation, Titulo)
                    TextBox1.Focus()
                Else
                    Form5.Label1.Visible = True
                    TextBox1.BorderStyle = BorderStyle.None
                    SaveFileDialog2.FileName = "nombre.Age"
                    SaveFileDialog2.Filter = "Archivos de Agenda (nombre.Age)|nombre.Age"
                    Item = TextBox1.Text
                    ' Channel 1 is closed first so that FreeFile returns 1. The PrintLine and
                    ' FileClose below address the file by 1, not by NumArq.
                    FileClose(1)
                    NumArq = FreeFile()
                    NomeArchivo = SaveFileDialog2.FileName
                    ' Output mode creates the file or empties an existing one, so the saved name
                    ' replaces any earlier one. NomeArchivo is the bare name nombre.Age, resolved
                    ' against the current directory as in Form6_Load.
                    FileOpen(NumArq, NomeArchivo, OpenMode.Output)
                    PrintLine(1, Item)
                    FileClose(1)
                    Label8.Text = "Hola, todo lo mejor para vos "
                    Form5.MainMenu1.Focus()
                    ' Exit Sub returns before the KeyChar replacement at the end of the handler,
                    ' so for Enter the key keeps the value set at the top.
                    Exit Sub

                End If

        End Select
        eventArgs.KeyChar = Chr(Key)
        If Key = 0 Then eventArgs.Handled = True


    End Sub
    ''' <summary>
    ''' Leaving the name box always restores the greeting and removes the border, even when the name
    ''' is still empty.
    ''' </summary>
    Private Sub TextBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseLeave
        Label8.Text = "Hola, todo lo mejor para vos "
        TextBox1.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Hovering turns the name box into an edit field, with a border, focus and a hint to press
    ''' Enter.
    ''' </summary>
    Private Sub TextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        Label8.Text = "Cambiá nombre.. y Enter"
        TextBox1.BorderStyle = BorderStyle.FixedSingle
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Searches saved records by the month number in Cidade and shows each match with a message.
    ''' When the last record shown is a "Menstruasté Hoy..." entry, it also opens Form5's second
    ''' calendar on that record's date. The prompt defaults to the current month, so in March the
    ''' box shows 3.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim i As Integer
        Dim Psql As String
        Dim Total As Short
        Dim pbusca_Cidade As String
        Dim resp, sPrompt As String
        Dim Contador As Short
        i = DateAndTime.Month(Today)

        Label19.Visible = True
        invisible()
        InVisiblePic()
        AyudaInvisible()
        Form5.TextBox8.Visible = False
        inhabilita()

        Contador = 0

        Dim z As String
        ' Under Option Strict Off, assigning the Integer converts it to text, so 3 becomes "3" as
        ' the InputBox default.
        z = i
        pbusca_Cidade = InputBox("Informe el mes ", "Número del Mes", z)

        ' Cidade is matched whole, so month "1" does not also match "10", "11" and "12". Quotes in
        ' the input are doubled so they stay inside the Jet string literal.
        Psql = "SELECT * FROM Agenda_Eletronica WHERE Cidade =" & "'" & Replace(pbusca_Cidade, "'", "''") & "' ORDER BY Cidade;"

        'Abre a consulta no objeto Pesquisa.
        Pesquisa = Agenda.OpenRecordset(Psql, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        ' A snapshot counts only the rows it has reached, so it is read to its end and back first.
        If Not Pesquisa.EOF Then Pesquisa.MoveLast() : Pesquisa.MoveFirst()

        ' The count is read after the MoveLast above, so it covers every matching row.
        sPrompt = " Menstruaste este día = " & Str(Pesquisa.RecordCount)

        resp = MsgBox(sPrompt, MsgBoxStyle.Information)

        Total = Pesquisa.RecordCount

        ' One message is shown per row. The loop stops when Contador reaches Total, the RecordCount
        ' read once every row was reached. With no rows it shows the not-found message once and
        ' exits, because 0 >= 0.
        Do While True

            If Pesquisa.AbsolutePosition > -1 Then
                ' This loader leaves TextBox6 untouched, so the month box is not refreshed by the
                ' search.
                Atualiza_Campo_Pesquisa_SQL()
                ' Each message shows the running number and the matched Cidade; for month 3 the
                ' first reads " 1º Dia encontrado: 3".
                sPrompt = Str(Contador + 1) & "º Dia encontrado: " + Pesquisa.Fields("Cidade").Value
                resp = MsgBox(sPrompt, MsgBoxStyle.Information)
                Contador = Contador + 1
                Pesquisa.MoveNext()
            Else
                resp = MsgBox("El Dia no fué encontrado.", MsgBoxStyle.Information)

            End If

            If Contador >= Total Then Exit Do
        Loop
        ' The search has overwritten the boxes, and disabling Label15 keeps them from being saved
        ' into Tabela_Agenda's row.
        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True

        ' This matches only the exact text with three dots, which is how Form5.Label3 supplies it
        ' from HoyMenstruéToolStripMenuItem_Click.
        If TextBox7.Text = "Menstruasté Hoy..." Then
            ' Each pass of the loop overwrites the boxes, and this handler never clears them.
            ' TextBox7 and Text1 here therefore come from the last row shown, or from the record
            ' shown before when nothing matched. SetDate receives Text1.Text converted to a date
            ' under Option Strict Off, using the current culture.
            Form5.MonthCalendar1.Visible = False
            Form5.MonthCalendar2.Visible = True
            Form5.MonthCalendar2.BringToFront()
            Form5.MonthCalendar2.SetDate(Text1.Text)
            Form5.Label2.Visible = False
            Form5.Label3.Visible = False
            Form5.Label5.Visible = False
            Form5.Label7.Visible = False
            Form5.Label8.Visible = False
            Form5.Label9.Visible = False
            Form5.Label10.Visible = False
            Form5.Label11.Visible = False
            Form5.TextBox8.Visible = False
            Form5.Label13.Visible = False
        End If

    End Sub

    Private Sub Text2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text2.MouseLeave
        Label19.Text = ""
    End Sub
    ''' <summary>
    ''' Hovering moves focus into the box and uses Label19 to say whether it can be edited.
    ''' Label15.Enabled serves as the form's edit-mode flag: it is true only after PictureBox3_Click
    ''' and until a save or navigation disables it.
    ''' </summary>
    Private Sub Text2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text2.MouseMove
        Text2.BorderStyle = BorderStyle.FixedSingle
        Text2.Focus()
        If Label15.Enabled Then Label19.Text = "Podes editar este texto" Else Label19.Text = "Texto no editable..."
        border()
    End Sub

    Private Sub Text3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text3.MouseLeave
        Label19.Text = ""
    End Sub
    ''' <summary>
    ''' Hovering Text3 also hides Text7's scroll bars, which Text7_MouseMove turns on.
    ''' </summary>
    Private Sub Text3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text3.MouseMove

        Text3.Focus()
        Text7.ScrollBars = ScrollBars.None
        border()
        If Label15.Enabled Then Label19.Text = "Podes editar este texto" Else Label19.Text = "Texto no editable..."

    End Sub
    ''' <summary>
    ''' TextBox5 uses the same edit-mode test as the other boxes, with a hint that invites writing.
    ''' </summary>
    Private Sub TextBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox5.MouseMove
        TextBox5.Focus()
        border()
        If Label15.Enabled Then Label19.Text = "Escribí aqui tus sentires.." Else Label19.Text = "Texto no editable..."
    End Sub
    ''' <summary>
    ''' Double-clicking marks the entry with "Menstruasté Hoy" without the trailing dots, so this
    ''' text is not equal to the string that PictureBox2_Click and PictureBox3_Click compare
    ''' against. TextBox6 is shown with a gray placeholder asking for the month.
    ''' </summary>
    Private Sub TextBox7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.DoubleClick
        TextBox7.Text = "Menstruasté Hoy"
        TextBox6.Visible = True
        TextBox6.Focus()
        TextBox6.ForeColor = Color.Gray
        TextBox6.Text = "Anotá el més .."

    End Sub

    Private Sub TextBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.MouseLeave
        TextBox7.BorderStyle = BorderStyle.None

    End Sub
    Private Sub TextBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox7.MouseMove
        TextBox7.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text6.MouseLeave
        Text6.BorderStyle = BorderStyle.None
    End Sub
    Private Sub Text6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text6.MouseMove
        Text6.BorderStyle = BorderStyle.FixedSingle
        Text6.Focus()
    End Sub

    Private Sub Text7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text7.MouseLeave

        Text7.BorderStyle = BorderStyle.None
        Text7.ScrollBars = ScrollBars.None
        Label19.Text = ""
    End Sub
    ''' <summary>
    ''' Text7 shows a vertical scroll bar only while the pointer is over it; Text7_MouseLeave and
    ''' Text3_MouseMove remove it. Outside edit mode the text turns gray and the hint explains how
    ''' to start editing.
    ''' </summary>
    Private Sub Text7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text7.MouseMove
        If Label15.Enabled Then
            Label19.Text = "Podés cambiar los datos"
        Else
            Text7.ForeColor = Color.Gray
            Label19.Text = "Para editar, Click en Agenda, Icono grande..."
        End If

        Text7.ScrollBars = ScrollBars.Vertical

    End Sub


    Private Sub Text9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text9.MouseLeave
        Text9.BorderStyle = BorderStyle.None

    End Sub
    Private Sub Text9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text9.MouseMove
        Text9.BorderStyle = BorderStyle.FixedSingle
        Text9.Focus()
    End Sub

    Private Sub Text5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text5.MouseLeave
        Text5.BorderStyle = BorderStyle.None

    End Sub
    Private Sub Text5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text5.MouseMove
        Text5.BorderStyle = BorderStyle.FixedSingle
        Text5.Focus()
    End Sub
    Private Sub TextBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.MouseLeave
        TextBox3.BorderStyle = BorderStyle.None

    End Sub
    Private Sub TextBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox3.MouseMove
        TextBox3.BorderStyle = BorderStyle.FixedSingle
        TextBox3.Focus()
    End Sub

    Private Sub TextBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.MouseLeave
        TextBox2.BorderStyle = BorderStyle.None

    End Sub

    ''' <summary>
    ''' Hovering TextBox2 or TextBox4 also removes TextBox5's border and scroll bars.
    ''' </summary>
    Private Sub TextBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseMove
        TextBox2.BorderStyle = BorderStyle.FixedSingle
        TextBox2.Focus()
        TextBox5.BorderStyle = BorderStyle.None
        TextBox5.ScrollBars = ScrollBars.None

    End Sub

    Private Sub TextBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.MouseLeave
        TextBox4.BorderStyle = BorderStyle.None

    End Sub
    Private Sub TextBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox4.MouseMove
        TextBox4.BorderStyle = BorderStyle.FixedSingle
        TextBox4.Focus()
        TextBox5.BorderStyle = BorderStyle.None
        TextBox5.ScrollBars = ScrollBars.None

        Label19.Text = ""
    End Sub
    ''' <summary>
    ''' Moving over the form's background clears the Label19 hint.
    ''' </summary>
    Private Sub Form6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        border()
        Label19.Text = ""

    End Sub
    Private Sub Text1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.MouseLeave

        Text1.BorderStyle = BorderStyle.None
        Label18.ForeColor = Color.Black
        Label18.Text = ""

    End Sub
    ''' <summary>
    ''' The red hint appears only in edit mode; Text1_MouseLeave sets the hint color back to black
    ''' and clears it.
    ''' </summary>
    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Text1.BorderStyle = BorderStyle.FixedSingle
        Text1.Focus()

        If Label15.Enabled Then

            Label18.ForeColor = Color.Red
            Label18.Text = "Podes cambiar la fecha..."
        End If


    End Sub
    ''' <summary>
    ''' Clicking clears the gray placeholder set by TextBox7_DoubleClick and switches to normal
    ''' black text.
    ''' </summary>
    Private Sub TextBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.Click
        TextBox6.Text = ""
        TextBox6.ForeColor = Color.Black
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label18.Text = ""

    End Sub
    Private Sub Label16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label16.MouseMove
        Label18.Text = "Eliminá este registro"

    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Label18.Text = ""

    End Sub
    Private Sub Label14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Label18.Text = "Buscá tu día"

    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label18.Text = ""

    End Sub
    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        Label18.Text = "Imprimí tu agendamiento"

    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Label18.Text = ""

    End Sub
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        Label18.Text = "Busca el día que Menstruaste"

    End Sub
    Private Sub TextBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.MouseLeave
        TextBox6.BorderStyle = BorderStyle.None
        TextBox6.ForeColor = Color.Black

    End Sub


    ''' <summary>
    ''' Hides this form and shows frmEdito1 at the same position and size. Show is called before the
    ''' position is set, so frmEdito1 appears briefly where it was before.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Visible = False
        frmEdito1.Show()
        frmEdito1.Left = Me.Left
        frmEdito1.Size = Size
        frmEdito1.Top = Me.Top

    End Sub

    ''' <summary>
    ''' Label19's color switches between clrLinkHot while hovered and clrLinkGreen after the pointer
    ''' leaves.
    ''' </summary>
    Private Sub Label19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.ForeColor = clrLinkGreen
    End Sub

    Private Sub Label19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label19.MouseMove
        Label19.ForeColor = clrLinkHot
        TextBox5.BorderStyle = BorderStyle.None
        TextBox5.ScrollBars = ScrollBars.None

    End Sub


    ''' <summary>
    ''' Starts a new entry. It resets Form5's menus and panels, shows MonthCalendar2, enables the
    ''' record boxes, opens a new row with AddNew and fills it from Form5's labels. Then it chooses
    ''' guidance texts from the moon phase in Form5.Label14 and the cycle stage in Form5.Label3.
    ''' Nothing is written to the database here.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Every Form5 menu item listed below loses its check mark, so no earlier choice stays
        ' marked on the new entry.
        Form5.DinámicoToolStripMenuItem.Checked = False
        InVisiblePic()
        AyudaInvisible()
        Form5.MonthCalendar2.BringToFront()
        Form5.MonthCalendar2.Visible = True
        Form5.MonthCalendar1.Visible = False
        AyudaInvisible()
        Form5.MonthCalendar3.Visible = False
        Form5.MonthCalendar4.Visible = False
        Form5.MonthCalendar5.Visible = False
        Form5.MonthCalendar6.Visible = False
        Form5.HoyMenstruéToolStripMenuItem.Checked = False
        Form5.DíasDeMenstruaciónToolStripMenuItem.Checked = False
        Form5.DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
        Form5.DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
        Form5.Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
        Form5.TiempoDeEmbarazoToolStripMenuItem.Checked = False
        Form5.SiYaNoMestruasMásToolStripMenuItem.Checked = False
        Form5.DinámicoToolStripMenuItem.Checked = False
        Form5.SociableToolStripMenuItem.Checked = False
        Form5.NuloToolStripMenuItem.Checked = False
        Form5.BajoToolStripMenuItem.Checked = False
        Form5.TranquilidadToolStripMenuItem.Checked = False
        Form5.ArmoniaToolStripMenuItem.Checked = False
        Form5.EnfadoToolStripMenuItem.Checked = False
        Form5.IrritabilidadToolStripMenuItem.Checked = False
        Form5.AfectoToolStripMenuItem.Checked = False
        Form5.InstintosMaternalesToolStripMenuItem.Checked = False
        Form5.IntuicionToolStripMenuItem.Checked = False
        Form5.FacultadesSiquicasToolStripMenuItem.Checked = False
        Form5.FatigaToolStripMenuItem.Checked = False
        Form5.TranquiloToolStripMenuItem.Checked = False
        Form5.IntranquiloToolStripMenuItem.Checked = False
        Form5.AntojoDeAlimentosToolStripMenuItem.Checked = False
        Form5.CambiosFisicosToolStripMenuItem.Checked = False
        Form5.Label1.Visible = True
        Form5.PictureBox2.Visible = True
        Form5.PictureBox5.Visible = True
        Form5.TextBox8.Visible = False
        Form5.Label3.Visible = False
        Form5.Label2.Visible = False
        Form5.Label8.Visible = False
        Form5.Label5.Visible = False
        Form5.Label10.Visible = False
        Form5.Label7.Visible = False
        Form5.Label9.Visible = False
        Form5.Label11.Visible = False
        Form5.Label15.Visible = True
        Form5.Label12.Text = ""
        Form5.Label1.Text = "Click en almanaque para Agendar por Fecha"
        Form5.Label1.Top = 40
        Label18.Text = "Hacé Click en el Icono del 'Diskette' para guardar tus anotacones ..."
        frmEdito1.Left = 205
        Form7.Visible = False
        TextBox1.Enabled = True
        TextBox5.Enabled = True
        habilita()
        TextBox1.Focus()
        Form5.MonthCalendar1.Visible = False
        Label19.Visible = True

        ' Form5's three timers are stopped while the entry is edited.
        Form5.Timer1.Enabled = False
        Form5.Timer2.Enabled = False
        Form5.Timer3.Enabled = False
        Form5.PictureBox3.Visible = False
        Form5.PictureBox3.BorderStyle = BorderStyle.None
        Form5.PictureBox3.BackColor = Color.White
        Form5.mnuCiclo.BackColor = Color.White
        Form5.mnuOp.BackColor = Color.White
        Form5.Button1.Visible = False
        Form5.TextBox1.Visible = False
        Form5.TextBox2.Visible = False
        Form5.TextBox3.Visible = False
        Form5.TextBox4.Visible = False
        Form5.TextBox5.Visible = False
        Form5.TextBox6.Visible = False
        Form5.TextBox7.Visible = False
        Text1.Enabled = True

        Text1.Visible = True
        Text2.Visible = True
        Text3.Visible = True
        Text5.Visible = True
        Text7.Visible = True
        Text6.Visible = True
        Text9.Visible = True
        TextBox2.Visible = True
        TextBox3.Visible = True
        TextBox5.Visible = True
        TextBox7.Visible = True
        ' TextBox7 is written three times in this handler. The value that stays is
        ' Form5.Label3.Text, set by the cycle menu's handlers.
        TextBox7.Text = Form5.Label3.Text
        ' AddNew puts Tabela_Agenda into add mode with a blank row. Nothing reaches the database
        ' until Label15_Click calls Update. That is why Label15 is enabled only in this handler.
        Tabela_Agenda.AddNew()

        Dim Hoje As String
        Hoje = ""

        ' Nome becomes the date, then five spaces, then the time, both in the current culture's
        ' format. Text1 must keep this shape for the date conversion in PictureBox2_Click.
        Hoje = Hoje & VB.Today & "     " & TimeOfDay

        Me.Text1.Text = Hoje
        Me.Text2.Text = " "
        Me.Text3.Text = " "
        Me.Text5.Text = " "
        Me.Text6.Text = " "

        Me.Text7.Text = " "
        Me.Text9.Text = " "
        Me.TextBox2.Text = " "
        Me.TextBox3.Text = " "
        Me.TextBox4.Text = " "
        Me.TextBox7.Text = " "

        ' Enabling Label15 switches the form into edit mode. The hover hints test this flag, and
        ' Label15_Click uses it as the save control.
        Form5.PictureBox10.Enabled = True
        Label15.Enabled = True
        Label15.Visible = True
        ' Form5's result labels are copied into boxes that Label15_Click saves: Label5 to Text6
        ' (Endereço3), Label2 to Text7 (Endereço4), Label8 to Text9 (Endereço5), Label7 to Text5
        ' (Endereço2), Label11 to TextBox2 (Endereço51), Label10 to TextBox3 (Pirulo) and Label9
        ' to TextBox4 (Pirulon).
        Text6.Text = Form5.Label5.Text
        Text7.Text = Form5.Label2.Text
        Text9.Text = Form5.Label8.Text
        Text5.Text = Form5.Label7.Text
        TextBox2.Text = Form5.Label11.Text
        TextBox3.Text = Form5.Label10.Text
        TextBox4.Text = Form5.Label9.Text

        Dim i As Integer
        i = DateAndTime.Month(Today)
        ' Only an entry whose stage text is exactly "Menstruasté Hoy..." gets the month number in
        ' TextBox6, for example 3 in March, which PictureBox2_Click later searches for. Any other
        ' entry gets a single space.
        If Form5.Label3.Text = "Menstruasté Hoy..." Then

            TextBox6.Text = i

        Else
            TextBox6.Text = " "
        End If
        TextBox7.Text = Form5.Label3.Text
        TextBox5.Focus()
        ' The moon phase in Form5.Label14 picks the outer branch and the stage in Form5.Label3
        ' picks the inner one. Each branch rewrites Text3 and Text2, which Label15_Click saves
        ' into Endereço and Endereço52, and may fill Form5.TextBox8. A combination not listed
        ' changes neither box, so both keep the single spaces set above.
        If Form5.Label14.Text = "Luna llena" Then
            If Form5.Label3.Text = "Menstruasté Hoy..." Then
                invisible()
                Me.Text3.Visible = True
                Me.Text3.Text = "Luna roja: Tus energias estan orientadas a tu desarrollo interior y a la manifestacion de ese desarrollo. Estás con tu mundo interior mas intensificado y te vuelves más intuitiva, elevas tu espiritualidad."
                Me.Text2.Text = "Tienes una mayor interacción con tus sueños  dejando de lado lo mundano."
                Form5.TextBox8.Text = "Toma conciencia de tu matriz. Sientate en una silla con las manos apoaddas sobre losmuslos , cierra losojoss y relaja elcuerpo. Exala y deja que todas las tensiones salen de tu interior y caen sobre la tierra."
                Form5.TextBox8.Visible = True

            ElseIf Form5.Label3.Text = "Dias de Menstruación..." Then

                invisible()
                Me.Text3.Focus()
                Form5.TextBox8.Visible = True
                Me.Text3.Text = "Es una fase de introspección, un momento para escuchar a tu ser interior, a tu cuerpo. Esta fase nivela la expresión interna de las energías intuitivas  con la expresión externa del intelecto. Tendrás la sensación de aceptación y de formar parte de un todo."
                Me.Text2.Text = "Estas en un momento crucial entre el final de un ciclo y el comienzo de otro nuevo. Veras que tu cuerpo tiene menos energía física , los pechos pesan, el vientre se hincha; y es necesario dormir mas; el mundo real pierde importancia; y es casi imposible concentrarse en pequeños detalles o actividades cotidianas."
                Form5.TextBox8.Text = "Intenta estimular tu mente de forma activa admirando cuadros y esculturas, leyendo cuentos y leyendas, o bien yendo al teatro. Esta fase te brinda la oportunidad de elegir las fibras con las que tejeras el diseño de tu vida futra: es una etapa para celebrar el ciclo continuo que refleja tu esencia. Practica el siguiente ejercicio: siéntate o recuéstate en una posición cómoda; respira profundamente, y mientras exhalas relaja cualquier tensión muscular que halla surgido como reacción al dolor. Toma conciencia de tu útero y deja que crezca la sensación de calor, piensa en el con amor. Ello reforzara el vinculo de aceptación que lo une a tu mente. Acepta el dolor y no intentes luchar contra él. Después de unos minutos visualiza una cascada de agua cálida que envuelve tu cuerpo de la cabeza a los pies. Respira lenta y profundamente, y cuando exales deja que la calidez calme el dolor y alivie los espasmos musculares."
            End If
        ElseIf Form5.Label14.Text = "Luna llena camino a menguante" Then
            If Form5.Label3.Text = "Menstruasté Hoy..." Then
                invisible()
                Me.Text3.Visible = True
                Me.Text3.Text = "hecho en visual 10"
                Me.Text2.Text = "Tienes ovalos"
                Form5.TextBox8.Visible = True
                Form5.TextBox8.Text = " shapes..."

            ElseIf Form5.Label3.Text = "Menstruación - Ovulación" Then
                invisible()
                Me.Text2.Focus()
                Form5.TextBox8.Visible = True

            ElseIf Form5.Label3.Text = "Menstruación - Ovulación" Then
                invisible()
                Me.Text3.Visible = True
                Me.Text3.Text = "Esta etapa es el momento de expresar las energías internas y hacer que tu subconsciente vea la luz del día; es tu oportunidad de asimilar tanto tu claridad interior como las ideas que han surgido en la oscuridad de la fase de la bruja, y de manifestarla en la vida cotidiana, es un periodo de renacimiento pleno de nuevas energías y entusiasmo."
                Me.Text2.Text = "Tu cuerpo adquiere gran importancia, se convierte en la expresión y reflejo de la vida; además cuenta con mas vigor y energía, así que necesitas menos horas de reposo. Tu actitud en cuanto al sexo es fresca y radiante, la seguridad en tu físico infunde una joven sensualidad al modo en que te comportas, colmando tus actos sexuales de alegría y amor. Tienes mayor independencia y positividad, te vuelves mentalmente fuerte, analítica y tus pensamientos son claros. Llevas a cabo tu creatividad y tu poder de sociabilización . Es un tiempo de cambios constante en que la energía que irradias fluye hacia la fase de la Madre"
                Form5.TextBox8.Text = "Toma conciencia de tu matriz. Sientate en una silla con las manos apoaddas sobre losmuslos , cierra losojoss y relaja elcuerpo. Exala y deja que todas las tensiones salen de tu interior y caen sobre la tierra."
                Form5.TextBox8.Visible = True
                Form5.TextBox8.Text = "Meditación: Enciende una vela y siéntate frente a una vela. Observa la lux de la llama y siente su calor; deja que los pensamientos del dia se desvanezcan hasta que solo seas consciente de la luz. Cierra los ojos y concéntrate en la imagen de la llama que tienes frente a ti. Siente su luz dentro de tu cuerpo, el modo en que se mueve a trves de tus venas y la exuberante energía que acarrea. Toma conciencia de que a tu alrededor titilan otras luces: se trata de la fuerza vital inherente a todos los seres vivos de la tierra. Cuando estés lista, abre los ojos y observa el fuego de tu vida reflejado en la fulgurante luz de la llama.Palabras clave para enviar tu poesía; Dinamismo, energía, intelecto, brillantez, inspiración, fuego, luz, salud, jubilo, cuerpo, exuberancia, pureza, unicornio, perro de caza, león, toro, cazadora, guerrero, determinación, análisis, confianza en si misma, independencia, fortaleza, actividad, sociabilidad"
            End If
        ElseIf Form5.Label14.Text = "Luna Menguante" Then
            If Form5.Label3.Text = "Menstruasté Hoy..." Then
                invisible()
                Me.Text3.Visible = True
                Me.Text3.Text = "a llenar"
                Me.Text2.Text = " dlnegjbjrvflnbdnbklfmdnçlmdklhnmçdglmbçl v gjrbgjdfnhkbkdknlet, bkjngjnvbjnfngjrgnbofshbkmbkx cnbjekbn jjfnlbsjmjfbsn jxm lnblknx nxkn bnlkc sfbn xn lzkcvm b"
                Form5.TextBox8.Visible = True

            Else
                ' For "Menstruación - Ovulación", the GoTo skips the line that shows TextBox8, so
                ' it stays hidden as set earlier in this handler; any other stage shows it.
                If Form5.Label3.Text = "Menstruación - Ovulación" Then GoTo NaoVisivel


                Form5.TextBox8.Visible = True

            End If


        End If
' Every path ends here, so Form5.Label13 is shown after each new entry.
NaoVisivel:
        Form5.Label13.Visible = True

    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        Label18.Text = ""
    End Sub

    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        Label18.Text = " Agendá con el Almanaque "
    End Sub

    ''' <summary>
    ''' Switches to search-by-calendar mode. It hides the other calendars and Form5's result labels,
    ''' shows the last record, and brings MonthCalendar1 to the front with an instruction to click a
    ''' date. Unlike the navigation handlers, it hides Label19.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Label19.Visible = False
        inhabilita()
        InVisiblePic()
        AyudaInvisible()
        Form5.MonthCalendar2.Visible = False
        Form5.MonthCalendar3.Visible = False
        Form5.MonthCalendar4.Visible = False
        Form5.MonthCalendar5.Visible = False
        Form5.MonthCalendar6.Visible = False
        Label15.Enabled = False
        Form5.PictureBox10.Enabled = True
        Tabela_Agenda.MoveLast(0)
        AyudaInvisible()
        Atualiza_Campos()
        Form5.MonthCalendar1.Visible = True
        Form5.MonthCalendar1.BringToFront()
        Form5.Label1.Text = "Click en la fecha del Almanaque para buscar.. "
        Form5.Label1.Top = 40
        Form5.Label2.Visible = False
        Form5.Label3.Visible = False
        Form5.Label5.Visible = False
        Form5.Label7.Visible = False
        Form5.Label8.Visible = False
        Form5.Label9.Visible = False
        Form5.Label10.Visible = False
        Form5.Label11.Visible = False
        Form5.TextBox8.Visible = False
        Form5.Label13.Visible = False
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Label18.Text = ""

    End Sub

    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        Label18.Text = "Buscá tu fecha en el almanaque"

    End Sub

    ''' <summary>
    ''' These three clicks each leave one of Text2, Text3 and TextBox5 visible: PictureBox1 shows
    ''' Text3, PictureBox5 shows Text2 and PictureBox6 shows TextBox5. PictureBox1 and PictureBox5
    ''' also swap which of the two is shown, and PictureBox6 appears and disappears along with
    ''' PictureBox5.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox5.Visible = True
        PictureBox1.Visible = False
        PictureBox6.Visible = True
        Text2.Visible = False
        Text3.Visible = True
        TextBox5.Visible = False
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        TextBox5.Visible = False
        Text3.Visible = False
        Text2.Visible = True
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox1.Visible = True
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Text2.Visible = False
        Text3.Visible = False
        TextBox5.Visible = True

    End Sub
    Private Sub TextBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox6.MouseMove
        TextBox6.BorderStyle = BorderStyle.FixedSingle

    End Sub

    ''' <summary>
    ''' The hint says "write" in edit mode and "read" otherwise, using the same Label15.Enabled test
    ''' as the other hover handlers.
    ''' </summary>
    Private Sub PictureBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseMove
        If Label15.Enabled Then
            Label19.Text = "Escribí tus sentires de mujer"
        Else
            Label19.Text = "Leé tus sentires de mujer"
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox6_RightToLeftChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.RightToLeftChanged

    End Sub
End Class
