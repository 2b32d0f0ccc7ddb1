' Stand-in for Mono: hands its System.Data.Entity the schema resources it lacks, from EntityFramework.dll.
Partial Public Class NorthwindEntities
    Shared Sub New()
        AddHandler AppDomain.CurrentDomain.ResourceResolve, Function(sender, e) GetType(System.Data.Entity.DbContext).Assembly
    End Sub
End Class
