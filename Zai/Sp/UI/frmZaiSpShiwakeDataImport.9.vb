Imports System.ComponentModel.Design
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Framework.Library.CSV
Imports Framework.Report.Engine


Partial Public Class frmZaiSpShiwakeDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '''<summary> 取込処理デリゲート宣言 </summary>
    Private Delegate Sub ImportShiwakeData_Delegete(ByVal startIndex As Integer _
                                                , ByVal endIndex As Integer _
                                                , ByVal dataCsvResult As CsvLoadResultData _
                                                , ByRef importShiwakeData As CZaiImportShiwakeDenpyoData)

End Class
