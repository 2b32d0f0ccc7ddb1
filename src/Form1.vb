''' <summary>
''' Lists categories in the top grid. Each time that grid's current cell changes, it rebinds the
''' bottom grid to the products whose CategoryID equals the current row's category. Both grids query
''' through one context that is created with the form. When no row is current, the product grid
''' keeps its previous binding.
''' </summary>
Public Class Form1
    Inherits Form

    Private db As New NorthwindEntities()
    Friend WithEvents gridCategories As New DataGridView With {.Dock = DockStyle.Top, .ReadOnly = True, .AllowUserToAddRows = False}
    Friend WithEvents gridProducts As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

    Public Sub New()
        Text = "Northwind"
        Controls.Add(gridProducts)
        Controls.Add(gridCategories)
        gridCategories.DataSource = db.Categories
    End Sub

    Private Sub gridCategories_CurrentCellChanged(sender As Object, e As EventArgs) Handles gridCategories.CurrentCellChanged
        Dim category As Category = gridCategories.CurrentRow?.DataBoundItem
        If category IsNot Nothing Then
            gridProducts.DataSource = db.Products.Where(Function(p) p.CategoryID = category.CategoryID)
        End If
    End Sub
End Class
