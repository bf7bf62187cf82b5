''' <summary>
''' Holds one Categories table with ID, name, description and picture columns, plus an adapter that
''' fills such a table from PostgreSQL using the NorthwindConnectionString entry in the application
''' config. The data set keeps the same table instance for its lifetime and exposes it through
''' Categories, so filling that property's table fills the data set. Fill clears the table first
''' unless ClearBeforeFill is False, then returns the number of rows the adapter added.
''' </summary>
Public Class NorthwindDataSet
    Inherits DataSet

    Private ReadOnly _categories As New CategoriesDataTable()

    Public Sub New()
        Me.DataSetName = "NorthwindDataSet"
        Me.Tables.Add(_categories)
    End Sub

    Public ReadOnly Property Categories As CategoriesDataTable
        Get
            Return _categories
        End Get
    End Property

    Public Class CategoriesDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Categories")
            Me.Columns.Add("CategoryID", GetType(Integer))
            Me.Columns.Add("CategoryName", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Picture", GetType(Byte()))
        End Sub
    End Class
End Class

Namespace NorthwindDataSetTableAdapters

    Public Class CategoriesTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(dataTable As NorthwindDataSet.CategoriesDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim connectionString = ConfigurationManager.ConnectionStrings("NorthwindConnectionString").ConnectionString
            ' The quoted identifiers stop PostgreSQL from folding the mixed-case table and column
            ' names to lower case.
            Using adapter As New NpgsqlDataAdapter("SELECT ""CategoryID"", ""CategoryName"", ""Description"", ""Picture"" FROM ""Categories""", connectionString)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class
End Namespace
