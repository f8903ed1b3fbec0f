Imports Xunit

Public Class SettingsTests
    ''' <summary>
    ''' xUnit runs this as one test, and the first failed Assert stops it, so later settings go
    ''' unchecked.
    ''' </summary>
    <Fact>
    Public Sub EachPropertyGivesItsOwnSetting()
        ' The three expected strings differ only in the folder under |DataDirectory|, so swapped
        ' properties fail.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\mjsrs_db.mdb", My.Settings.mjsrs_dbConnectionString)
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\bin\Debug\mjsrs_db.mdb", My.Settings.mjsrs_dbConnectionString1)
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db\mjsrs_db.mdb", My.Settings.mjsrs_dbConnectionString2)
    End Sub
End Class
