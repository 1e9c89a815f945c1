' Works out today's moon phase when the form loads, shows it on this form, on Form3 and on Form1,
' and reads the first line of senha.Age into TextBox4. The load handler adds a fixed month offset
' and a fixed year offset to the day of the month, folds the total into a lunar day from 0 to 29,
' and picks the matching picture and captions for that day. Several helpers stop one named MP3
' through MCI and then close every MCI device, and PathCorto supplies the short path form of any
' name longer than 13 characters. The menu handlers check and uncheck items and hide or show other
' forms, timers and calendars, reaching the other forms through their default instances.
Partial Public Class form5
	Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' The desktop window is passed as the owner window, and the Object arguments are turned into
  ''' strings with CStr. sTopic is the verb that decides what ShellExecute does with the file, and
  ''' nShowCmd sets how any resulting window is shown. None of the ByRef arguments is assigned here.
  ''' </summary>
  Public Sub RunShellExecute(ByRef sTopic As String, ByRef sFile As Object, ByRef sParams As Object, ByRef sDirectory As Object, ByRef nShowCmd As Integer) 'este procedimiento "RunShellExecute" hace doble trabajo, abre archivos y los ejecuta segun el tipo
    ShellExecute(GetDesktopWindow(), sTopic, CStr(sFile), CStr(sParams), CStr(sDirectory), nShowCmd)
  End Sub
	
	Public Function PathCorto(ByVal archivo As String) As String
		Dim longitud As Integer
		longitud = archivo.Length
		' The buffer has room for the input name and its terminator, and GetShortPathName writes
		' the short form into it and returns its length, which is all that is returned.
		Dim lpszShortPath As String = Space(longitud + 1)
		Dim i As Integer = GetShortPathName(archivo, lpszShortPath, longitud + 1)
		' GetShortPathName returns the number of characters it wrote, so Mid keeps only the short
		' name and drops the padding. A return of 0 gives back an empty string.
		Return Mid(lpszShortPath, 1, i)
	End Function
	Public Sub catende()
		Try
			Dim archivoSonido As String
			Dim estado As Long
			Dim comando As String
			archivoSonido = "catende.mp3"
			' "catende.mp3" has 11 characters, so it stays as it is and the long-name branch is
			' skipped.
			If archivoSonido.Length > 13 Then archivoSonido = PathCorto(archivoSonido)
			comando = "Stop " & archivoSonido
			estado = mciExecute(comando)
			' "Close All" closes every open MCI device, not only the file stopped just above, so
			' any other sound that is playing ends as well.
			comando = "Close All"
			mciExecute(comando)
		Catch ex As Exception
			MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
		End Try
	End Sub
	Public Sub chopin()
		' Form2.Timer2 is switched off before the sound is stopped, so it is off even if the MCI
		' calls fail.
		Form2.Timer2.Enabled = False
		Try
			Dim archivoSonido As String
			Dim estado As Long
			Dim comando As String
			archivoSonido = "Chopin.mp3"
			' "Chopin.mp3" has 10 characters, so no short path is looked up.
			If archivoSonido.Length > 13 Then archivoSonido = PathCorto(archivoSonido)
			comando = "Stop " & archivoSonido
			estado = mciExecute(comando)
			comando = "Close All"
			mciExecute(comando)
		Catch ex As Exception
			MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
		End Try
	End Sub
	Public Sub dulce()
		Try
			Dim archivoSonido As String
			Dim estado As Long
			Dim comando As String
			archivoSonido = "Dulce.mp3"
			' "Dulce.mp3" has 9 characters, so it is used unchanged.
			If archivoSonido.Length > 13 Then archivoSonido = PathCorto(archivoSonido)
			comando = "Stop " & archivoSonido
			estado = mciExecute(comando)
			comando = "Close All"
			mciExecute(comando)
		Catch ex As Exception
			MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
		End Try
		
	End Sub
	Public Sub indefence()
		Try
			Dim archivoSonido As String
			Dim estado As Long
			Dim comando As String
			archivoSonido = "InDefenceofFaiths.mp3"
			' "InDefenceofFaiths.mp3" has 21 characters, so the command uses the short path that
			' PathCorto returns. The file must exist for that lookup to give a name.
			If archivoSonido.Length > 13 Then archivoSonido = PathCorto(archivoSonido)
			comando = "Stop " & archivoSonido
			estado = mciExecute(comando)
			comando = "Close All"
			mciExecute(comando)
		Catch ex As Exception
			MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
		End Try
	End Sub
	Public Sub intheoliver()
		Try
			Dim archivoSonido As String
			Dim estado As Long
			Dim comando As String
			archivoSonido = "InTheOliveGarden.mp3"
			' "InTheOliveGarden.mp3" has 20 characters, so it is also replaced by its short path
			' before "Stop" is sent.
			If archivoSonido.Length > 13 Then archivoSonido = PathCorto(archivoSonido)
			comando = "Stop " & archivoSonido
			estado = mciExecute(comando)
			comando = "Close All"
			mciExecute(comando)
		Catch ex As Exception
			MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
		End Try
	End Sub
	Public Sub ejecutar(ByRef comando As String)
		' When no path is set, nothing is sent to MCI.
		If path = "" Then Exit Sub
		' The caller's verb, such as "Play " with its trailing space, is joined directly to the
		' path to make one MCI command string.
		Dim NuevoComando As String = comando & path
		mciExecute(NuevoComando)
	End Sub
	
	Public Property NombreArchivo() As String
		Get
			NombreArchivo = sNombreArchivo
		End Get
		Set(ByVal Value As String)
			sNombreArchivo = Value
		End Set
	End Property
	
	Public Property modificado() As Boolean
		Get
			modificado = fModificado
		End Get
		Set(ByVal Value As Boolean)
			fModificado = Value
		End Set
	End Property
	
	Public Property Filtro() As String
		Get
			Filtro = sFiltro
		End Get
		Set(ByVal Value As String)
			sFiltro = Value
		End Set
	End Property
	
	''' <summary>
	''' "0" gives False, "1" gives True, and any other text also gives True. An error during the
	''' comparison lands on errTrueFalse and gives False.
	''' </summary>
	Private Function TrueFalse(ByRef Valor As String) As Boolean
		On Error GoTo errTrueFalse
		If Valor = "0" Then
			TrueFalse = False
		ElseIf Valor = "1" Then 
			TrueFalse = True
		Else
			TrueFalse = True
		End If
		Exit Function
		
errTrueFalse: 
		TrueFalse = False
	End Function
	
	Private Sub form5_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
	End Sub
	
	Private Sub form5_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Child windows of this form are cascaded before any of the phase work starts.
		Me.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)
		
		Dim Mes As Integer
		Dim resultado As Integer
		Dim Year1 As Integer
		Dim Dias As Integer
		Dim DesfaseMes As Integer
		Dim Calcula As Integer
		Dim DesfaseAño As Integer
		Dim DiaLunar As Integer
		
		If TextBox4.Visible = True Then
			TextBox4.Focus()
		Else
			TextBox5.Focus()
		End If
		PictureBox1.Visible = False
		
		Dim dia1 As Date
		dia1 = Today
		Year1 = Year(dia1)
		Mes = Month(dia1)
		Dias = DateAndTime.Day(dia1)
		'CALCULO LOS DIAS (LOS SUMO)
		If Mes = 1 Then
			DesfaseMes = 0
		ElseIf Mes = 2 Then 
			DesfaseMes = 0
		ElseIf Mes = 3 Then 
			DesfaseMes = 0
		ElseIf Mes = 4 Then 
			DesfaseMes = 1
		ElseIf Mes = 5 Then 
			DesfaseMes = 2
		ElseIf Mes = 6 Then 
			DesfaseMes = 3
		ElseIf Mes = 7 Then 
			DesfaseMes = 4
		ElseIf Mes = 8 Then 
			DesfaseMes = 5
		ElseIf Mes = 9 Then 
			DesfaseMes = 6
		ElseIf Mes = 10 Then 
			DesfaseMes = 7
		ElseIf Mes = 11 Then 
			DesfaseMes = 8
		ElseIf Mes = 12 Then 
			DesfaseMes = 9
		End If
		'FIN DE LA SUMA
		' aca calcula luna nueva por año
		If Year1 = 2015 Then
			DesfaseAño = 11
		ElseIf Year1 = 2016 Then 
			DesfaseAño = 21
		ElseIf Year1 = 2017 Then 
			DesfaseAño = 3
		ElseIf Year1 = 2018 Then 
			DesfaseAño = 14
		ElseIf Year1 = 2019 Then 
			DesfaseAño = 25
		ElseIf Year1 = 2020 Then 
			DesfaseAño = 6
		ElseIf Year1 = 2021 Then 
			DesfaseAño = 20
		ElseIf Year1 = 2022 Then 
			DesfaseAño = 28
		ElseIf Year1 = 2023 Then 
			DesfaseAño = 9
		ElseIf Year1 = 2024 Then 
			DesfaseAño = 19
		ElseIf Year1 = 2025 Then 
			DesfaseAño = 2
		End If
		'Aca va sumando..
		Calcula = DesfaseAño + DesfaseMes + Dias
		
		'verifica el numero 29
		If Calcula = 17 Or Calcula = 18 Or Calcula = 19 Or Calcula = 20 Or Calcula = 21 Or Calcula = 22 Or Calcula = 23 Or Calcula = 24 Or Calcula = 25 Or Calcula = 26 Or Calcula = 27 Or Calcula = 28 Or Calcula = 29 Then
			DiaLunar = Calcula
		Else
			DiaLunar = Calcula Mod 30
			
		End If
		
		' Each branch makes one phase picture visible and sets Label14 to a detailed caption.
		' Form3.Label19 and Form1.Label1 get a coarser phase name. Because the lunar day is always
		' 0 to 29 here, only the positive test in each branch can match. Some branches also set
		' resultado.
		If DiaLunar = 0 Then
			resultado = 0
			Label14.Text = "Luna nueva..." & ControlChars.Lf & " .... recreá tu interior"
			PictureBox6.Visible = True
			Form3.Label19.Text = "Luna nueva"
			Form1.Label1.Text = "Luna nueva"
		ElseIf DiaLunar = 1 Or Calcula = -1 Then 
			resultado = 1
			Label14.Text = "Luna nueva..." & ControlChars.Lf & " ... recreá tu interior"
			PictureBox7.Visible = True
			Form3.Label19.Text = "Luna nueva"
			Form1.Label1.Text = "Luna nueva"
		ElseIf DiaLunar = 2 Or DiaLunar = -2 Then 
			resultado = 1
			Label14.Text = "Luna nueva..." & ControlChars.Lf & " .. recreá tu interior"
			PictureBox8.Visible = True
			Form3.Label19.Text = "Luna nueva"
			Form1.Label1.Text = "Luna nueva"
		ElseIf DiaLunar = 3 Or DiaLunar = -3 Then 
			resultado = 1
			Label14.Text = "Luna nueva..." & ControlChars.Lf & " . recreá tu interior"
			PictureBox9.Visible = True
			Form3.Label19.Text = "Luna nueva"
			Form1.Label1.Text = "Luna nueva"
		ElseIf DiaLunar = 4 Or DiaLunar = -4 Then 
			resultado = 2
			Label14.Text = "Luna en camino a Creciente" & ControlChars.Lf & " ...ilumina tu espiritu"
			PictureBox12.Visible = True
			Form3.Label19.Text = "Luna en camino a Creciente"
			Form1.Label1.Text = "Luna en camino a Creciente"
		ElseIf DiaLunar = 5 Or DiaLunar = -5 Then 
			Label14.Text = "Luna en camino a Creciente" & ControlChars.Lf & " ...percibí la vida"
			Form3.Label19.Text = "Luna en camino a Creciente"
			Form1.Label1.Text = "Luna en camino a Creciente"
			PictureBox13.Visible = True
		ElseIf DiaLunar = 6 Or DiaLunar = -6 Then 
			Label14.Text = "Luna en camino a Creciente" & ControlChars.Lf & " ...dale luz a tu alma"
			Form3.Label19.Text = "Luna en camino a Creciente"
			PictureBox14.Visible = True
			Form1.Label1.Text = "Luna en camino a Creciente"
		ElseIf DiaLunar = 7 Or DiaLunar = -7 Then 
			resultado = 3
			Form3.Label19.Text = "Luna Creciente"
			PictureBox15.Visible = True
			Form1.Label1.Text = "Luna Creciente"
			Label14.Text = "Luna Creciente"
		ElseIf DiaLunar = 8 Or Calcula = -8 Then 
			PictureBox16.Visible = True
			Form3.Label19.Text = "Luna Creciente"
			Form1.Label1.Text = "Luna Creciente"
			Label14.Text = "Luna Creciente."
		ElseIf DiaLunar = 9 Or Calcula = -9 Then 
			resultado = 4
			PictureBox17.Visible = True
			Label14.Text = "Luna Creciente camino a llena."
			Form3.Label19.Text = "Luna Creciente camino a llena."
			Form1.Label1.Text = "Luna Creciente camino a llena."
		ElseIf DiaLunar = 10 Or Calcula = -10 Then 
			PictureBox18.Visible = True
			Label14.Text = "Luna Creciente camino a llena.."
			Form3.Label19.Text = "Luna Creciente camino a llena."
			Form1.Label1.Text = "Luna Creciente camino a llena."
		ElseIf DiaLunar = 11 Or Calcula = -11 Then 
			PictureBox19.Visible = True
			Label14.Text = "Luna Creciente camino a llena..."
			Form3.Label19.Text = "Luna Creciente camino a llena."
			Form1.Label1.Text = "Luna Creciente camino a llena."
		ElseIf DiaLunar = 12 Or Calcula = -12 Then 
			PictureBox20.Visible = True
			Label14.Text = "Luna Creciente camino a llena...."
			Form3.Label19.Text = "Luna Creciente camino a llena."
			Form1.Label1.Text = "Luna Creciente camino a llena."
		ElseIf DiaLunar = 13 Then 
			PictureBox21.Visible = True
			Form3.Label19.Text = "Luna Creciente camino a llena."
			Label14.Text = "Luna Creciente camino a llena....."
			Form1.Label1.Text = "Luna Creciente camino a llena."
		ElseIf DiaLunar = 14 Or DiaLunar = -14 Then 
			PictureBox22.Visible = True
			Label14.Text = "Luna Creciente camino a llena....."
			Form3.Label19.Text = "Luna Creciente camino a llena."
			Form1.Label1.Text = "Luna Creciente camino a llena."
		ElseIf DiaLunar = 15 Or DiaLunar = -15 Then 
			resultado = 5
			PictureBox23.Visible = True
			Label14.Text = "Luna llena"
			Form3.Label19.Text = "Luna llena"
			Form1.Label1.Text = "Luna llena"
		ElseIf DiaLunar = 16 Or DiaLunar = -16 Then 
			resultado = 5
			Label14.Text = "Luna llena."
			PictureBox24.Visible = True
			Form3.Label19.Text = "Luna llena"
			Form1.Label1.Text = "Luna llena"
		ElseIf DiaLunar = 17 Or DiaLunar = -17 Then 
			resultado = 5
			Label14.Text = "Luna llena camino a menguante"
			Form3.Label19.Text = "Luna llena camino a menguante"
			Form1.Label1.Text = "Luna llena camino a menguante"
			PictureBox25.Visible = True
		ElseIf DiaLunar = 18 Or DiaLunar = -18 Then 
			resultado = 5
			Label14.Text = "Luna llena camino a menguante."
			Form3.Label19.Text = "Luna llena camino a menguante"
			PictureBox26.Visible = True
			Form1.Label1.Text = "Luna llena camino a menguante"
		ElseIf DiaLunar = 19 Or DiaLunar = -19 Then 
			resultado = 5
			Label14.Text = "Luna llena camino a menguante.."
			Form3.Label19.Text = "Luna llena camino a menguante"
			Form1.Label1.Text = "Luna llena camino a menguante"
			PictureBox27.Visible = True
		ElseIf DiaLunar = 20 Or DiaLunar = -20 Then 
			resultado = 5
			Label14.Text = "Luna llena camino a menguante..."
			Form3.Label19.Text = "Luna llena camino a menguante"
			Form1.Label1.Text = "Luna llena camino a menguante"
			PictureBox28.Visible = True
		ElseIf DiaLunar = 21 Or DiaLunar = -21 Then 
			resultado = 5
			Label14.Text = "Luna llena camino a menguante...."
			Form3.Label19.Text = "Luna llena camino a menguante"
			Form1.Label1.Text = "Luna llena camino a menguante"
			PictureBox29.Visible = True
		ElseIf DiaLunar = 22 Or DiaLunar = -22 Then 
			resultado = 7
			Label14.Text = "Luna llena camino a menguante...."
			Form3.Label19.Text = "Luna llena camino a menguante"
			Form1.Label1.Text = "Luna llena camino a menguante"
			PictureBox30.Visible = True
		ElseIf DiaLunar = 23 Or DiaLunar = -23 Then 
			' Example: 25 December 2024 reduces to 23 and lands here, showing "Luna Menguante" on
			' all three labels.
			resultado = 7
			Label14.Text = "Luna Menguante"
			PictureBox31.Visible = True
			Form3.Label19.Text = "Luna Menguante"
			Form1.Label1.Text = "Luna Menguante"
		ElseIf DiaLunar = 24 Or DiaLunar = -24 Then 
			resultado = 8
			PictureBox32.Visible = True
			Label14.Text = "Luna Menguante camino a Nueva"
			Form3.Label19.Text = "Luna Menguante camino a Nueva"
			Form1.Label1.Text = "Luna Menguante"
		ElseIf DiaLunar = 25 Or DiaLunar = -25 Then 
			resultado = 8
			Label14.Text = "Luna Menguante camino a Nueva."
			Form3.Label19.Text = "Luna Menguante camino a Nueva"
			PictureBox33.Visible = True
			Form1.Label1.Text = "Luna Menguante camino a Nueva"
		ElseIf DiaLunar = 26 Or DiaLunar = -26 Then 
			resultado = 8
			Label14.Text = "Luna Menguante camino a Nueva.."
			Form3.Label19.Text = "Luna Menguante camino a Nueva"
			Form1.Label1.Text = "Luna Menguante camino a Nueva"
			PictureBox34.Visible = True
		ElseIf DiaLunar = 27 Or DiaLunar = -27 Then 
			resultado = 8
			PictureBox35.Visible = True
			Label14.Text = "Luna Menguante camino a Nueva..."
			Form3.Label19.Text = "Luna Menguante camino a Nueva"
			Form1.Label1.Text = "Luna Menguante camino a Nueva"
		ElseIf DiaLunar = 28 Or DiaLunar = -28 Then 
			resultado = 8
			PictureBox36.Visible = True
			Label14.Text = "Luna Menguante camino a Nueva...."
			Form3.Label19.Text = "Luna Menguante camino a Nueva"
			Form1.Label1.Text = "Luna Menguante camino a Nueva"
		ElseIf DiaLunar = 29 Or DiaLunar = -29 Then 
			resultado = 8
			PictureBox36.Visible = True
			Label14.Text = "Luna Menguante camino a Nueva....."
			Form3.Label19.Text = "Luna Menguante camino a Nueva"
			Form1.Label1.Text = "Luna Menguante camino a Nueva"
		End If
		
		' Once the phase is shown, the form is placed at the top left corner, matched in height to
		' Form3, and brought to the front.
		fCastIng = True
		PictureBox2.Visible = False
		PictureBox5.Visible = False
		Me.BringToFront()
		Me.Left = 0
		Me.Top = 0
		Me.Height = Form3.Height
		
		CMDialog1Open.Dispose()
		' The open dialog is limited to senha.Age and starts in the application folder.
		CMDialog1Open.Filter = "Archivos de Agenda (senha.Age)|senha.Age"
		
		With CMDialog1Open
			.InitialDirectory = My.Application.Info.DirectoryPath
			NombreArchivo = "senha.Age"
		End With
		
		Dim NroArchivo As Object
		' FreeFile provides an unused file number for the legacy FileOpen and LineInput calls that
		' follow.
		NroArchivo = FreeFile
		
		NombreArchivo = "senha.Age"

		Dim ComLinea As Object
		' senha.Age is opened by its bare name, so it is looked up in the current directory, not
		' in InitialDirectory. If it is missing, FileOpen raises an exception that this handler
		' does not catch.
		FileOpen(NroArchivo, NombreArchivo, OpenMode.Input)
		' Only the first line of the file is read, and it becomes the text of TextBox4.
		ComLinea = LineInput(NroArchivo)
		
		TextBox4.Text = ComLinea
		FileClose(NroArchivo)
		' Reset returns the dialog to its default settings only when Dir finds the dialog's
		' FileName.
		If Dir(CMDialog1Open.FileName) = "" Then
		Else
			CMDialog1Open.Reset()
		End If
	End Sub
	
	
	''' <summary>
	''' The six menu items act as a group of choices. When this item is checked, the other six are
	''' unchecked. When a click leaves it unchecked, it is checked again, so it cannot end up
	''' cleared.
	''' </summary>
	Private Sub DíasDeMenstruaciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles DíasDeMenstruaciónToolStripMenuItem.Click
		'menstru, modifica estado del check
		If DíasDeMenstruaciónToolStripMenuItem.Checked = True Then
			HoyMenstruéToolStripMenuItem.Checked = False
			DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Checked = False
			DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Checked = False
			Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Checked = False
			TiempoDeEmbarazoToolStripMenuItem.Checked = False
			SiYaNoMestruasMásToolStripMenuItem.Checked = False
		Else
			DíasDeMenstruaciónToolStripMenuItem.Checked = True
		End If
		' The label changes run whatever the check state, so "Menstruando" and Label13 are always
		' shown and TextBox8 is hidden.
		Label3.Visible = True
		Label3.Text = "Menstruando"
		Label13.Visible = True
		TextBox8.Visible = False
	End Sub
	''' <summary>
	''' This returns to the moon view. It hides all six calendars, stops the hint timers, hides Form6,
	''' Form3 and frmEdito1, and shows Form7.
	''' </summary>
	Private Sub mnuCiclo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCiclo.Click
		Label1.Visible = False
		Label14.Visible = True
		PictureBox1.Enabled = True
		MonthCalendar1.Visible = False
		MonthCalendar2.Visible = False
		MonthCalendar3.Visible = False
		MonthCalendar4.Visible = False
		MonthCalendar5.Visible = False
		MonthCalendar6.Visible = False
		' AyudaInvisible and InVisiblePic run after the calendars are hidden and before the timers
		' are stopped.
		AyudaInvisible()
		InVisiblePic()
		TextBox8.Visible = False
		Timer1.Enabled = False
		Timer2.Enabled = False
		Timer3.Enabled = False
		' PictureBox3 goes back to no border and a white background, and both menu entries get a
		' white background, so no view stays highlighted.
		PictureBox3.Visible = False
		PictureBox3.BorderStyle = BorderStyle.None
		PictureBox3.BackColor = System.Drawing.Color.White
		mnuCiclo.BackColor = System.Drawing.Color.White
		mnuOp.BackColor = System.Drawing.Color.White
		Form6.Visible = False
		Form3.Visible = False
		' Form1 is hidden here along with the other forms before Form7 is shown.
		Form1.Visible = False
		frmEdito1.Visible = False
		Form7.Visible = True
		PictureBox2.Visible = False
		PictureBox5.Visible = False
		PictureBox4.Visible = False
	End Sub
End Class
