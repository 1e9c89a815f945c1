' Runs an MDI child text editor around the txtEdit box, where clickable labels act as buttons for
' opening, saving, printing, font and colour changes, clipboard actions and leaving. Opening runs
' from Label5_Click through abrire, which may ask to save and call subGuardarComo before subAbrir
' reads the file. Nuevo and modificado decide whether that prompt appears, and Errore, set to -1
' by a cancelled or failed save, makes subAbrir and subCerrar return early until something resets
' it to 0. reformatDoc, placeLine and truncateLine work together to wrap the text by printer width
' into reformattedDoc, and the global fCastIng picks between two languages for messages and
' filters.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Friend Class frmEdito1
	Inherits System.Windows.Forms.Form
	' #########################################
	'## Declaraciones Generales del Formulario
	' #########################################
	
	' #### Variables de control para programación del formato de impresión del editor
	Private ArchivoNuevo As String
	''' <summary>
	''' The line being built by reformatDoc; lineIndex counts how many of its characters are kept.
	''' </summary>
	Private pendingLine As String
	''' <summary>
	''' Holds the wrapped text that placeLine builds up line by line.
	''' </summary>
	Private reformattedDoc As String
	''' <summary>
	''' A 1-based position in txtEdit.Text, which truncateLine moves back so that dropped characters
	''' are read again.
	''' </summary>
	Private docIndex As Short
	Private lineIndex As Short
	'############  Variables de programación para apertura y guardado de archivos  ############
	
	' #### Variables de control para llenado, guardado y apertura de Archivos
	Private CurrentFileName As String
	Private Nuev As Object
	''' <summary>
	''' Nuevo is True while no file has been loaded or after subCerrar, and abrire then asks about
	''' saving only if the box holds text.
	''' </summary>
	Private Nuevo As Object
	Private Datos As Object
	''' <summary>
	''' Set True by every TextChanged, including changes made from code, so anything that fills the
	''' box must reset it afterwards.
	''' </summary>
	Private modificado As Object
	Private Modif As Object
	''' <summary>
	''' Set to -1 only by subGuardarComo and set back to 0 by abrire, Abrir and Label2_Click.
	''' </summary>
	Private Errore As Short
	
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		InitializeComponent()
		' The parent is set after InitializeComponent, so the form is already built when it joins
		' Form2.
		Me.MdiParent = My.Forms.Form2
	End Sub
	
	''' <summary>
	''' Tests only the first character of anyChar: ASCII letters, digits and a fixed list of extra
	''' character codes count. Under Option Strict Off, True is stored in the Short result as -1 and
	''' False as 0.
	''' </summary>
	Private Function isAlphaNumeric(ByRef anyChar As Object) As Short
		Select Case Asc(anyChar)
			Case Asc("A") To Asc("Z")
				isAlphaNumeric = True
				Exit Function
			Case Asc("a") To Asc("z")
				isAlphaNumeric = True
				Exit Function
			Case Asc("0") To Asc("9")
				isAlphaNumeric = True
				Exit Function
			Case 193, 225, 201, 233, 205, 237, 211, 243, 218, 250
				isAlphaNumeric = True
				Exit Function
			Case 220, 252
				isAlphaNumeric = True
				Exit Function
			Case 209, 241
				isAlphaNumeric = True
				Exit Function
			Case Else
				isAlphaNumeric = False
		End Select
	End Function
	
	Private Sub subSalir()
		' Any error raised while closing is dropped, and the sub returns quietly.
		On Error GoTo nun
		Close()
		Exit Sub
nun: 
	End Sub
	
	''' <summary>
	''' lineIndex must equal the number of characters kept in pendingLine, or Mid trims or
	''' pads the output wrongly.
	''' </summary>
	Private Sub placeLine()
		' When lineIndex is 0, Mid returns an empty string, so nothing is added.
		reformattedDoc = reformattedDoc & VB.Mid(pendingLine, 1, lineIndex)
		pendingLine = ""
	End Sub
	
	''' <summary>
	''' Walks the text one character at a time and adds each character's Printer.TextWidth to
	''' length. A carriage return ends the line and is kept in it. When length passes 11520,
	''' truncateLine cuts the line back to its last space and does not advance docIndex, so the
	''' character that caused the overflow is measured again on a fresh line.
	''' </summary>
	Private Sub reformatDoc()
		Dim Printer As New Printer
		Dim charTest As String
		Dim length As Short
		Dim docLength As Short
		
		docIndex = 1
		lineIndex = 0
		length = 0
		pendingLine = ""
		reformattedDoc = ""
		docLength = Len(txtEdit.Text)
		Do While docIndex <= docLength
			charTest = VB.Mid(txtEdit.Text, docIndex, 1)
			' The width is added before the branch, so the overflowing character is counted here
			' and measured again after length is reset.
			length = length + Printer.TextWidth(charTest)
			Select Case charTest
				Case vbCr
					pendingLine = pendingLine & charTest
					lineIndex = lineIndex + 1
					placeLine()
					lineIndex = 0
					length = 0
					docIndex = docIndex + 1
				Case Else
					' Example: "aaa bb" is pending with lineIndex 6 and docIndex 7 when the
					' seventh character overflows. truncateLine steps back to the space, leaving
					' "aaa " plus vbCr with lineIndex 5 and docIndex 5, so "bb" starts the next
					' line.
					If length > 11520 Then
						truncateLine()
						placeLine()
						lineIndex = 0
						length = 0
					Else
						pendingLine = pendingLine & charTest
						lineIndex = lineIndex + 1
						docIndex = docIndex + 1
					End If
			End Select
		Loop 
		' Flushes the last line, which has no carriage return after it.
		placeLine()
	End Sub
	
	''' <summary>
	''' Moves back from the end of pendingLine to its last space, taking docIndex back one step for
	''' each dropped character. The space is kept and a vbCr is added after it, and the count
	''' includes that vbCr so placeLine keeps it.
	''' </summary>
	Private Sub truncateLine()
		Dim charTest As String
		Do 
			charTest = VB.Mid(pendingLine, lineIndex, 1)
			If charTest = " " Then Exit Do
			lineIndex = lineIndex - 1
			docIndex = docIndex - 1
		Loop 
		pendingLine = VB.Mid(pendingLine, 1, lineIndex)
		pendingLine = pendingLine & vbCr
		lineIndex = lineIndex + 1
	End Sub
	
	Private Sub abrire()
		Dim Texto As Object
		Dim Var As Object
		
		On Error GoTo err2
		
		' Reset first, so that an earlier cancelled save does not block this open; a cancelled
		' save below sets it to -1 again and makes subAbrir return.
		Errore = 0
		' A new document asks about saving only when the box is not empty, and a loaded one asks
		' only when modificado is True. Cancel leaves everything as it was.
		Select Case Nuevo
			Case True
				If txtEdit.Text = "" Then
					subAbrir()
				Else
					If fCastIng Then
						Texto = MsgBox("Este documento ha cambiado" & vbLf & "¿Desea guardar los cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
					Else
						Texto = MsgBox("O documento tem mudado" & vbLf & "¿Deseja guardar os cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
					End If
					Select Case Texto
						Case vbCancel
							
						Case vbNo
							subAbrir()
						' Saves under a new name before opening, so the current text is written
						' out before subAbrir replaces it.
						Case vbYes
							subGuardarComo()
							subAbrir()
					End Select
				End If
			Case False
				Select Case modificado
					Case True
						If fCastIng Then
							Var = MsgBox("Este documento ha cambiado" & vbLf & "¿Desea guardar los cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
						Else
							Var = MsgBox("O documento tem mudado" & vbLf & "¿Deseja guardar os cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
						End If
						Select Case Var
							Case vbCancel
								
							Case vbNo
								subAbrir()
							Case vbYes
								subGuardarComo()
								subAbrir()
						End Select
					Case False
						
						subAbrir()
						
				End Select
		End Select
		
		Exit Sub
		
err2: 
		MsgBox("Experimento problemas. Guarde la información y reinicie el editor", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Problemas de funcionamiento")
	End Sub
	
	
	''' <summary>
	''' Follows the same decision steps as abrire, with the same prompts and the same order of
	''' calls.
	''' </summary>
	Private Sub Abrir()
		Dim Texto As Object
		Dim Var As Object
		
		On Error GoTo err2
		
		Errore = 0
		Select Case Nuevo
			Case True
				If txtEdit.Text = "" Then
					subAbrir()
				Else
					If fCastIng Then
						Texto = MsgBox("Este documento ha cambiado" & vbLf & "¿Desea guardar los cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
					Else
						Texto = MsgBox("O documento tem mudado" & vbLf & "¿Deseja guardar os cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
					End If
					Select Case Texto
						Case vbCancel
							
						Case vbNo
							subAbrir()
						Case vbYes
							subGuardarComo()
							subAbrir()
					End Select
				End If
			Case False
				Select Case modificado
					Case True
						If fCastIng Then
							Var = MsgBox("Este documento ha cambiado" & vbLf & "¿Desea guardar los cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
						Else
							Var = MsgBox("O documento tem mudado" & vbLf & "¿Deseja guardar os cambios?", MsgBoxStyle.YesNoCancel, "Agenda Mujer")
						End If
						Select Case Var
							Case vbCancel
								
							Case vbNo
								subAbrir()
							Case vbYes
								subGuardarComo()
								subAbrir()
						End Select
					Case False
						
						subAbrir()
						
				End Select
		End Select
		Exit Sub
		
		
err2: 
		MsgBox("Experimento problemas. Guarde la información y reinicie el editor", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Problemas de funcionamiento")
	End Sub
	
	
	Private Sub frmEdito1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim res As String
		
		
		
		modificado = False
		Nuevo = True
		
		' Obtener directorio actual
		ChDir(My.Application.Info.DirectoryPath)
		ChDrive(My.Application.Info.DirectoryPath)
		
		Me.Top = 2
		Me.Left = 700
		
		On Error GoTo errl1
		
		res = ""
		' The heading text is built only for one language; otherwise the box is emptied.
		If fCastIng Then
			res = res & "                Enviá tu poema..." & vbCrLf
			res = res & "        Día: " & Today & vbCrLf
			res = res & "        Hora: " & TimeOfDay & vbCrLf
			res = res & vbTab & txtEdit.Text & vbCrLf
			res = res & "        " & vbCrLf
			res = res & "        Escribí tu sentir en un poema ..." & vbCrLf
		End If
		' Assigning the text raises TextChanged and sets modificado to True, which is why
		' modificado is set back to False at the end.
		txtEdit.Text = res
		If Errore = -1 Then
			Exit Sub
		End If
		
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Nuevo = False
		modificado = False
		
		Exit Sub
errl1: 
		Me.Cursor = System.Windows.Forms.Cursors.Default
	End Sub
	
	Private Sub frmEdito1_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
	End Sub
	
	Private Sub Label1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.Click
		
		On Error GoTo nun
		' Closes this form and then shows Form6.
		subSalir()
		Form6.Visible = True
nun: 
		
	End Sub
	
	Private Sub Label1_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.MouseLeave
		With Label1
			.ForeColor = clrLinkGreen
		End With
	End Sub
	
	Private Sub Label1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
		With Label1
			.ForeColor = clrLinkHot
		End With
	End Sub
	
	Private Sub Label10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label10.Click
		On Error GoTo nun
		' The dialog always starts from the same fixed colour, not from the box's current back
		' colour.
		CMDialog1Color.Color = ColorTranslator.FromOle(255)
		' A cancelled dialog leaves the colour as it was.
		If CMDialog1Color.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		txtEdit.BackColor = CMDialog1Color.Color
		Exit Sub
nun: 
		
	End Sub
	
	Private Sub Label10_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label10.MouseLeave
		With Label10
			.ForeColor = clrLinkGreen
		End With
	End Sub
	
	Private Sub Label10_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label10.MouseMove
		With Label10
			.ForeColor = clrLinkHot
		End With
	End Sub
	
	''' <summary>
	''' Works like Label10_Click, but applies the chosen colour to the text instead of the
	''' background.
	''' </summary>
	Private Sub Label11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label11.Click
		On Error GoTo nun
		CMDialog1Color.Color = ColorTranslator.FromOle(255)
		If CMDialog1Color.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
		txtEdit.ForeColor = CMDialog1Color.Color
		Exit Sub
nun: 
		
	End Sub
	
	Private Sub Label11_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label11.MouseLeave
		With Label11
			.ForeColor = clrLinkGreen
		End With
	End Sub
	
	Private Sub Label11_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label11.MouseMove
		With Label11
			.ForeColor = clrLinkHot
		End With
	End Sub
	
	Private Sub Label12_MouseMove(ByRef Button As Short, ByRef Shift As Short, ByRef X As Single, ByRef Y As Single)
		Dim NewName As Object = Me.AccessibleDescription
		With NewName
			.ForeColor = ColorTranslator.ToOle(clrLinkHot)
			.FontUnderline = True
		End With
	End Sub
	
	Private Sub Label2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label2.Click
		Errore = 0
		' A cancel here leaves Errore at -1, so subCerrar returns early until abrire or this
		' handler resets it.
		subGuardarComo()
	End Sub
	
	Private Sub Label2_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label2.MouseLeave
		With Label2
			.ForeColor = clrLinkInactive
		End With
	End Sub
	
	Private Sub Label2_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
		With Label2
			.ForeColor = clrLinkHot
		End With
	End Sub
	
	Private Sub Label3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label3.Click
		Dim Printer As New Printer
		
		' With Resume Next, a failure in the dialog skips printing; the error is then cleared so
		' it does not carry over.
		On Error Resume Next
		If CommonDialog1Print.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then Exit Sub
		If Err().Number = 0 Then
			Printer.Print(txtEdit.Text)
			' EndDoc finishes the print job that Print started.
			Printer.EndDoc()
		End If
		Err().Clear()
		
		
	End Sub
	
	Private Sub Label4_Click()
		
		' Copies the selection to the clipboard, removes it from the box, and marks the document
		' as changed.
		My.Computer.Clipboard.Clear()
		My.Computer.Clipboard.SetText(txtEdit.SelectedText)
		txtEdit.SelectedText = ""
		modificado = True
	End Sub
	
	Private Sub Label5_Click()
		
		My.Computer.Clipboard.Clear()
		My.Computer.Clipboard.SetText(txtEdit.SelectedText)
	End Sub
	
	Private Sub Label6_Click()
		
		' Replaces the selection with the clipboard text, or inserts it at the caret.
		txtEdit.SelectedText = My.Computer.Clipboard.GetText
		modificado = True
	End Sub
	
	Private Sub Label3_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label3.MouseLeave
		With Label3
			.ForeColor = clrLinkInactive
		End With
	End Sub
	
	Private Sub Label3_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
		With Label3
			.ForeColor = clrLinkHot
		End With
	End Sub
	
	Private Sub Label7_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
	End Sub
	
	Private Sub Label8_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
	End Sub
	
	Private Sub Label9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label9.Click
		On Error GoTo nun
		' The dialog starts with the box's current font and colour, so OK with no changes keeps
		' them the same.
		FontDialog1.ShowColor = True
		FontDialog1.Font = txtEdit.Font
		FontDialog1.Color = txtEdit.ForeColor
		If FontDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
			txtEdit.Font = FontDialog1.Font
			txtEdit.ForeColor = FontDialog1.Color
		End If
		Exit Sub
nun: 
		' On an error, execution goes on after the statement that failed.
		Resume Next
	End Sub
	
	Private Sub mnuBlueItem_Click(ByRef Index As Short)
		' Any Index not listed leaves the text colour unchanged.
		Select Case Index
			Case 0
				txtEdit.ForeColor = ColorTranslator.FromOle(RGB(0, 150, 255))
		End Select
	End Sub
	
	Private Sub mnuDarkBlueItem_Click(ByRef Index As Short)
		Select Case Index
			Case 0
				txtEdit.ForeColor = ColorTranslator.FromOle(RGB(0, 50, 175))
			Case 1
				txtEdit.ForeColor = ColorTranslator.FromOle(RGB(0, 0, 255))
		End Select
	End Sub
	
	''' <summary>
	''' Does nothing while Errore is -1. Otherwise it asks for a file, reads it line by line with
	''' file number 1, and marks the document as loaded and unchanged.
	''' </summary>
	Private Sub subAbrir()
		Dim Datos As Object
		Dim Contenido As String = ""
		On Error GoTo errl1
		
		
		If Errore = -1 Then
			Exit Sub
		End If
		
		If fCastIng Then
			CMDialog1Open.Filter = "Archivos de Agenda (*.agn)|*.agn|Archivos de texto(*.txt)|*.txt|Todos los archivos (*.*)|*.*"
			CMDialog1Save.Filter = "Archivos de Agenda (*.agn)|*.agn|Archivos de texto(*.txt)|*.txt|Todos los archivos (*.*)|*.*"
		Else
			CMDialog1Open.Filter = "Arquivos do Oráculo (*.agn)|*.agn|Arquivos de texto(*.txt)|*.txt|Todos os arquivos (*.*)|*.*"
			CMDialog1Save.Filter = "Arquivos do Oráculo (*.agn)|*.agn|Arquivos de texto(*.txt)|*.txt|Todos os arquivos (*.*)|*.*"
		End If
		
		With CMDialog1Open
			.InitialDirectory = My.Application.Info.DirectoryPath
			' A cancelled dialog opens nothing, whatever name it held before.
			If .ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
			ArchivoNuevo = .FileName
		End With
		' The title is the file name without its last four characters; for example, "notas.agn"
		' gives "notas".
		Me.Text = Mid(New System.IO.DirectoryInfo(CMDialog1Open.FileName).Name, 1, Len(New System.IO.DirectoryInfo(CMDialog1Open.FileName).Name) - 4)
		
		' Leer desde archivo
		FileClose(1)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		ArchivoNuevo = CMDialog1Open.FileName
		FileOpen(1, ArchivoNuevo, OpenMode.Input)
		txtEdit.Text = ""
		Do While Not EOF(1)
			Datos = LineInput(1)
			' Every line, including the last one, gets a CR LF after it.
			Contenido = Contenido + Datos + ControlChars.Cr + ControlChars.Lf
		Loop 
		txtEdit.Text = Contenido
		Me.Cursor = System.Windows.Forms.Cursors.Default
		FileClose(1)
		' Reset after the text is set, because filling the box has just set modificado to True
		' through TextChanged.
		Nuevo = False
		modificado = False
		
		Exit Sub
errl1: 
		FileClose(1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
	End Sub
	
	''' <summary>
	''' Empties the box and marks it as new, so the next abrire asks about saving only if text has
	''' been typed since.
	''' </summary>
	Private Sub subCerrar()
		On Error GoTo err0
		
		If Errore = -1 Then
			Exit Sub
		End If
		txtEdit.Text = ""
		If fCastIng Then
			Me.Text = "Agenda Mujer" & ArchivoNuevo
		Else
			Me.Text = "Agenda Mujer" & ArchivoNuevo
		End If
		Nuevo = True
		modificado = False
		
		Exit Sub
		
err0: 
		MsgBox("Experimento problemas. Guarde la información y reinicie el editor", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Problemas de funcionamiento")
	End Sub
	
	Private Sub subGuardar()
		On Error GoTo errl1
		
		' Writes to the name last chosen in the open or save dialog; subGuardarComo copies its
		' choice there.
		ArchivoNuevo = CMDialog1Open.FileName
		FileOpen(1, ArchivoNuevo, OpenMode.Output)
		' PrintLine adds a line break after the text, and any error is dropped without a message.
		PrintLine(1, txtEdit.Text)
		FileClose(1)
		If fCastIng Then
			Me.Text = "Oráculo con Runas" & ArchivoNuevo
		Else
			Me.Text = "Agenda Mujer" & ArchivoNuevo
		End If
		Exit Sub
errl1: 
	End Sub
	
	Private Sub subGuardarComo()
		On Error GoTo errl1
		
		If fCastIng Then
			CMDialog1Open.Filter = "Archivos de Agenda (*.agn)|*.agn|Archivos de texto(*.txt)|*.txt|Todos los archivos (*.*)|*.*"
			CMDialog1Save.Filter = "Archivos de Agenda (*.agn)|*.agn|Archivos de texto(*.txt)|*.txt|Todos los archivos (*.*)|*.*"
		Else
			CMDialog1Open.Filter = "Arquivos do Oráculo (*.agn)|*.agn|Arquivos de texto(*.txt)|*.txt|Todos os arquivos (*.*)|*.*"
			CMDialog1Save.Filter = "Arquivos do Oráculo (*.agn)|*.agn|Arquivos de texto(*.txt)|*.txt|Todos os arquivos (*.*)|*.*"
		End If
		
		' A cancelled dialog writes nothing, and like a failure it keeps abrire from opening a file
		' over the unsaved text.
		If CMDialog1Save.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Errore = -1 : Exit Sub
		' Copying the name into CMDialog1Open lets subGuardar and later saves use the same file.
		CMDialog1Open.FileName = CMDialog1Save.FileName
		
		' Abrir archivo para grabacion
		ArchivoNuevo = CMDialog1Open.FileName
		FileOpen(1, ArchivoNuevo, OpenMode.Output)
		' The text is written as it is: a text read by subAbrir already ends with its line break.
		Print(1, txtEdit.Text)
		FileClose(1)
		Exit Sub
errl1: 
		' Any failure is told, and makes subAbrir and subCerrar skip their work until Errore is
		' reset.
		FileClose(1)
		Errore = -1
		MsgBox("Ha ocurrido un error!", MsgBoxStyle.Critical, "Agenda Mujer")
	End Sub
	
	Private Sub Label9_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label9.MouseLeave
		With Label9
			.ForeColor = clrLinkGreen
		End With
	End Sub
	
	Private Sub Label9_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseMove
		With Label9
			.ForeColor = clrLinkHot
		End With
	End Sub
	
	Private Sub txtEdit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtEdit.TextChanged
		' Any change marks the document as modified, including changes made from code.
		modificado = True
	End Sub
	
	''' <summary>
	''' Puts the labels back to their resting colours when the pointer is over the text. Label2 is
	''' set twice, and the later clrLinkGreen value wins.
	''' </summary>
	Private Sub txtEdit_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles txtEdit.MouseMove
		With Label5
			.ForeColor = clrLinkInactive
		End With
		With Label2
			.ForeColor = clrLinkInactive
		End With
		With Label3
			.ForeColor = clrLinkInactive
		End With
		With Label9
			.ForeColor = clrLinkGreen
		End With
		With Label10
			.ForeColor = clrLinkGreen
		End With
		
		With Label11
			.ForeColor = clrLinkGreen
		End With
		
		With Label2
			.ForeColor = clrLinkGreen
		End With
		With Label1
			.ForeColor = clrLinkGreen
		End With
		With Label4
			.ForeColor = clrLinkGreen
		End With
	End Sub
	
	Private Sub Label4_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label4.Click
		' Turns on Form2's Timer2 and then opens enviar.htm through form5.ShellExecute with show
		' command 1.
		Form2.Timer2.Enabled = True
		form5.ShellExecute(Me.Handle.ToInt32, "open", "enviar.htm", vbNullString, vbNullString, 1)
	End Sub
	
	Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label4.MouseLeave
		With Label4
			.ForeColor = clrLinkGreen
		End With
	End Sub
	
	Private Sub Label4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
		With Label4
			.ForeColor = clrLinkHot
		End With
	End Sub
	
	Private Sub Label5_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label5.Click
		' Opening always goes through abrire, so the check for unsaved changes runs first.
		abrire()
	End Sub
	
	Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label5.MouseLeave
		With Label5
			.ForeColor = clrLinkGreen
		End With
	End Sub
	
	Private Sub Label5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label5.MouseMove
		With Label5
			.ForeColor = clrLinkHot
		End With
	End Sub
	
End Class
