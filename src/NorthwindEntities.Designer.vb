Option Strict On
Option Explicit On


Partial Public Class NorthwindEntities
    Inherits Global.System.Data.Objects.ObjectContext

    '''<summary>
    '''Initializes a new NorthwindEntities object using connection information found in the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=NorthwindEntities", "NorthwindEntities")
        Me.OnContextCreated()
    End Sub

    '''<summary>
    '''Initialize a new NorthwindEntities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "NorthwindEntities")
        Me.OnContextCreated()
    End Sub

    '''<summary>
    '''Initialize a new NorthwindEntities object.
    '''</summary>
    Public Sub New(ByVal connection As Global.System.Data.EntityClient.EntityConnection)
        MyBase.New(connection, "NorthwindEntities")
        Me.OnContextCreated()
    End Sub

#Region "Partial Methods"

    Partial Private Sub OnContextCreated()
    End Sub

#End Region

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Entity.Design.EntityClassGenerator", "4.0.0.0")> _
    Public ReadOnly Property Categories() As Global.System.Data.Objects.ObjectQuery(Of Category)
        Get
            If (Me._Categories Is Nothing) Then
                Me._Categories = MyBase.CreateQuery(Of Category)("[Categories]")
            End If
            Return Me._Categories
        End Get
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Entity.Design.EntityClassGenerator", "4.0.0.0")> _
    Private _Categories As Global.System.Data.Objects.ObjectQuery(Of Category)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Entity.Design.EntityClassGenerator", "4.0.0.0")> _
    Public ReadOnly Property Products() As Global.System.Data.Objects.ObjectQuery(Of Product)
        Get
            If (Me._Products Is Nothing) Then
                Me._Products = MyBase.CreateQuery(Of Product)("[Products]")
            End If
            Return Me._Products
        End Get
    End Property
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Entity.Design.EntityClassGenerator", "4.0.0.0")> _
    Private _Products As Global.System.Data.Objects.ObjectQuery(Of Product)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Entity.Design.EntityClassGenerator", "4.0.0.0")> _
    Public Sub AddToCategories(ByVal category As Category)
        MyBase.AddObject("Categories", category)
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Entity.Design.EntityClassGenerator", "4.0.0.0")> _
    Public Sub AddToProducts(ByVal product As Product)
        MyBase.AddObject("Products", product)
    End Sub

End Class
