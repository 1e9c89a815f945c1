Option Strict Off
Option Explicit On

''' <summary>
''' Members that the forms share.
''' </summary>
Module UpgradeSupport
    ''' <summary>
    ''' The program's one DAO engine, through which Form1, Form3 and Form6 open their databases.
    ''' </summary>
    Public DAODBEngine_definst As New DAO.DBEngine

    ''' <summary>
    ''' True picks the Spanish messages, False the Portuguese ones. form5_Load sets it.
    ''' </summary>
    Public fCastIng As Boolean

    ' Colours of the link labels: hot under the pointer, inactive once it leaves, and the idle
    ' colour of the green links.
    Public clrLinkHot As Color = Color.Red
    Public clrLinkInactive As Color = Color.Black
    Public clrLinkGreen As Color = Color.Green

    ''' <summary>
    ''' Hides form5's marks, the "control group box", and Label13 ("Limpiá los datos").
    ''' </summary>
    Public Sub invisible()
        With form5
            .Label2.Visible = False
            .Label3.Visible = False
            .Label5.Visible = False
            .Label7.Visible = False
            .Label8.Visible = False
            .Label9.Visible = False
            .Label10.Visible = False
            .Label11.Visible = False
            .Label13.Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Hides form5's help texts, which Label19_Click ("Ayuda") shows.
    ''' </summary>
    Public Sub AyudaInvisible()
        form5.Label20.Visible = False
        form5.Label21.Visible = False
        form5.Label22.Visible = False
    End Sub

    ''' <summary>
    ''' Hides form5's moon-phase pictures.
    ''' </summary>
    Public Sub InVisiblePic()
        With form5
            For Each Fase As PictureBox In New PictureBox() {.PictureBox6, .PictureBox7, .PictureBox8, .PictureBox9, _
                    .PictureBox12, .PictureBox13, .PictureBox14, .PictureBox15, .PictureBox16, .PictureBox17, .PictureBox18, _
                    .PictureBox19, .PictureBox20, .PictureBox21, .PictureBox22, .PictureBox23, .PictureBox24, .PictureBox25, _
                    .PictureBox26, .PictureBox27, .PictureBox28, .PictureBox29, .PictureBox30, .PictureBox31, .PictureBox32, _
                    .PictureBox33, .PictureBox34, .PictureBox35, .PictureBox36}
                Fase.Visible = False
            Next
        End With
    End Sub

    ''' <summary>
    ''' Takes the border off form5's icons, before the clicked one takes Fixed3D.
    ''' </summary>
    Public Sub BordeStyl()
        With form5
            .PictureBox2.BorderStyle = BorderStyle.None
            .PictureBox4.BorderStyle = BorderStyle.None
            .PictureBox5.BorderStyle = BorderStyle.None
            .PictureBox10.BorderStyle = BorderStyle.None
            .PictureBox11.BorderStyle = BorderStyle.None
        End With
    End Sub

    ''' <summary>
    ''' Gives Form6's note boxes, which share one rectangle, their FixedSingle border back.
    ''' </summary>
    Public Sub border()
        Form6.Text2.BorderStyle = BorderStyle.FixedSingle
        Form6.Text3.BorderStyle = BorderStyle.FixedSingle
        Form6.TextBox5.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' Key filter of the name and password boxes: letters (acentos y eñes too), digits, space,
    ''' Backspace and Enter are kept; any other key gives 0, which drops it.
    ''' </summary>
    Public Function LePuCo(ByVal KeyAscii As Short) As Short
        Select Case KeyAscii
            Case 8, 13, 32, 48 To 57, 65 To 90, 97 To 122
                Return KeyAscii
            Case 193, 201, 205, 211, 218, 220, 209, 225, 233, 237, 243, 250, 252, 241
                Return KeyAscii
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Key filter of the day, month and year boxes: digits, Backspace and Enter are kept.
    ''' </summary>
    Public Function LePuCol(ByVal KeyAscii As Short) As Short
        Select Case KeyAscii
            Case 8, 13, 48 To 57
                Return KeyAscii
        End Select
        Return 0
    End Function
End Module
