''' <summary>
''' The program's database ("db", kept as db.xml beside the exe): the tools the Tools tab launches,
''' the Docs tab's favourites and the names of the saved toolbar layouts.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Partial Public Class ToolDatabase
    Inherits DataSet

    ''' <summary>
    ''' Tools is a typed table, while DocsFaves and Layout are plain tables, so their rows are
    ''' reached only by column name.
    ''' </summary>
    Public Sub New()
        DataSetName = "db"
        Tables.Add(New ToolsDataTable)
        With Tables.Add("DocsFaves")
            ' No seed is set, so the first favourite gets ID 0 and the next 1, whereas the first
            ' tool gets ID 1.
            .Columns.Add("ID", GetType(Integer)).AutoIncrement = True
            .Columns.Add("Name", GetType(String))
            .Columns.Add("File", GetType(String))
        End With
        Tables.Add("Layout").Columns.Add("Name", GetType(String))
    End Sub

    Public Class ToolsDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "Tools"
            With Columns.Add("ID", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .Unique = True
            End With
            Columns.Add("Name", GetType(String))
            Columns.Add("File", GetType(String))
            Columns.Add("Parameters", GetType(String))
            Columns.Add("Fix", GetType(Boolean))
            Columns.Add("ToolsWindow", GetType(Boolean))
            Columns.Add("Maximised", GetType(Boolean))
        End Sub

        ''' <summary>
        ''' DataTable.Clone and Copy create their new table through this, so a copy stays a
        ''' ToolsDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New ToolsDataTable
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(ToolsRow)
        End Function

        ''' <summary>
        ''' Together with GetRowType, this makes every row of the table a ToolsRow, so a row can be
        ''' cast to one.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New ToolsRow(builder)
        End Function
    End Class

    Public Class ToolsRow
        Inherits DataRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property ID As Integer
            Get
                ' The stored Object is converted to Integer, so a row whose ID is DBNull throws
                ' here.
                Return Me("ID")
            End Get
            Set(value As Integer)
                Me("ID") = value
            End Set
        End Property
    End Class

End Class
