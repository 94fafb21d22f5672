''' <summary>
''' Entity Framework code-based configuration that registers SQLite's ADO.NET factory and EF6
''' provider services under the same invariant name.
''' </summary>
Class LVConfiguration
    Inherits Data.Entity.DbConfiguration

    Public Sub New()
        SetProviderFactory("System.Data.SQLite", Data.SQLite.SQLiteFactory.Instance)
        SetProviderServices("System.Data.SQLite", Data.SQLite.EF6.SQLiteProviderFactory.Instance.GetService(GetType(Data.Entity.Core.Common.DbProviderServices)))
    End Sub
End Class
