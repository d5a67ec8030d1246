' Starts the SQL Server stand-in from stubs/ on a free loopback port with src/MedicalStore.sql and
' points My.Settings.MedicalStoreConnectionString at it: the test host reads no config file, so the
' setting's value is set in memory.
Public Class StoreDatabase
    Public Sub New()
        Dim server As New SqlServer.TdsServer(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MedicalStore.sql")), 0)
        Dim settings = CType(GetType(MedicalStoreDataSet).Assembly.GetType("WindowsApplication1.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        settings("MedicalStoreConnectionString") = "Data Source=127.0.0.1," & server.Port & ";Initial Catalog=MedicalStore;User ID=test;Password=test"
    End Sub
End Class

<CollectionDefinition("Store database")>
Public Class StoreDatabaseCollection
    Implements ICollectionFixture(Of StoreDatabase)
End Class
