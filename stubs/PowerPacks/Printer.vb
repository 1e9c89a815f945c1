' Stand-in for the VB6-compatible Printer of Visual Basic Power Packs, which is not to be had
' here: a printer device's plain stand-in. Print adds a line to the page; EndDoc sends the page
' by writing its lines to standard output, and the next Print starts a new page.

Namespace Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

    Public Class Printer
        Private ReadOnly Page As New List(Of String)
        Private ReadOnly PrinterFont As New Font("Arial", 10)

        Public Sub Print(ByVal Text As String)
            Page.Add(Text)
        End Sub

        Public Sub EndDoc()
            For Each Line As String In Page
                Console.WriteLine(Line)
            Next
            Console.Out.Flush()
            Page.Clear()
        End Sub

        ''' <summary>
        ''' The width of the text in the printer's font, in twips (1440 to the inch, 20 to the point).
        ''' </summary>
        Public Function TextWidth(ByVal Text As String) As Single
            Using Canvas As New Bitmap(1, 1), Measure As Graphics = Graphics.FromImage(Canvas)
                Measure.PageUnit = GraphicsUnit.Point
                Return Measure.MeasureString(Text, PrinterFont, PointF.Empty, StringFormat.GenericTypographic).Width * 20
            End Using
        End Function
    End Class

End Namespace
