' Builds the data for the per-report settings report output for the client held in the user
' context. It queries the output rows, the report name and the output style, all keyed by
' userContext.JimushoID; the rows and style are also keyed by userContext.Komonsaki.NaibuID. These
' values are copied into the result only when at least one output row exists. With no rows the
' result carries just OutputDataFlag = False, so callers must check the flag before reading any
' other member.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.2")> _
Public Class ZaiSpChohyobetsuSetteiOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 【概　　要】帳票別設定テーブルから表示するデータを取得する
    ''' 　　　　　　　戻り値はDACの呼び出し元へ返す
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="chohyoNumber">帳票番号</param>
    ''' <param name="mishiyoKamoku">表示しない科目=true</param>
    ''' <returns>帳票DS</returns>
    ''' <history>2013/10/22 [RISM-8432] 科目体系毎の帳票出力文言対応 作成</history>
    Public Function CreateReportData(userContext As UserContextData, chohyoNumber As Integer, mishiyoKamoku As String) As ZaiSpChohyobetsuSetteiOutputResultData
        ' All three DACs are created per call and discarded when it returns, so instances of this
        ' class can be reused.
        Dim Zai_Fw2_ChohyoHyoKbnDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ChohyoHyoKbnDac
        Dim ZaiChohyoNameDac As New ZaiChohyoNameDac
        Dim ZaiOutputStyleDac As New ZaiOutputStyleDac
        Dim cmmGengouNengapi As New Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiOutputResultData
        Dim zaiChohyobetsuSetteiOutputDac As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiChohyobetsuSetteiOutputResultData
        ' The client comes from userContext.Komonsaki.NaibuID, unlike the original-settings output
        ' logic, which takes kamokuTaikeiNaibuID from its caller.
        zaiChohyobetsuSetteiOutputDac = Zai_Fw2_ChohyoHyoKbnDac.SelectInfoFw2ChohyobetsuSetteiOutput(userContext.JimushoID, chohyoNumber, _
                                                                                                     mishiyoKamoku, userContext.Komonsaki.NaibuID)
        ' The name and style are fetched before the row count is known, so both queries run even
        ' with no rows. Row 0 of the name table is read only in the Else branch, so a missing name
        ' row throws only when output rows exist.
        Dim ChohyoNameData As ZaiChohyoNameData = ZaiChohyoNameDac.SelectInfo2(userContext.JimushoID, chohyoNumber)
        Dim outputStyleDs As ZaiOutputStyleData = ZaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        'データが存在しなければ
        If zaiChohyobetsuSetteiOutputDac.C_ZaiChohyobetsuSetteiOutput.Count.Equals(0) Then
            '出力データなしをセット
            cmmGengouNengapi.OutputDataFlag = False
        Else
            '出力データありをセット
            cmmGengouNengapi.OutputDataFlag = True
            'DSセット
            cmmGengouNengapi.ChohyobetsuSetteiOutputDs = zaiChohyobetsuSetteiOutputDac

            '帳票名称を取得する
            cmmGengouNengapi.ChohyoName = ChohyoNameData.M_ZaiChohyoName(0).ChohyoName
            'スタイル
            cmmGengouNengapi.OutputStyleDs = outputStyleDs
            '帳票番号
            cmmGengouNengapi.ChohyoNumber = chohyoNumber
        End If
        ' With no rows, ChohyoName, OutputStyleDs, ChohyoNumber and ChohyobetsuSetteiOutputDs keep
        ' the new object's defaults.
        Return cmmGengouNengapi
    End Function

    ''' <summary>
    ''' The class has no fields, so this empty constructor leaves nothing to initialise.
    ''' </summary>
    Public Sub New()

    End Sub
End Class
