''' <summary>
''' Runs tests against a SQLite file that the constructor rebuilds: it deletes Northwind.db, pipes
''' Northwind.sql into sqlite3 through sh, and waits, so each test starts from the script's data.
''' One test saves a category first, so that the new product carries that category's key, and then
''' reads the product back through a second context. The other test moves the category selection and
''' counts the detail rows.
''' </summary>
Public Class NorthwindTests
    Public Sub New()
        IO.File.Delete("Northwind.db")
        Process.Start("sh", "-c 'sqlite3 Northwind.db < Northwind.sql'").WaitForExit()
    End Sub

    <Fact>
    Public Sub SavedCategoryAndProductAreReadBackByANewContext()
        Dim category As New Category With {.CategoryName = "Seafood"}
        Using db As New NorthwindEntities()
            db.AddToCategories(category)
            db.SaveChanges()
            db.AddToProducts(New Product With {.ProductName = "Ikura", .CategoryID = category.CategoryID})
            db.SaveChanges()
        End Using
        Using db As New NorthwindEntities()
            Assert.Equal({"Ikura"}, db.Products.Where(Function(p) p.CategoryID = category.CategoryID).Select(Function(p) p.ProductName))
        End Using
    End Sub

    <Fact>
    Public Sub DetailGridShowsTheProductsOfTheCurrentCategory()
        Using form As New Form1()
            form.Show()
            Assert.Equal(2, form.gridProducts.RowCount)
            form.gridCategories.CurrentCell = form.gridCategories(0, 1)
            Assert.Equal(1, form.gridProducts.RowCount)
            Assert.Equal("Aniseed Syrup", form.gridProducts(1, 0).Value)
        End Using
    End Sub
End Class
