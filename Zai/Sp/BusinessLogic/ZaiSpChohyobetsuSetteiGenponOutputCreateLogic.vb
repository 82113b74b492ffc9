' Builds the data for the per-report original-settings report output. It copies the caller's
' display values into a new result object, then reads the report name and the output rows through
' two Fw2 DACs keyed by userContext.JimushoID, and finally sets a flag for whether any rows came
' back. The kamoku taikei is chosen by the kamokuTaikeiNaibuID argument rather than by the client
' in the user context. The name and dataset are filled even when no rows exist.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>座標ビジネスロジック
''' 一覧画面の帳票出力ボタン押下イベントに対する処理を担当する。
''' </summary>
''' <remarks>
''' ―履歴 ---------------------------------------------------------------
''' 　2013/10/03 [RISM-8346] 科目体系毎のカスタマイズ　出力データの件数取得処理
''' -----------------------------------------------------------------------
''' </remarks>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.1")>
Public Class ZaiSpChohyobetsuSetteiGenponOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Each call builds a fresh result and keeps no state. Callers must check OutputDataFlg,
    ''' because ChohyobetsuSetteiOutputDs is set even when it holds no rows.
    ''' </summary>
    Public Function CreateReportData(userContext As UserContextData _
                                   , chohyoNumber As Integer _
                                   , mishiyoKamoku As String _
                                   , kamokuTaikeiDisplayNumber As Integer _
                                   , kamokuTaikeiName As String _
                                   , kamokuTaikeiNaibuID As Integer) As ZaiSpChohyobetsuSetteiGenponOutputResultData

        Dim spChohyobetsuSetteiGenponOutputResultData As New ZaiSpChohyobetsuSetteiGenponOutputResultData

        ' The display number, name and report number are stored exactly as passed, with no
        ' validation.
        spChohyobetsuSetteiGenponOutputResultData.KamokuTaikeiDisplayNumber = kamokuTaikeiDisplayNumber
        spChohyobetsuSetteiGenponOutputResultData.KamokuTaikeiName = kamokuTaikeiName
        spChohyobetsuSetteiGenponOutputResultData.ChohyoNumber = chohyoNumber

        '帳票名称を取得する
        spChohyobetsuSetteiGenponOutputResultData.ChohyoName = CType(New ZaiFw2ChohyoNameDac().SelectInfo2(userContext.JimushoID, chohyoNumber), ZaiChohyoNameData).M_ZaiChohyoName(0).ChohyoName
        ' The preceding name lookup reads row 0 of M_ZaiChohyoName unchecked, so a chohyoNumber
        ' with no name row throws before this query runs. Row selection here is decided by the DAC
        ' from JimushoID, chohyoNumber, mishiyoKamoku and kamokuTaikeiNaibuID, and mishiyoKamoku
        ' is passed through as a string without being interpreted.
        spChohyobetsuSetteiGenponOutputResultData.ChohyobetsuSetteiOutputDs = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ChohyoHyoKbnDac().SelectInfoFw2ChohyobetsuSetteiGenponOutput(userContext.JimushoID, chohyoNumber, mishiyoKamoku, kamokuTaikeiNaibuID)

        ' Any count of one or more sets the flag; for example, 3 rows gives True and 0 rows gives
        ' False.
        If spChohyobetsuSetteiGenponOutputResultData.ChohyobetsuSetteiOutputDs.C_ZaiChohyobetsuSetteiOutput.Rows.Count > 0 Then
            spChohyobetsuSetteiGenponOutputResultData.OutputDataFlg = True
        Else
            spChohyobetsuSetteiGenponOutputResultData.OutputDataFlg = False
        End If

        ' The returned object always carries the name, dataset and three display values, whatever
        ' the flag says.
        Return spChohyobetsuSetteiGenponOutputResultData
    End Function


End Class
