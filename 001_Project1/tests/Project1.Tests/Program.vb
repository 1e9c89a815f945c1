Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: its own default instances, its own handlers.
''' </summary>
Friend Module Program
    ReadOnly Property Forms As Project1.My.MyProject.MyForms
        Get
            Return Project1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Raises a control's event through its protected On... method, as a click or a key does.
    ''' </summary>
    Sub Raise(ByVal Target As Object, ByVal EventName As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod("On" & EventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    Sub Click(ByVal Target As Object)
        If TypeOf Target Is ToolStripItem Then
            DirectCast(Target, ToolStripItem).PerformClick()
        Else
            Raise(Target, "Click", EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Presses one key in a box: True when the box takes it.
    ''' </summary>
    Function Press(ByVal Box As TextBox, ByVal Key As Char) As Boolean
        Dim Args As New KeyPressEventArgs(Key)
        Raise(Box, "KeyPress", Args)
        Return Not Args.Handled
    End Function

    ''' <summary>
    ''' Writes the text into a box and presses Enter.
    ''' </summary>
    Sub Enter(ByVal Box As TextBox, ByVal Text As String)
        Box.Text = Text
        Press(Box, ChrW(13))
    End Sub

    Sub Leave(ByVal Box As Control)
        Raise(Box, "Leave", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Run as a program: starts Agenda Mujer and clicks "Salir", which must end the process.
    ''' </summary>
    Sub Main()
        Forms.Form2.Show()
        Click(Forms.form5.Label17)
        Environment.Exit(3)
    End Sub

    ''' <summary>
    ''' What the printer sends to standard output while the control is clicked.
    ''' </summary>
    Function Printed(ByVal Target As Control) As String
        Dim Page As New StringWriter
        Dim Screen As TextWriter = Console.Out
        Console.SetOut(Page)
        Try
            Click(Target)
        Finally
            Console.SetOut(Screen)
        End Try
        Return Page.ToString()
    End Function

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal Name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11.so.6" (ByVal Display As IntPtr) As IntPtr
    Private Declare Function XTranslateCoordinates Lib "libX11.so.6" (ByVal Display As IntPtr, ByVal From As IntPtr, ByVal Into As IntPtr,
        ByVal X As Integer, ByVal Y As Integer, ByRef IntoX As Integer, ByRef IntoY As Integer, ByRef Child As IntPtr) As Boolean

    ''' <summary>
    ''' The control that a click in the middle of the target reaches: the one whose window the X server finds on top there.
    ''' </summary>
    Function ControlHit(ByVal Target As Control) As Control
        Static Display As IntPtr = XOpenDisplay(IntPtr.Zero)
        Application.DoEvents()
        Dim Middle As Point = Target.PointToScreen(New Point(Target.Width \ 2, Target.Height \ 2))
        Dim Window As IntPtr = XDefaultRootWindow(Display), Child As IntPtr, X As Integer, Y As Integer
        Dim Hit As Control = Nothing
        Do While XTranslateCoordinates(Display, XDefaultRootWindow(Display), Window, Middle.X, Middle.Y, X, Y, Child) AndAlso Child <> IntPtr.Zero
            Window = Child
            Hit = If(Control.FromHandle(Window), Hit)
        Loop
        Return Hit
    End Function

    Sub PickDate(ByVal Calendar As MonthCalendar, ByVal Day As Date)
        Calendar.SetDate(Day)
        Raise(Calendar, "DateSelected", New DateRangeEventArgs(Day, Day))
    End Sub
End Module

''' <summary>
''' Each test starts the program afresh, in a temp folder holding copies of the data files, and
''' answers the modal dialogs that it opens.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Shared ReadOnly AppFolder As String = Path.GetDirectoryName(GetType(Project1.Form2).Assembly.Location)
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The text of each dialog, in the order they opened.
    ''' </summary>
    Protected ReadOnly Dialogs As New List(Of String)
    Private ReadOnly Replies As New Queue(Of String)
    Private WithEvents Answerer As New Timer With {.Interval = 50}

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        For Each Seed As String In Directory.GetFiles(Path.Combine(AppFolder, "seed"))
            File.Copy(Seed, Path.Combine(If(Seed.EndsWith(".mdb"), AppFolder, Folder), Path.GetFileName(Seed)), True)
        Next
        Directory.SetCurrentDirectory(Folder)
        Answerer.Start()
    End Sub

    ''' <summary>
    ''' The replies for the next dialogs, one each: the button to press, or the text to type (a file's path in a file dialog).
    ''' A dialog with no reply left is accepted.
    ''' </summary>
    Protected Sub Answer(ByVal ParamArray Texts() As String)
        For Each Text As String In Texts
            Replies.Enqueue(Text)
        Next
    End Sub

    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
            Dim Reply As String = If(Replies.Count > 0, Replies.Dequeue(), "")
            Dim Message As FieldInfo = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dialogs.Add(If(Message IsNot Nothing, CStr(Message.GetValue(Dialog)), String.Join(" ", Dialog.Controls.OfType(Of Label)().Select(Function(l) l.Text))))
            Dim Buttons As IEnumerable(Of Button) = Dialog.Controls.OfType(Of Button)()
            Dim Button As Button = Buttons.FirstOrDefault(Function(b) b.Text = Reply)
            If Button Is Nothing AndAlso Reply <> "" Then
                Dialog.Controls.Cast(Of Control)().First(Function(c) TypeOf c Is TextBox OrElse
                    (TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)).Text = Reply
            End If
            If Button Is Nothing Then Button = If(CType(Dialog.AcceptButton, Button), Buttons.First(Function(b) b.Text = "OK"))
            Button.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Starts the program with a password and a secret name saved, and logs in.
    ''' </summary>
    Protected Sub LogIn()
        File.WriteAllText("senha.Age", "luna1" & vbCrLf)
        File.WriteAllText("olvido.Age", "Selene" & vbCrLf)
        Forms.Form2.Show()
        Enter(Forms.form5.TextBox5, "luna1")
    End Sub

    Protected Overridable Sub Dispose() Implements IDisposable.Dispose
        Answerer.Dispose()
        Forms.Form1 = Nothing
        Forms.Form3 = Nothing
        Forms.form5 = Nothing
        Forms.Form6 = Nothing
        Forms.Form7 = Nothing
        Forms.frmEdito1 = Nothing
        Forms.Form2 = Nothing
    End Sub
End Class
