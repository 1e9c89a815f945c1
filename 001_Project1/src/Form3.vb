Option Strict Off
Option Explicit On

Imports PP = Microsoft.VisualBasic.PowerPacks.Printing


Partial Friend Class Form3
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backing store for NomeArchivo, the name of the text file that holds the user name.
    ''' Form3_Load sets it to "nombre.Age", and TextBox1_KeyPress sets it again from the save
    ''' dialog's file name when Enter is pressed.
    ''' </summary>
    Private sNomeArchivo As String
    ''' <summary>
    ''' Backing store for modificado; TextBox1_KeyPress sets it to True on every key that reaches
    ''' the box.
    ''' </summary>
    Private fModificado As Boolean

    ''' <summary>
    ''' Opened in Form3_Load; every search handler builds its Pesquisa recordset from this
    ''' connection.
    ''' </summary>
    Public Agenda As DAO.Database
    ''' <summary>
    ''' Dynaset over the whole Agenda_Eletronica table. Its current row is the one the navigation,
    ''' save and delete handlers act on, and Atualiza_Campos reads it, so it must sit on a real row
    ''' before those run.
    ''' </summary>
    Public Tabela_Agenda As DAO.Recordset
    ''' <summary>
    ''' Snapshot rebuilt by each search handler and replaced by the next search;
    ''' Atualiza_Campos_Pesquisa_SQL reads its current row.
    ''' </summary>
    Public Pesquisa As DAO.Recordset



    Public Property NomeArchivo() As String
        Get
            Return sNomeArchivo
        End Get
        Set(ByVal Value As String)
            sNomeArchivo = Value
        End Set
    End Property

    Public Property modificado() As Boolean
        Get
            Return fModificado
        End Get
        Set(ByVal Value As Boolean)
            fModificado = Value
        End Set
    End Property

    ''' <summary>
    ''' Copies the current row of Pesquisa into the same eight boxes Atualiza_Campos fills, with the
    ''' same field-to-box mapping. The search handlers call it only after checking that
    ''' AbsolutePosition is above -1, so a current row exists. Each field is copied only when it
    ''' compares greater than an empty string; otherwise its box is cleared, so no value from the
    ''' previous record stays behind.
    ''' </summary>
    Function Atualiza_Campos_Pesquisa_SQL() As Integer
        'Apresenta na tela os dados do registro ativo.

        If Pesquisa.Fields("Nome").Value > "" Then
            Text1.Text = Pesquisa.Fields("Nome").Value
        Else
            Text1.Text = ""
        End If

        If Pesquisa.Fields("Telefone").Value > "" Then
            Text2.Text = Pesquisa.Fields("Telefone").Value
        Else
            Text2.Text = ""
        End If

        If Pesquisa.Fields("Endereço").Value > "" Then
            Text3.Text = Pesquisa.Fields("Endereço").Value
        Else
            Text3.Text = ""
        End If

        If Pesquisa.Fields("Cidade").Value > "" Then
            Text5.Text = Pesquisa.Fields("Cidade").Value
        Else
            Text5.Text = ""
        End If


        If Pesquisa.Fields("EstadoOuProvíncia").Value > "" Then
            Text6.Text = Pesquisa.Fields("EstadoOuProvíncia").Value
        Else
            Text6.Text = ""
        End If

        ' Pirulon is shown in TextBox2, the one box outside the TextN naming; Label15_Click writes
        ' TextBox2 back into this same field, so both directions must change together.
        If Pesquisa.Fields("Pirulon").Value > "" Then
            TextBox2.Text = Pesquisa.Fields("Pirulon").Value
        Else
            TextBox2.Text = ""
        End If


        If Pesquisa.Fields("EndereçoNoCorreioEletrônico").Value > "" Then
            Text7.Text = Pesquisa.Fields("EndereçoNoCorreioEletrônico").Value
        Else
            Text7.Text = ""
        End If


        If Pesquisa.Fields("Cep").Value > "" Then
            Text9.Text = Pesquisa.Fields("Cep").Value
        Else
            Text9.Text = ""
        End If

    End Function

    ''' <summary>
    ''' Enables the same eight boxes that inhabilita disables. This list, the one in Limpa_Campos
    ''' and the two display functions must stay in step when a field is added.
    ''' </summary>
    Function habilita() As Boolean
        'Habilita todos os campos para a inserção de dados.
        Text6.Enabled = True
        Text9.Enabled = True
        Text7.Enabled = True
        Text5.Enabled = True
        Text1.Enabled = True
        Text2.Enabled = True
        Text3.Enabled = True
        TextBox2.Enabled = True
    End Function

    ''' <summary>
    ''' Each navigation handler calls this before it redraws, so a browsed record shows read-only.
    ''' </summary>
    Function inhabilita() As Boolean
        'Inabilita os campos de dados.
        Text6.Enabled = False
        Text9.Enabled = False
        Text7.Enabled = False
        Text5.Enabled = False
        Text1.Enabled = False
        Text2.Enabled = False
        Text3.Enabled = False
        TextBox2.Enabled = False

    End Function

    ''' <summary>
    ''' Copies the current row of Tabela_Agenda into the eight boxes. Label15_Click later writes
    ''' these boxes back to the same fields, so the save relies on this mapping. Tabela_Agenda must
    ''' be on a row, not at BOF or EOF, when this runs.
    ''' </summary>
    Function Atualiza_Campos() As Integer
        'Apresenta na tela os dados do registro ativo.

        If Tabela_Agenda.Fields("Nome").Value > "" Then
            Text1.Text = Tabela_Agenda.Fields("Nome").Value
        Else
            Text1.Text = ""
        End If

        If Tabela_Agenda.Fields("Telefone").Value > "" Then
            Text2.Text = Tabela_Agenda.Fields("Telefone").Value
        Else
            Text2.Text = ""
        End If

        If Tabela_Agenda.Fields("Endereço").Value > "" Then
            Text3.Text = Tabela_Agenda.Fields("Endereço").Value
        Else
            Text3.Text = ""
        End If

        If Tabela_Agenda.Fields("Pirulon").Value > "" Then
            TextBox2.Text = Tabela_Agenda.Fields("Pirulon").Value
        Else
            TextBox2.Text = ""
        End If

        If Tabela_Agenda.Fields("Cidade").Value > "" Then
            Text5.Text = Tabela_Agenda.Fields("Cidade").Value
        Else
            Text5.Text = ""
        End If


        If Tabela_Agenda.Fields("EstadoOuProvíncia").Value > "" Then
            Text6.Text = Tabela_Agenda.Fields("EstadoOuProvíncia").Value
        Else
            Text6.Text = ""
        End If


        If Tabela_Agenda.Fields("EndereçoNoCorreioEletrônico").Value > "" Then
            Text7.Text = Tabela_Agenda.Fields("EndereçoNoCorreioEletrônico").Value
        Else
            Text7.Text = ""
        End If


        If Tabela_Agenda.Fields("Cep").Value > "" Then
            Text9.Text = Tabela_Agenda.Fields("Cep").Value
        Else
            Text9.Text = ""
        End If


    End Function

    ''' <summary>
    ''' Blanks the eight boxes before a search shows its results, so an empty result leaves nothing
    ''' from the record shown before.
    ''' </summary>
    Function Limpa_Campos() As Integer
        'Limpa campos de dados
        Text1.Text = ""
        Text2.Text = ""
        Text3.Text = ""
        Text5.Text = ""
        Text6.Text = ""
        Text7.Text = ""
        Text9.Text = ""
        TextBox2.Text = ""

    End Function

    ''' <summary>
    ''' Looks for a row whose Nome equals the typed text. FindFirst on the dynaset moves
    ''' Tabela_Agenda to the first match; when nothing matches, the message shows and the boxes keep
    ''' the previous record.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim lista As String
        Dim Resposta1, Resposta2 As String
        lista = ""
        ' Concatenating Today onto a string turns the date into text, and that text is the default
        ' answer the InputBox offers.
        lista = lista & Today
        Resposta1 = InputBox("Informe o Dia Completo", " Dia ", lista)
        ' Doubling each single quote keeps the typed text inside the string literal: O'Neil
        ' becomes Nome= 'O''Neil'.
        Resposta2 = " Nome= '" & Replace(Resposta1, "'", "''") & "'"
        Tabela_Agenda.FindFirst(Resposta2)
        If Tabela_Agenda.NoMatch = True Then
            MsgBox(" O Nome " & Resposta1 & " não existe! ")
        Else
            Atualiza_Campos()
        End If
    End Sub

    Private Sub Form3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub Form3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Places the form at the top edge of the screen, 206 pixels from the left.
        Me.Top = (0)
        Me.Left = 206
        ' The False argument opens the database non-exclusively.
        Agenda = DAODBEngine_definst.OpenDatabase(My.Application.Info.DirectoryPath & "\Agenda.mdb", False)
        Tabela_Agenda = Agenda.OpenRecordset("Agenda_Eletronica", DAO.RecordsetTypeEnum.dbOpenDynaset)
        ' An empty table, as it is once every person is deleted, has no first record to show.
        If Not Tabela_Agenda.EOF Then
            Tabela_Agenda.MoveFirst()
            Atualiza_Campos()
        End If
        ' Label15 starts disabled, and each navigation, search and delete handler disables it
        ' again.
        Label15.Enabled = False

        OpenFileDialog1.Dispose()   'LiberaReferencias
        OpenFileDialog1.Filter = "Archivos de Agenda (nombre.Age)|nombre.Age"

        With OpenFileDialog1
            .InitialDirectory() = My.Application.Info.DirectoryPath
            NomeArchivo = "nombre.Age"
        End With

        On Error GoTo AQUI
        ' This second statement replaces the GoTo AQUI handler. From here to the end of the method
        ' any error, such as a missing nombre.Age, is skipped and execution goes on with the next
        ' statement.
        On Error Resume Next

        'Abre arquivo texto padrão 'nombre.Age'
        Dim FreeNumFile As Object
        FreeNumFile = FreeFile()
        NomeArchivo = "nombre.Age"

        ' NomeArchivo has no directory, so the file is found relative to the current working
        ' directory, not the InitialDirectory set above. Only its first line is read into
        ' TextBox1.
        FileOpen(FreeNumFile, NomeArchivo, OpenMode.Input)
        Dim Linha_de_Texto As Object
        Linha_de_Texto = LineInput(FreeNumFile) 'lê uma linha do arquivo texto para a tela
        TextBox1.Text = Linha_de_Texto
        FileClose(FreeNumFile)

        ' When no file exists at the dialog's FileName path, the method ends here and the prompt
        ' setup below is not reached.
        If Dir(OpenFileDialog1.FileName) = "" Then
            Exit Sub
        End If
        OpenFileDialog1.Reset()

        ' When the line read is empty, TextBox1 gets a border, tab index 0 and the focus. Text1
        ' moves to tab index 32, so typing starts in the name box.
        If TextBox1.Text = "" Then
            TextBox1.BorderStyle = BorderStyle.FixedSingle
            Label8.Text = "Tu nombre y Enter -->"
            TextBox1.TabIndex() = 0
            Text1.TabIndex() = 32
            TextBox1.Focus()
        Else
            Label8.Text = "Hola, todo lo mejor para vos "
            TextBox1.BorderStyle = BorderStyle.None
        End If
AQUI:
    End Sub

    ''' <summary>
    ''' Substring search: the typed letters are wrapped in Jet's * wildcard, so ana becomes LIKE
    ''' '*ana*'; matching rows are sorted by Nome.
    ''' </summary>
    Private Sub Letras_Nome_Btn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim SQL As String
        Dim Contador As Short
        Dim Msg As String
        Dim Resp As String
        Dim TotalDeRegistros As Short
        Dim Resp2 As String
        Contador = 0
        TotalDeRegistros = 0
        Msg = "Informe uma letra ou uma seqüência de letras do nome." & vbCr
        Msg = Msg & "Por exemplo: ao especificar ana você estará" & vbCr
        Msg = Msg & "pesquisando Ana, Mariana, Juliana, etc."
        Resp = InputBox(Msg) 'recebe o texto digitado pelo usuário

        SQL = "SELECT * FROM Agenda_Eletronica WHERE Nome LIKE '*" & Replace(Resp, "'", "''") & "*' ORDER BY Nome;"
        Pesquisa = Agenda.OpenRecordset(SQL, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        ' A snapshot counts only the rows it has reached, so it is read to its end and back first.
        If Not Pesquisa.EOF Then Pesquisa.MoveLast() : Pesquisa.MoveFirst()

        Msg = SQL & vbCr & vbLf & "Apresentou total de registros = " & Str(Pesquisa.RecordCount)
        Resp2 = MsgBox(Msg, MsgBoxStyle.Information)

        ' RecordCount is exact here only because of the MoveLast and MoveFirst above; it bounds
        ' the loop below.
        TotalDeRegistros = Pesquisa.RecordCount()

        Limpa_Campos()

        ' The Do ... Loop While body always runs at least once. With 0 matches AbsolutePosition is
        ' -1, the "not found" box shows once, and 0 < 0 ends the loop. With 3 matches the first
        ' branch runs three times, for rows 0, 1 and 2, and the loop ends when Contador reaches 3.
        Do
            If Pesquisa.AbsolutePosition > -1 Then
                Atualiza_Campos_Pesquisa_SQL()
                ' Str puts a leading space before a positive number, so the first message reads "
                ' 1º Registro encontrado: " followed by the name.
                Msg = Str(Contador + 1) & "º Registro encontrado: " + Pesquisa.Fields("nome").Value
                Resp = MsgBox(Msg, MsgBoxStyle.Information)
                Contador = Contador + 1
                Pesquisa.MoveNext()
            Else
                Limpa_Campos()
                Resp = MsgBox("Nome não encontrado.", MsgBoxStyle.Information)
            End If

        Loop While Contador < TotalDeRegistros

    End Sub

    ''' <summary>
    ''' Exact-match search on Nome. The snapshot is not moved to its end here, since the code only
    ''' asks whether a row exists: AbsolutePosition is 0 on the first row of a non-empty result and
    ''' -1 when the result is empty.
    ''' </summary>
    Private Sub Nome_Completo_Btn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim SQL As String
        Dim Msg As String
        Dim Resp As String
        Dim Resp2, Resposta As String
        Resposta = InputBox("Informe o Nome Completo") 'recebe o texto digitado pelo usuário.
        SQL = "SELECT * FROM Agenda_Eletronica WHERE Nome = '" & Replace(Resposta, "'", "''") & "';"
        Pesquisa = Agenda.OpenRecordset(SQL, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        ' Shows the raw position before the result: " 0" when a match exists, "-1" when none does.
        Msg = "Posição retornada por Pesquisa.AbsolutePosition = " & Str(Pesquisa.AbsolutePosition)
        Resp2 = MsgBox(Msg, MsgBoxStyle.Information)
        Limpa_Campos()
        If Pesquisa.AbsolutePosition > -1 Then
            Msg = "Nome encontrado: " + Pesquisa.Fields("nome").Value
            Resp = MsgBox(Msg, MsgBoxStyle.Information)
            Atualiza_Campos_Pesquisa_SQL()
        Else
            Resp = MsgBox("Nome não encontrado.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Handles typing in TextBox1. Each key code is passed to LePuCo, and the returned code decides
    ''' what happens. On Enter with a non-empty box, the name is written to the file and focus moves
    ''' to form5's MainMenu1.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        eventArgs.KeyChar = Chr(KeyAscii)
        Dim TRATADOR As Short = LePuCo(KeyAscii) 'verifica se é PU ou CO
        modificado = True
        KeyAscii = TRATADOR
        ' The Select tests the code returned by LePuCo, not the key pressed, so Case 13 runs when
        ' LePuCo yields 13.
        Select Case KeyAscii
            Case 13 'enter
                'verifica se não está vazio
                If TextBox1.Text = "" Then
                    ' fCastIng chooses which of the two wordings of the empty-name warning
                    ' appears.
                    If fCastIng Then
                        MsgBox("Colocá tu nombre...", vbExclamation, "Por favor...")
                    Else
                        MsgBox("Deve inserirteu nome...", vbExclamation, "Asim não...")
                    End If
                    TextBox1.Focus()
                Else
                    form5.Label1.Visible = True
                    TextBox1.BorderStyle = BorderStyle.None
                    ' The dialog is not shown here; it only carries the file name and filter, so
                    ' NomeArchivo becomes nombre.Age.
                    SaveFileDialog2.FileName() = "nombre.Age"
                    SaveFileDialog2.Filter() = "Archivos de Agenda (nombre.Age)|nombre.Age"

                    Dim Item As Object
                    Dim NumArq As Object

                    Item = TextBox1.Text
                    FileClose(1)
                    NumArq = FreeFile()
                    NomeArchivo = SaveFileDialog2.FileName
                    ' OpenMode.Output creates the named file, or truncates it if it already
                    ' exists.
                    FileOpen(NumArq, NomeArchivo, OpenMode.Output)
                    PrintLine(1, Item)
                    FileClose(1)

                    Label8.Text = "Hola, todo lo mejor para vos "
                    form5.MainMenu1.Focus()
                    ' Leaving here skips the KeyChar rewrite at the end of the handler, so the
                    ' Enter key keeps the character set at the top.
                    Exit Sub
                End If
            Case Else
                'não faz nada
        End Select
        ' The code from LePuCo replaces the typed character; a code of 0 marks the key handled, so
        ' it never reaches the box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Prints Text1, Text2, Text3, Text5, Text6, Text7 and Text9 with one Print call each, and
    ''' EndDoc sends the page to the printer; TextBox2 is not printed.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Dim fPrn As New PP.Compatibility.VB6.Printer

        fPrn.Print(Text1.Text)
        fPrn.Print(Text2.Text)
        fPrn.Print(Text3.Text)
        fPrn.Print(Text5.Text)
        fPrn.Print(Text6.Text)
        fPrn.Print(Text7.Text)
        fPrn.Print(Text9.Text)
        fPrn.EndDoc()

    End Sub

    ''' <summary>
    ''' Jumps to the last row. Each navigation handler also disables Label15 and enables form5's
    ''' PictureBox10, so these two controls end in the same state after every move.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        Tabela_Agenda.MoveLast()
        inhabilita()
        Atualiza_Campos()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        inhabilita() 'Desabilita os campos para a inserção
        Tabela_Agenda.MoveFirst()
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        Atualiza_Campos()
    End Sub


    ''' <summary>
    ''' Steps forward with a clamp. On the last of 3 rows, MoveNext lands on EOF and MoveLast puts
    ''' the cursor back on row 3, so Atualiza_Campos never reads past the end.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        Tabela_Agenda.MoveNext()
        inhabilita()
        If Tabela_Agenda.EOF Then
            Tabela_Agenda.MoveLast()
        End If
        Atualiza_Campos()
    End Sub

    ''' <summary>
    ''' Mirror of the forward step: from the first row, MovePrevious reaches BOF and MoveFirst
    ''' returns the cursor there.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        Tabela_Agenda.MovePrevious()
        inhabilita()
        If Tabela_Agenda.BOF Then
            Tabela_Agenda.MoveFirst()
        End If
        Atualiza_Campos()
    End Sub

    ''' <summary>
    ''' Prefix search on Nome, with Pedro offered as the default. The typed text is followed by the
    ''' * wildcard, so Pedro matches names that begin with Pedro but not names that contain it only
    ''' further on. The count and the one-box-per-row loop work as in Letras_Nome_Btn_Click, but the
    ''' boxes are not cleared first.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Dim Resp As String
        Dim SQLNome As String
        Dim Contador As Short
        Dim Lista, Formato, Formato2 As String
        Dim TotalDeRegistros As Short
        Contador = 0 : TotalDeRegistros = 0

        Formato = ""
        Formato = Formato & "Pedro"
        Lista = InputBox("Informe la Primeira Parte del Nombre  ", "Nombre ", Formato)

        'Executa pesquisa pelo primeiro nome para conferência
        SQLNome = "SELECT * FROM Agenda_Eletronica WHERE Nome LIKE'" & Replace(Lista, "'", "''") & "*' ORDER BY Nome;"
        Pesquisa = Agenda.OpenRecordset(SQLNome, DAO.RecordsetTypeEnum.dbOpenSnapshot)
        ' A snapshot counts only the rows it has reached, so it is read to its end and back first.
        If Not Pesquisa.EOF Then Pesquisa.MoveLast() : Pesquisa.MoveFirst()

        'Apresenta qtde de registros no Pesquisa para conferência
        Formato2 = "Presento un total de Nombres = " & Str(Pesquisa.RecordCount)
        Resp = MsgBox(Formato2, MsgBoxStyle.Information)

        ' Exact only because of the MoveLast and MoveFirst above; the loop shows one message per
        ' counted row, plus one "not found" message when the count is 0.
        TotalDeRegistros = Pesquisa.RecordCount()

        Do

            If Pesquisa.AbsolutePosition > -1 Then
                Atualiza_Campos_Pesquisa_SQL()
                Formato2 = Str(Contador + 1) & "º Nome ou Dia encontrado: " + Pesquisa.Fields("Nome").Value
                Resp = MsgBox(Formato2, MsgBoxStyle.Information)
                Contador = Contador + 1
                Pesquisa.MoveNext()
            Else
                Resp = MsgBox("Nome ou Dia não encontrado.", MsgBoxStyle.Information)
            End If

        Loop While Contador < TotalDeRegistros
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the eight boxes into the current row of Tabela_Agenda and commits with Update, reading
    ''' the boxes with the same mapping Atualiza_Campos uses to fill them.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        form5.PictureBox10.BringToFront()
        form5.PictureBox1.Enabled = True


        ' Each empty box is first set to a single space, so no field is written as an empty
        ' string; the box itself keeps the space afterwards.
        If Text1.Text = "" Then
            Text1.Text = " "
        End If
        If Text2.Text = "" Then
            Text2.Text = " "
        End If
        If Text3.Text = "" Then
            Text3.Text = " "
        End If
        If Text5.Text = "" Then
            Text5.Text = " "
        End If
        If Text6.Text = "" Then
            Text6.Text = " "
        End If
        If Text7.Text = "" Then
            Text7.Text = " "
        End If
        If TextBox2.Text = "" Then
            TextBox2.Text = " "
        End If

        If Text9.Text = "" Then
            Text9.Text = " "
        End If

        ' Mid cuts each value to the field's length limit. A 60-character name keeps its first 55
        ' characters, and Telefone, Endereço and Cidade keep at most 25.
        Tabela_Agenda.Fields("Nome").Value = Mid(Text1.Text, 1, 55)
        Tabela_Agenda.Fields("Telefone").Value = Mid(Text2.Text, 1, 25)
        Tabela_Agenda.Fields("Endereço").Value = Mid(Text3.Text, 1, 25)
        Tabela_Agenda.Fields("Cidade").Value = Mid(Text5.Text, 1, 25)
        Tabela_Agenda.Fields("EstadoOuProvíncia").Value = Mid(Text6.Text, 1, 55)
        Tabela_Agenda.Fields("EndereçoNoCorreioEletrônico").Value = Mid(Text7.Text, 1, 55)
        Tabela_Agenda.Fields("Cep").Value = Mid(Text9.Text, 1, 55)
        ' Pirulon takes up to 255 characters, the widest limit of the eight fields.
        Tabela_Agenda.Fields("Pirulon").Value = Mid(TextBox2.Text, 1, 255)
        ' If Update raises an error, execution jumps to the end label, which tells the user.
        On Error GoTo AQUI
        Tabela_Agenda.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
        Exit Sub
AQUI:
        MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
    End Sub

    ''' <summary>
    ''' Asks before deleting the row shown in the boxes, identified to the user by the name in
    ''' Text1; that row must still be the current row of Tabela_Agenda.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim VarNome As Object
        Dim Res As Object
        VarNome = Text1.Text
        Res = MsgBox(" Excluir o Nome " & VarNome & " ? ", MsgBoxStyle.YesNo, "Excluir")
        ' Any answer but Yes keeps the record.
        If Res = vbYes Then 'Botão SIM - Apaga registro
            Tabela_Agenda.Delete()
        End If
        ' The recordset advances whether or not the user deleted. Past the last row it steps back
        ' onto the last one, so Atualiza_Campos reads a real record while any is left.
        Tabela_Agenda.MoveNext()
        If Tabela_Agenda.EOF() Then
            ' With the last row deleted there is none to show, and the errors are passed over.
            On Error Resume Next
            Tabela_Agenda.MoveLast()
        End If
        Label15.Enabled = False
        form5.PictureBox10.Enabled = True
        ' Once the On Error Resume Next above has run, it stays in force here, so an error from
        ' reading an emptied table is skipped as well.
        Atualiza_Campos()
    End Sub

    ''' <summary>
    ''' Shows a hint in Label18 while the pointer is over PictureBox1, and PictureBox1_MouseLeave
    ''' clears it.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label18.Text = ""


    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Label18.Text = "Agendá personas de tu interes..."

    End Sub

    ''' <summary>
    ''' Label17 is the shared hint line: the MouseMove handlers of Label4, Label14, Label15, Label16
    ''' and PictureBox4 each write their own text there, and the matching MouseLeave handlers clear
    ''' it.
    ''' </summary>
    Private Sub Label15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label17.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the greeting and removes the border when the pointer leaves, which also replaces the
    ''' "Tu nombre y Enter" prompt set at load.
    ''' </summary>
    Private Sub TextBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.MouseLeave
        Label8.Text = "Hola, todo lo mejor para vos "
        TextBox1.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hovering gives TextBox1 a border and the focus, so the name can be typed without a click.
    ''' </summary>
    Private Sub TextBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        Label8.Text = "Cambiá nombre.. y Enter"
        TextBox1.BorderStyle = BorderStyle.FixedSingle
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Brings form5's MonthCalendar3 to the front and hides the labels and TextBox8 around it;
    ''' PictureBox4_Click repeats these steps after hiding the other calendars.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        form5.MonthCalendar3.Visible = True
        form5.MonthCalendar3.BringToFront() 'Pasa Monthcalendar al tope, no importa el orden de creación de los controles en Form5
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

    ''' <summary>
    ''' Link-style hover colour: clrLinkHot while the pointer is over Label17, clrLinkGreen once it
    ''' leaves.
    ''' </summary>
    Private Sub Label17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.ForeColor = clrLinkGreen
    End Sub

    Private Sub Label17_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label17.MouseMove
        Label17.ForeColor = clrLinkHot
    End Sub

    ''' <summary>
    ''' Each box has a single border while the pointer is over it and none once it leaves; the same
    ''' pair of handlers repeats for Text1 to Text9.
    ''' </summary>
    Private Sub TextBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.MouseLeave
        TextBox2.BorderStyle = BorderStyle.None
    End Sub

    Private Sub TextBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseMove
        TextBox2.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.MouseLeave
        Text1.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Text1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Text1.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text2.MouseLeave
        Text2.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Text2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text2.MouseMove
        Text2.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text3.MouseLeave
        Text3.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Text3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text3.MouseMove
        Text3.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text5.MouseLeave
        Text5.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Text5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text5.MouseMove
        Text5.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text6.MouseLeave
        Text6.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Text6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text6.MouseMove
        Text6.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text7.MouseLeave
        Text7.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Text7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text7.MouseMove
        Text7.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Text9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text9.MouseLeave
        Text9.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Text9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text9.MouseMove
        Text9.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Switches form5 to date search. InVisiblePic and AyudaInvisible run first, then the five
    ''' other calendars are hidden before MonthCalendar3 is shown and raised, so it is the only one
    ''' of the six left visible.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        InVisiblePic()
        AyudaInvisible()
        form5.PictureBox37.Visible = False
        '*****************************************
        form5.MonthCalendar2.Visible = False
        form5.MonthCalendar1.Visible = False
        form5.MonthCalendar4.Visible = False
        form5.MonthCalendar5.Visible = False
        form5.MonthCalendar6.Visible = False
        '*****************************************
        form5.MonthCalendar3.Visible = True
        form5.MonthCalendar3.BringToFront() 'Pasa Monthcalendar al tope, no importa el orden de creación de los controles en Form5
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
        ' The hint in form5's Label1 tells the user that the next step is a click on the calendar.
        form5.Label1.Text = "Click en Almanaque para buscar por Fecha.. "
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Label17.Text = ""

    End Sub

    Private Sub PictureBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        Label17.Text = "Buscá por Fecha agendada..."

    End Sub


    Private Sub Label15_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label15.MouseMove
        Label17.Text = "Guardá tus datos.."

    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label17.Text = ""

    End Sub

    Private Sub Label14_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label14.MouseMove
        Label17.Text = "Buscá por nombre.."
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label17.Text = ""

    End Sub

    Private Sub Label16_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label16.MouseMove
        Label17.Text = "Eliminá este dato..."

    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label17.Text = ""

    End Sub

    Private Sub Label4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        Label17.Text = "Imprimí tus datos..."


    End Sub
    '*****************************************
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click

    End Sub

    Private Sub Text9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text9.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
