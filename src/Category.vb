''' <summary>
''' Carries a category's numeric key and name; products point to it through their CategoryID.
''' </summary>
Public Class Category
    Public Property CategoryID As Long
    Public Property CategoryName As String
End Class
