'The typed DataSet that Form1 binds: the table TESTTABLE1, and its TableAdapter over ODBC.
Partial Public Class DataSet1
    Inherits System.Data.DataSet

    ''' <summary>
    ''' The one table of this DataSet; the constructor creates it, and the TESTTABLE1 property
    ''' returns the same instance.
    ''' </summary>
    Private tableTESTTABLE1 As TESTTABLE1DataTable

    Public Sub New()
        Me.tableTESTTABLE1 = New TESTTABLE1DataTable()
        ' Adding the table to Tables makes it part of the DataSet, so the Tables collection and
        ' the TESTTABLE1 property hold the same object.
        Me.Tables.Add(Me.tableTESTTABLE1)
    End Sub

    Public ReadOnly Property TESTTABLE1() As TESTTABLE1DataTable
        Get
            Return Me.tableTESTTABLE1
        End Get
    End Property

    Partial Public Class TESTTABLE1DataTable
        Inherits System.Data.DataTable

        Public Sub New()
            MyBase.New("TESTTABLE1")
            'The database assigns ID; new rows hold a negative one until they are saved.
            Dim columnID As DataColumn = Me.Columns.Add("ID", GetType(Integer))
            ' Seed -1 and step -1 number locally added rows -1, -2, -3 in the order they are
            ' added.
            columnID.AutoIncrement = True
            columnID.AutoIncrementSeed = -1
            columnID.AutoIncrementStep = -1
            ' With ID as primary key, Fill merges incoming rows that share an ID, and a new row's
            ' negative ID is replaced once the insert returns the database value.
            Me.PrimaryKey = New DataColumn() {columnID}
            Me.Columns.Add("TABLE1FIELD1", GetType(String))
            Me.Columns.Add("TABLE1FIELD2", GetType(String))
            Me.Columns.Add("TABLE1FIELD3", GetType(String))
        End Sub
    End Class
End Class

Namespace DataSet1TableAdapters

    Partial Public Class TESTTABLE1TableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' One adapter, whose select, insert, update and delete commands all share a single
        ''' connection.
        ''' </summary>
        Private adapter As OdbcDataAdapter

        Public Property ClearBeforeFill() As Boolean

        Public Sub New()
            Dim connection As New OdbcConnection(ConfigurationManager.ConnectionStrings("TestDbConnectionString").ConnectionString)
            Me.adapter = New OdbcDataAdapter("SELECT ID, TABLE1FIELD1, TABLE1FIELD2, TABLE1FIELD3 FROM TESTTABLE1 ORDER BY ID", connection)
            'RETURNING hands the new row the ID that the database assigned.
            Me.adapter.InsertCommand = New OdbcCommand("INSERT INTO TESTTABLE1 (TABLE1FIELD1, TABLE1FIELD2, TABLE1FIELD3) VALUES (?, ?, ?) RETURNING ID", connection)
            ' FirstReturnedRecord copies the returned ID over the row's negative ID, so later
            ' updates and deletes can find the row by its database ID.
            Me.adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            ' ODBC binds each ? by position, so parameters must be added in the same order as the
            ' columns in the SQL.
            AddFieldParameters(Me.adapter.InsertCommand)
            Me.adapter.UpdateCommand = New OdbcCommand("UPDATE TESTTABLE1 SET TABLE1FIELD1 = ?, TABLE1FIELD2 = ?, TABLE1FIELD3 = ? WHERE ID = ?", connection)
            AddFieldParameters(Me.adapter.UpdateCommand)
            ' Added after the three fields because it fills the fourth ?; the Original version
            ' finds the row even if ID was changed.
            Me.adapter.UpdateCommand.Parameters.Add("Original_ID", OdbcType.Int, 0, "ID").SourceVersion = DataRowVersion.Original
            Me.adapter.DeleteCommand = New OdbcCommand("DELETE FROM TESTTABLE1 WHERE ID = ?", connection)
            ' A deleted row has no current version, so the key comes from Original.
            Me.adapter.DeleteCommand.Parameters.Add("Original_ID", OdbcType.Int, 0, "ID").SourceVersion = DataRowVersion.Original
            Me.ClearBeforeFill = True
        End Sub

        Private Shared Sub AddFieldParameters(ByVal command As OdbcCommand)
            command.Parameters.Add("TABLE1FIELD1", OdbcType.NVarChar, 0, "TABLE1FIELD1")
            command.Parameters.Add("TABLE1FIELD2", OdbcType.NVarChar, 0, "TABLE1FIELD2")
            command.Parameters.Add("TABLE1FIELD3", OdbcType.NVarChar, 0, "TABLE1FIELD3")
        End Sub

        Public Function Fill(ByVal dataTable As DataSet1.TESTTABLE1DataTable) As Integer
            If Me.ClearBeforeFill Then
                ' Without clearing, Fill merges by ID and would keep rows no longer in the
                ' database; clearing also drops any unsaved local edits.
                dataTable.Clear()
            End If
            Return Me.adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataSet1.TESTTABLE1DataTable) As Integer
            ' Added, modified and deleted rows each go through their matching command, and the
            ' result is the count of rows affected.
            Return Me.adapter.Update(dataTable)
        End Function
    End Class
End Namespace
