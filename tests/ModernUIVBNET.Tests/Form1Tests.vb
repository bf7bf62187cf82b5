''' <summary>
''' Checks a shown Form1's grid against the database itself. Category names are read directly
''' through Npgsql with the same connection string and compared, both sorted, with the grid's name
''' column. Every picture cell must format to an Image.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub LoadListsEveryCategoryOfTheDatabaseInTheGrid()
        Dim expected As New List(Of String)
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("NorthwindConnectionString").ConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand("SELECT ""CategoryName"" FROM ""Categories""", connection), reader = command.ExecuteReader()
                While reader.Read()
                    expected.Add(reader.GetString(0))
                End While
            End Using
        End Using

        Using form As New Form1()
            form.Show()
            ' Processes pending window messages after Show so the grid's rows are in place before
            ' they are read.
            Application.DoEvents()
            Dim names = form.MetroGrid1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells("CategoryNameDataGridViewTextBoxColumn").Value)).ToList()
            Assert.Equal(expected.OrderBy(Function(name) name), names.OrderBy(Function(name) name))
            For Each row As DataGridViewRow In form.MetroGrid1.Rows
                Assert.IsAssignableFrom(Of System.Drawing.Image)(row.Cells("PictureDataGridViewImageColumn").FormattedValue)
            Next
        End Using
    End Sub

End Class
