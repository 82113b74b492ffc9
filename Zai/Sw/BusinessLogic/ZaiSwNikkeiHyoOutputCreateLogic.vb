' Assembles the report data source for the daily balance table. It marks the result as having
' output data, loads the output-style settings for the office and client, splits DenpyoDate into
' Japanese-era parts and attaches the input's meisai rows. Every step writes to a new result
' object, which is returned; nothing is kept on the class.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' -----------------------------------------------------------------------------
''' Class	: Jalnorex.Ixvorio.Zai.Sw.BusinessLogic.ZaiSwNikkeiHyoOutputCreateLogic
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' 斯波　日計表出力：帳票作成クラス
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSwNikkeiHyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データソースのデータを設定します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="nikkeiHyoOutputData">斯波　日計表出力データ</param>
    ''' <returns>日計表出力データ</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal nikkeiHyoOutputData As ZaiSwNikkeiHyoOutputData) As ZaiSwNikkeiHyoOutputResultData

        Dim nikkeiHyoOutputResultData As ZaiSwNikkeiHyoOutputResultData
        Dim dateUtility As DateUtil
        Dim kanou As JapaneseEra


        nikkeiHyoOutputResultData = New ZaiSwNikkeiHyoOutputResultData()

        ' OutputDataFlg is set to True on every call, even when the meisai holds no rows.
        nikkeiHyoOutputResultData.OutputDataFlg = True

        Dim dacOutputStyle As New ZaiOutputStyleDac
        ' Output style is looked up by office ID and client NaibuID only, with the remaining
        ' arguments passed as Nothing, Nothing and 0.
        nikkeiHyoOutputResultData.OutputStyleDs = dacOutputStyle.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                                             Nothing, Nothing, 0)

        '和暦に変換する
        dateUtility = New DateUtil()
        ' The era name, era year, month and day from the conversion are stored as four separate
        ' fields of the result.
        kanou = dateUtility.ToJapaneseEra(nikkeiHyoOutputData.DenpyoDate)
        nikkeiHyoOutputResultData.DenpyoDateGGG = kanou.Era
        nikkeiHyoOutputResultData.DenpyoDateYY = kanou.Year
        nikkeiHyoOutputResultData.DenpyoDateMM = kanou.Month
        nikkeiHyoOutputResultData.DenpyoDateDD = kanou.Day

        ' The input's meisai table is assigned to the result as it is; its rows are not recomputed
        ' or filtered here.
        nikkeiHyoOutputResultData.NikkeiHyoOutputMeisai = _
                            nikkeiHyoOutputData.NikkeiHyoOutputMeisai

        Return nikkeiHyoOutputResultData

    End Function

End Class
