''' <summary>
''' The data set of eresume.mdb that the forms bind to. Every table holds the columns of the
''' database in their order: ID is the integer key, every other column is text.
''' </summary>
Public Class eresumeDataSet
    Inherits DataSet

    ''' <summary>
    ''' Builds every table in code, so the column order here is the order of each row's ItemArray:
    ''' ID first, then the text columns as listed. For example, a BasicInfo row reads {1, name,
    ''' address, TEL, email}.
    ''' </summary>
    Public Sub New()
        AddTable(Me, "BasicInfo", "Name", "Address", "TEL", "Email")
        AddTable(Me, "Education", "Education", "Major", "Year")
        AddTable(Me, "Qualification", "Qualification1", "Qualification2", "Qualification3", "Qualification4", "Qualification5")
        AddTable(Me, "Password", "Password")
        ' Start, End, Company and Title come before Description1 to Description15, so Description1
        ' is item 5 of the ItemArray, counting ID as item 0.
        AddTable(Me, "Job", "Start", "End", "Company", "Title", "Description1", "Description2", "Description3", "Description4", "Description5",
                 "Description6", "Description7", "Description8", "Description9", "Description10", "Description11", "Description12",
                 "Description13", "Description14", "Description15")
        AddTable(Me, "JobDB", "Category", "DescriptionE", "DescriptionJ")
        AddTable(Me, "Major", "MajorJ", "MajorE")
    End Sub

    ''' <summary>
    ''' Adds a table of the given name with the ID column and the given text columns.
    ''' </summary>
    Friend Shared Sub AddTable(dataSet As DataSet, tableName As String, ParamArray columnNames() As String)
        ' DataSet.Tables.Add throws a DuplicateNameException when the data set already has a table
        ' of this name, so each name can be added only once per data set.
        Dim table As DataTable = dataSet.Tables.Add(tableName)
        ' No primary key or auto-increment is set on ID, so DataAdapter.Fill appends the loaded
        ' rows instead of merging them with rows already in the table.
        table.Columns.Add("ID", GetType(Integer))
        For Each columnName As String In columnNames
            table.Columns.Add(columnName, GetType(String))
        Next
    End Sub

    ''' <summary>
    ''' Each table property looks the table up by name on every call and returns the instance that
    ''' the constructor added.
    ''' </summary>
    Public ReadOnly Property BasicInfo As DataTable
        Get
            Return Tables("BasicInfo")
        End Get
    End Property

    Public ReadOnly Property Education As DataTable
        Get
            Return Tables("Education")
        End Get
    End Property

    Public ReadOnly Property Qualification As DataTable
        Get
            Return Tables("Qualification")
        End Get
    End Property

    Public ReadOnly Property Password As DataTable
        Get
            Return Tables("Password")
        End Get
    End Property

    Public ReadOnly Property Job As DataTable
        Get
            Return Tables("Job")
        End Get
    End Property

    Public ReadOnly Property JobDB As DataTable
        Get
            Return Tables("JobDB")
        End Get
    End Property

    Public ReadOnly Property Major As DataTable
        Get
            Return Tables("Major")
        End Get
    End Property
End Class

Namespace eresumeDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes one table of eresume.mdb through OLE DB.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Each Fill and Update opens its own connection with this string. When the string is set
        ''' on the connection, |DataDirectory| becomes the AppDomain's DataDirectory value, or the
        ''' program's folder when that value is empty.
        ''' </summary>
        Private Const ConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\eresume.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ''' <summary>
        ''' Goes straight into the SQL text of Fill and Update; only the fixed names of the derived
        ''' adapters reach it.
        ''' </summary>
        Private ReadOnly tableName As String

        Protected Sub New(tableName As String)
            Me.tableName = tableName
        End Sub

        ''' <summary>
        ''' False by default, so a repeated Fill adds the loaded rows after those already in the
        ''' table.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        Public Function Fill(dataTable As DataTable) As Integer
            ' Loads the whole table in whatever row order the database returns;
            ' JobDBTableAdapter.FillBy sorts by ID instead.
            Return Fill(dataTable, "SELECT * FROM " & tableName)
        End Function

        ''' <summary>
        ''' Loads the rows that the query selects; each value fills the next ? of the query.
        ''' </summary>
        Protected Function Fill(dataTable As DataTable, query As String, ParamArray values() As Object) As Integer
            If ClearBeforeFill Then
                ' Clearing happens before the connection opens, so a failed open or query leaves
                ' the table empty rather than holding its old rows.
                dataTable.Clear()
            End If
            Using connection As New OleDb.OleDbConnection(ConnectionString)
                connection.Open()
                Dim adapter As New OleDb.OleDbDataAdapter(query, connection)
                For Each value As Object In values
                    ' The parameters have no names and bind to the ? marks by position. For
                    ' example, FillBy2 passes 2, which gives WHERE ID = 2.
                    adapter.SelectCommand.Parameters.AddWithValue(Nothing, value)
                Next
                ' Returns the number of rows added; the Using block closes the connection both on
                ' return and on an exception.
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Writes the added, changed and deleted rows of the table to the database.
        ''' </summary>
        Public Function Update(dataTable As DataTable) As Integer
            ' A grid leaves the row that it edits open until the position moves; end that edit so
            ' that it is written too.
            For Each row As DataRow In dataTable.Rows
                row.EndEdit()
            Next
            Using connection As New OleDb.OleDbConnection(ConnectionString)
                connection.Open()
                ' The select must cover every column of the table, because the command builder
                ' derives the insert, update and delete statements from it.
                Dim adapter As New OleDb.OleDbDataAdapter("SELECT * FROM " & tableName, connection)
                ' Creating the builder attaches it to the adapter, which is how Update gets its
                ' write commands; the variable itself is not read again.
                Dim builder As New OleDb.OleDbCommandBuilder(adapter)
                ' Writes only rows whose state is Added, Modified or Deleted and returns how many
                ' were written. On success those rows are accepted and count as unchanged
                ' afterwards.
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Each derived adapter only fixes the table name that the base class reads and writes.
    ''' </summary>
    Public Class BasicInfoTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("BasicInfo")
        End Sub
    End Class

    Public Class EducationTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Education")
        End Sub

        ''' <summary>
        ''' Loads the single Education row with ID 1; while ClearBeforeFill is off, that row is
        ''' appended after any rows already loaded.
        ''' </summary>
        Public Function FillBy1(dataTable As DataTable) As Integer
            Return Fill(dataTable, "SELECT * FROM Education WHERE ID = ?", 1)
        End Function

        Public Function FillBy2(dataTable As DataTable) As Integer
            Return Fill(dataTable, "SELECT * FROM Education WHERE ID = ?", 2)
        End Function

        Public Function FillBy3(dataTable As DataTable) As Integer
            Return Fill(dataTable, "SELECT * FROM Education WHERE ID = ?", 3)
        End Function
    End Class

    Public Class QualificationTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Qualification")
        End Sub
    End Class

    Public Class PasswordTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Password")
        End Sub
    End Class

    Public Class JobTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Job")
        End Sub

        ''' <summary>
        ''' ID goes in as a parameter, not as SQL text.
        ''' </summary>
        Public Function FillByID(dataTable As DataTable, ID As Integer) As Integer
            Return Fill(dataTable, "SELECT * FROM Job WHERE ID = ?", ID)
        End Function
    End Class

    Public Class JobDBTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("JobDB")
        End Sub

        Public Function FillBy(dataTable As DataTable) As Integer
            ' Returns the same rows as Fill, but sorted by ID so that grid rows keep the key
            ' order.
            Return Fill(dataTable, "SELECT * FROM JobDB ORDER BY ID")
        End Function
    End Class

    Public Class MajorTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Major")
        End Sub
    End Class

    ''' <summary>
    ''' Reads the Verb table, which eresumeDataSet does not define; eresumeDataSet1 holds a Verb
    ''' table with the matching columns.
    ''' </summary>
    Public Class VerbTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Verb")
        End Sub
    End Class
End Namespace
