' Declares the controls of an MDI child form along with its construction and disposal, a few
' private state fields, and Win32 entry points for MCI commands, shell launching and short-path
' lookup. The constructor builds the controls through InitializeComponent and only then attaches
' the form to Form2 as its MDI parent. Controls declared WithEvents can be bound to handlers with
' Handles clauses in other parts of this partial class. The fields after the region hold
' per-instance state those handlers share, and with Option Strict Off the Object-typed ones are
' late bound.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class form5
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Order matters here: the controls must exist before anything touches them, so MdiParent is
	''' assigned last. Naming Form2 by its type uses the Visual Basic default instance and creates
	''' it if none exists yet. That form must have IsMdiContainer set, or the MdiParent assignment
	''' throws an ArgumentException.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call
		MdiParent = Form2
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Items registered in components are released only on an explicit Dispose, where Disposing
		' is True, and not on the finalizer path, where managed objects may already be collected.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whether or not Disposing is True, so the window handle and child
		' controls are released in both cases.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets methods elsewhere in the partial class subscribe to these items' events with
	''' a Handles clause instead of AddHandler.
	''' </summary>
	Public WithEvents HoyMenstruéToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents sep As System.Windows.Forms.ToolStripSeparator
	Public WithEvents DíasDeMenstruaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnuCiclo As System.Windows.Forms.ToolStripMenuItem
	''' <summary>
	''' These five dialog fields are Public, so code outside this form can show them and read
	''' results such as FileName directly.
	''' </summary>
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
	Public CommonDialog1Font As System.Windows.Forms.FontDialog
	Public CommonDialog1Color As System.Windows.Forms.ColorDialog
	Public CommonDialog1Print As System.Windows.Forms.PrintDialog
	Friend WithEvents RelacionesSexualesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents InteraccionConHombreMujeresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ColoresiNtensosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents AnimalesDeIndoleMágicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PofeicosOPsiquicosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents RecurrentesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ManifestacionesExternasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CreatividadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ActividadesDeportivasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ConfianzaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents CapacidadOrganizativaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ConcentraciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents FacultadParaAfrontarSituacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents FormasDeVestirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents MiedosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConFamiliaresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This open-file dialog is separate from CommonDialog1Open, so each keeps its own FileName and
    ''' Filter settings.
    ''' </summary>
    Friend WithEvents CMDialog1Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TiempoDeEmbarazoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SiYaNoMestruasMásToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, and only while Enabled is True, so their
    ''' handlers can update these controls without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents MonthCalendar3 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents MonthCalendar4 As System.Windows.Forms.MonthCalendar
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents MonthCalendar5 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MonthCalendar6 As System.Windows.Forms.MonthCalendar
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
#End Region 
	
	''' <summary>
	''' Dim at class level makes these Private instance fields: each open form5 keeps its own copy,
	''' starting at 0, Nothing or False.
	''' </summary>
	Dim ret As Integer, path As String
	Dim sFiltro As String
	''' <summary>
	''' espacta and the three este fields are typed Object, so with Option Strict Off any value can
	''' be stored in them and operations on them are resolved at run time from the stored type.
	''' </summary>
	Dim espacta As Object
	Dim fModificado As Boolean
	Dim esteDay As Object
	Dim estemonth As Object
	Dim esteYear As Object
	Dim sNombreArchivo As String
	
	
	''' <summary>
	''' mciExecute receives a complete MCI command string, which is marshalled as ANSI because a
	''' Declare without a charset modifier defaults to Ansi.
	''' </summary>
	Private Declare Function mciExecute Lib "winmm.dll" (ByVal lpstrCommand As String) As Long
	
	''' <summary>
	''' The A alias selects the ANSI entry point, which matches the LPStr marshalling of the
	''' parameters. Passing Nothing for lpParameters or lpDirectory sends a null pointer. A Win32
	''' return value greater than 32 means success, and 32 or less is an error code.
	''' </summary>
	Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpParameters As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
	''' <summary>
	''' Returns the desktop's window handle as an Integer, which can be passed as the hwnd argument
	''' of ShellExecute.
	''' </summary>
	Public Declare Function GetDesktopWindow Lib "user32" () As Integer
	''' <summary>
	''' The caller must pass shortPath as a string already at least shortBufferSize characters long,
	''' for example Space(260). The function returns the number of characters written, or the
	''' required size if the buffer is too small, and 0 on failure, so the result must be used to
	''' trim the buffer.
	''' </summary>
	Private Declare Function GetShortPathName Lib "kernel32" Alias "GetShortPathNameA" (ByVal longPath As String, ByVal shortPath As String, ByVal shortBufferSize As Integer) As Integer

End Class
