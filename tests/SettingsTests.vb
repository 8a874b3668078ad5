Imports Xunit

Public Class SettingsTests
    <Fact>
    Public Sub ConnectionStringsHaveTheDeclaredDefaults()
        ' Checks only substrings, so other parts of each connection string can change without
        ' failing the test.
        Assert.Contains("Initial Catalog=enadb2000", My.Settings.MyConnStr)
        Assert.Contains("template.mdb", My.Settings.templateConnectionString)
    End Sub
End Class
