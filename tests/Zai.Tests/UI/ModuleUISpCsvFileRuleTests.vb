Imports Jalnorex.Ixvorio.Zai.Sp.UI

''' <summary>
''' The file checks the Sp import and export screens run before they read or write a CSV
''' (ZaiSpCsvUtil: frmZaiSpZandakaDataImport, frmZaiSpShiwakeDataChushutsu, frmZaiSpKaikeiDataShosaiInput).
''' </summary>
Public Class ModuleUISpCsvFileRuleTests

    <Fact>
    Public Sub ImportTakesCsvAndTxtInAnyCaseOnly()
        Assert.True(ZaiSpCsvUtil.IsValidFileExtension("ZANDAKA.CSV"))
        Assert.True(ZaiSpCsvUtil.IsValidFileExtension("zandaka.txt"))
        Assert.False(ZaiSpCsvUtil.IsValidFileExtension("zandaka.xls"))
        Assert.False(ZaiSpCsvUtil.IsValidFileExtension("zandaka"))
    End Sub

    <Fact>
    Public Sub ExportFileNameCarriesNoFolderDriveOrExtension()
        Assert.True(ZaiSpCsvUtil.IsValidCharForFileName("kaikeidata"))
        Assert.False(ZaiSpCsvUtil.IsValidCharForFileName("kaikeidata.csv"))
        Assert.False(ZaiSpCsvUtil.IsValidCharForFileName("C:kaikeidata"))
        Assert.False(ZaiSpCsvUtil.IsValidCharForFileName("sub\kaikeidata"))
        Assert.False(ZaiSpCsvUtil.IsValidCharForFileName("kaikei*data"))
    End Sub

    <Fact>
    Public Sub ExportPathRefusesWildcardsAndABareExtension()
        Assert.True(ZaiSpCsvUtil.IsValidFilePath("C:\work\out.csv"))
        ' the platform's own directory separator, as "\" is on Windows
        Assert.True(ZaiSpCsvUtil.IsValidFilePath(IO.Path.Combine(IO.Path.GetTempPath(), "out.csv")))
        Assert.False(ZaiSpCsvUtil.IsValidFilePath("C:\work\out?.csv"))
        Assert.False(ZaiSpCsvUtil.IsValidFileName("/tmp/.csv"))
        Assert.True(ZaiSpCsvUtil.IsValidFileName("/tmp/out.csv"))
    End Sub

End Class
