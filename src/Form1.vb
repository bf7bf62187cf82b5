' Fills the dataset's Categories table through its table adapter when the form loads.
Imports MetroFramework

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CategoriesTableAdapter.Fill(Me.NorthwindDataSet.Categories)

    End Sub
End Class
