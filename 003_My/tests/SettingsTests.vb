Imports Xunit

Public Class SettingsTests

    <Fact>
    Public Sub ConnectionStringIsTheDeclaredOne()
        ' Exact string comparison, so any edit to the stored setting fails this test.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\KNIHOVNA.MDB", Global.My.Settings.KNIHOVNAConnectionString)
    End Sub
End Class
