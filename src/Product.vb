''' <summary>
''' Carries a product's key, name and the CategoryID linking it to a category.
''' </summary>
Public Class Product
    Public Property ProductID As Long
    Public Property ProductName As String
    Public Property CategoryID As Long
End Class
