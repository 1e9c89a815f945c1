' Stand-in for DAO, the COM library of Microsoft's Jet database engine, which is not to be had
' here. A database file holds its tables, schema and rows as a System.Data DataSet in XML: it is
' read on OpenDatabase and written back after each Update and Delete, as Jet commits at once.
Imports System.Text.RegularExpressions

Namespace DAO

    Public Enum RecordsetTypeEnum
        dbOpenDynaset = 2
        dbOpenSnapshot = 4
    End Enum

    Public Enum UpdateTypeEnum
        dbUpdateRegular = 1
    End Enum

    Public Class DBEngine
        Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing) As Database
            Return New Database(Name)
        End Function
    End Class

    Public Class Database
        Private ReadOnly sPath As String
        Friend ReadOnly Tables As New DataSet

        Friend Sub New(ByVal Path As String)
            sPath = Path
            Tables.ReadXml(Path, XmlReadMode.ReadSchema)
        End Sub

        ''' <summary>
        ''' Takes a table name or "SELECT * FROM table [WHERE ...] [ORDER BY ...][;]". The WHERE and
        ''' ORDER BY go to DataTable.Select as they are: its LIKE knows Jet's * wildcard.
        ''' </summary>
        Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As Object = Nothing) As Recordset
            Dim m As Match = Regex.Match(Name, "^\s*SELECT\s+\*\s+FROM\s+(\S+?)(?:\s+WHERE\s+(.*?))?(?:\s+ORDER\s+BY\s+(.*?))?\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Return New Recordset(Me, Tables.Tables(Name), Tables.Tables(Name).Select())
            Dim Table As DataTable = Tables.Tables(m.Groups(1).Value)
            Return New Recordset(Me, Table, Table.Select(m.Groups(2).Value, m.Groups(3).Value))
        End Function

        Friend Sub Save()
            Tables.WriteXml(sPath, XmlWriteMode.WriteSchema)
        End Sub
    End Class

    Public Class Field
        Private ReadOnly Row As DataRow
        Private ReadOnly Column As String

        Friend Sub New(ByVal Row As DataRow, ByVal Column As String)
            Me.Row = Row
            Me.Column = Column
        End Sub

        Public Property Value() As Object
            Get
                Return Row(Column)
            End Get
            Set(ByVal Value As Object)
                Row(Column) = Value
            End Set
        End Property
    End Class

    Public Class Recordset
        Private ReadOnly Db As Database
        Private ReadOnly Table As DataTable
        Private ReadOnly Rows As List(Of DataRow)
        ' The current row's place: -1 is BOF, Rows.Count is EOF.
        Private Position As Integer
        ' Delete leaves no current row, and Position already names the one that followed it.
        Private Deleted As Boolean
        ' The row that AddNew started and Update has not appended yet.
        Private NewRow As DataRow
        Private fNoMatch As Boolean
        ' How many rows the cursor has reached, which is what Jet counts until MoveLast.
        Private Reached As Integer

        Friend Sub New(ByVal Db As Database, ByVal Table As DataTable, ByVal Rows As DataRow())
            Me.Db = Db
            Me.Table = Table
            Me.Rows = New List(Of DataRow)(Rows)
            Position = If(Me.Rows.Count > 0, 0, -1)
            Reached = Math.Min(Me.Rows.Count, 1)
        End Sub

        Private ReadOnly Property HasCurrent() As Boolean
            Get
                Return Not Deleted AndAlso Position >= 0 AndAlso Position < Rows.Count
            End Get
        End Property

        Private Shared Sub NoCurrentRecord()
            Err.Raise(3021, "DAO.Recordset", "No current record.")
        End Sub

        Private Sub MoveTo(ByVal NewPosition As Integer)
            NewRow = Nothing
            Deleted = False
            Position = NewPosition
            Reached = Math.Max(Reached, Math.Min(Position + 1, Rows.Count))
        End Sub

        Public ReadOnly Property Fields(ByVal Name As String) As Field
            Get
                If NewRow IsNot Nothing Then Return New Field(NewRow, Name)
                If Not HasCurrent Then NoCurrentRecord()
                Return New Field(Rows(Position), Name)
            End Get
        End Property

        Public Sub AddNew()
            NewRow = Table.NewRow()
            For Each Column As DataColumn In Table.Columns
                If Column.DataType Is GetType(String) Then NewRow(Column) = ""
            Next
        End Sub

        Public Sub Update(Optional ByVal UpdateType As Integer = UpdateTypeEnum.dbUpdateRegular, Optional ByVal Force As Boolean = False)
            If NewRow IsNot Nothing Then
                Table.Rows.Add(NewRow)
                Rows.Add(NewRow)
                NewRow = Nothing
            ElseIf Not HasCurrent Then
                NoCurrentRecord()
            End If
            Db.Save()
        End Sub

        Public Sub Delete()
            If Not HasCurrent Then NoCurrentRecord()
            Rows(Position).Delete()
            Table.AcceptChanges()
            Rows.RemoveAt(Position)
            Deleted = True
            Db.Save()
        End Sub

        Public Sub MoveFirst()
            If Rows.Count = 0 Then NoCurrentRecord()
            MoveTo(0)
        End Sub

        Public Sub MoveLast(Optional ByVal Options As Integer = 0)
            If Rows.Count = 0 Then NoCurrentRecord()
            MoveTo(Rows.Count - 1)
        End Sub

        Public Sub MoveNext()
            If EOF AndAlso Not Deleted Then NoCurrentRecord()
            MoveTo(If(Deleted, Position, Position + 1))
        End Sub

        Public Sub MovePrevious()
            If BOF Then NoCurrentRecord()
            MoveTo(Position - 1)
        End Sub

        Public ReadOnly Property EOF() As Boolean
            Get
                Return Rows.Count = 0 OrElse Position >= Rows.Count
            End Get
        End Property

        Public ReadOnly Property BOF() As Boolean
            Get
                Return Rows.Count = 0 OrElse Position < 0
            End Get
        End Property

        ''' <summary>
        ''' As in Jet's dynasets and snapshots, the rows reached so far: all of them after MoveLast.
        ''' </summary>
        Public ReadOnly Property RecordCount() As Integer
            Get
                Return Math.Min(Reached, Rows.Count)
            End Get
        End Property

        Public ReadOnly Property AbsolutePosition() As Integer
            Get
                Return If(HasCurrent, Position, -1)
            End Get
        End Property

        Public Sub FindFirst(ByVal Criteria As String)
            Dim Found As New HashSet(Of DataRow)(Table.Select(Criteria))
            Dim Index As Integer = Rows.FindIndex(Function(Row) Found.Contains(Row))
            fNoMatch = Index < 0
            If Not fNoMatch Then MoveTo(Index)
        End Sub

        Public ReadOnly Property NoMatch() As Boolean
            Get
                Return fNoMatch
            End Get
        End Property
    End Class

End Namespace
