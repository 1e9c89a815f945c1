Imports System.IO
Imports System.Data.OleDB
Public Class Form2
    Private ret As Integer       ' esto es para llamar a 
    Private path As String       ' el Form6, el form de Palm.

    'Declaración de variables para manejar sonidos (uso el más funcional que vi, el de la API de Windows)
    'Los sonidos manejados son solo mp3's. Muchas veces estos flaquean y se cuelgan, sobre todo 
    'los sonidos de duración larga (considero que los mas largos a los 6 minutos). Para evitar eso, hay que explicitar cuando
    'comienza el sonido largo y cuando termina. Y poner atención en las rutinas de sonido restantes, de manera que el larga duración
    'no tenga problemas si hay una interrupción desde un evento. 
    'El peor de los casos es el sonido de fondo de todo el programa, que debe reproducirse de manera continua (es 
    'de mucha duración, y puede dar problemas de CPU y se cuelga) y en un objeto "Timer" aparte, hasta tanto no se cierre el
    'el programa.

    Private Declare Function mciExecute Lib "winmm.dll" (ByVal lpstrCommand As String) As Long
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Public Sub RunShellExecute(ByRef sTopic As String, ByRef sFile As Object, ByRef sParams As Object, ByRef sDirectory As Object, ByRef nShowCmd As Integer)
        ShellExecute(GetDesktopWindow(), sTopic, sFile, sParams, sDirectory, nShowCmd)
    End Sub

    Private Declare Function GetShortPathName Lib "kernel32" Alias "GetShortPathNameA" (ByVal longPath As String, ByVal shortPath As String, ByVal shortBufferSize As Integer) As Integer
    Public Declare Function GetDesktopWindow Lib "user32" () As Int32

    ' Por lo menos una vez al tocar un sonido mp3, hay que usar el formato path corto del mismo (Ver el sitio Planet source code site).
    Public Function PathCorto(ByVal archivo As String) As String


        Dim tamaño As Integer = archivo.Length

        Dim lngl As Integer

        ' The buffer has room for the long path and its terminator, e.g. a 40-character path
        ' gives 41 spaces. The API writes the short form into it and returns its length.
        Dim archivoCorto As String = Space(tamaño + 1)

        lngl = GetShortPathName(archivo, archivoCorto, tamaño + 1)

        Return Mid(archivoCorto, 1, lngl)
    End Function

    'Sub Ejecutar es la que se llama desde el formulario segundo "Form6" cuando se quiere hacer sonar un mp3, wav, etc.
    Sub ejecutar(ByRef comando As String)

        ' With no file in path, nothing is sent to MCI.
        If path = "" Then Exit Sub
        ' The command is joined to path with no separator, so it must end with a space, as in
        ' "Play ".
        mciExecute(comando & path)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 490 x 441 stays within the designer's MaximumSize of 521 x 450.
        Width = 490
        Height = 441
        ' Que envíe el form con el Call Sign al fondo (Form7, assembly), y lo haga para ese lado 
        ' del programa que ocupe al Form5, al menos el que me parece mas apropiado.
        Form7.Visible = True            ' el nombre del aviso...
        form5.Label1.Top = 60           ' Para que no interfiera y se separe del Button1 (si aparece).
        form5.Visible = True
        form5.BringToFront()
        form5.Activate()
        form5.FindForm()
        form5.Focus()
        form5.PictureBox4.Visible = False
        Form6.Visible = False                ' En caso de que no se cerrara el Form6, y lo estuviera usando

        ' Desde el Call Sign, hay dos opciones: crear una contraseña de 4 caracteres y Enter, o directamente
        ' colocar lo necesario para esta persona que ya lo tiene, o para arrancar esta versión.

        ' PRIMERA OPCION: crear una contraseña mas el Enter
        If form5.TextBox4.Text = "" Then
            ' An empty TextBox4 means the screen asks to create a password; otherwise it asks for
            ' the existing one.
            invisible()                                 ' Desaparece el "control group box"
            form5.TextBox8.Visible = False
            form5.Label1.Text = "Anotá una contraseña, y ENTER"
            form5.TextBox4.Visible = True           ' Mensaje genérico, oculto la Password del Call Sign
            form5.TextBox4.Focus()
            form5.TextBox5.Visible = False
            form5.TextBox6.Visible = True
            form5.Button1.Visible = False
        Else
            ' Mensaje genérico, para ingresar la Password del Call Sign, oculto la que existe
            form5.Label1.Text = "Escribí tu contraseña y ENTER..."
            form5.TextBox4.Visible = False
            form5.TextBox5.Visible = True
            form5.TextBox5.Focus()
            form5.TextBox5.Left = 21
            form5.TextBox5.Top = 90
            form5.TextBox6.Visible = False
            form5.Button1.Visible = True
        End If
        form5.Label6.Text = "Colocá el día (Ej.: 6)... Enter"

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'se realiza un String vacío para dar uso a este tipo de cadena
        Dim comando As String
        Dim archivo As String = "Chopin.mp3"
        'Valor devuelto por el control MCI
        Dim retorno As Long

        Try

            ' "Chopin.mp3" has 10 characters, so the test against 13 is false and the name goes to
            ' MCI unchanged. A longer name would be swapped for its short path form first.
            If archivo.Length > 13 Then archivo = PathCorto(archivo)

            'Inicio de proceso para el manejo del control MCI
            'La cadena comando define la acción a proceder (Open, Stop, Play, etc.)
            comando = "Play " & archivo
            ' Timer1 starts enabled with a 1000 ms interval, so a Play command is sent every
            ' second while it stays enabled.
            retorno = mciExecute(comando)

        Catch ex As Exception
            ' A failure only shows a message box. The timer keeps running and tries again on the
            ' next tick.
            MsgBox("Ha ocurrido un error!", vbCritical, "Agenda Mujer")
        End Try

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Timer1 is turned off before the Stop so its next tick cannot start the music again.
        Timer1.Enabled = False

        Dim comando As String
        Dim archivo As String = "Chopin.mp3"
        Dim retorno As Long
        Try
            If archivo.Length > 13 Then archivo = PathCorto(archivo)
            comando = "Stop " & archivo
            retorno = mciExecute(comando)

        Catch ex As Exception
            MsgBox("Ha ocurrido un error!", vbCritical, "Agenda Mujer")
        End Try
    End Sub
End Class
