' Builds the client-selection result: a client list read under the account-system, department-use
' and project-use settings of the supplied basic info, plus the name of the current account
' system.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' 顧問先選択結果データアクセスオブジェクト
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.7.0", "", "")> _
Public Class ZaiSpKomonsakiSelectResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データの取得を行います
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="komonsakiSelectResult">顧問先選択結果データ</param>
    ''' <returns>顧問先選択結果データ</returns>
    ''' <remarks></remarks>
    Public Function SelectData(userContext As UserContextData, komonsakiSelectResult As ZaiSpKomonsakiSelectResultData) As ZaiSpKomonsakiSelectResultData

        '返却データ
        Dim resultData As New ZaiSpKomonsakiSelectResultData
        Dim CmmFw2KomonsakiInfoDac As New CmmFw2KomonsakiInfoDac()
        ' Used below for the account-system name, which is looked up for
        ' userContext.Komonsaki.NaibuID rather than for the KomonsakiNaibuID passed in.
        Dim kbnNameinfoDac As New ZaiSpKbnNameInfoDac

        ' 顧問先取得（科目体系を利用し取得）
        Dim komonsakiData As DataSet
        ' Only the first basic-info row is read, so komonsakiSelectResult.ZaiBasicInfo must hold
        ' at least one row, or Item(0) throws. KomonsakiNaibuID is passed through unchanged, with
        ' no connection or transaction.
        komonsakiData = CmmFw2KomonsakiInfoDac.SelectInfoFw2KomonsakiSelectJoin(userContext, _
            komonsakiSelectResult.ZaiBasicInfo.M_ZaiBasicInfo.Item(0).KamokuTaikeiID, _
            komonsakiSelectResult.ZaiBasicInfo.M_ZaiBasicInfo.Item(0).BumonKanriShiyoKbn, _
            komonsakiSelectResult.ZaiBasicInfo.M_ZaiBasicInfo.Item(0).ProjectKanriShiyoKbn, _
            komonsakiSelectResult.KomonsakiNaibuID, _
            Nothing, _
            Nothing, _
            userContext.SubSystemVersion)
        ' With Option Strict On, CType throws InvalidCastException unless the returned DataSet
        ' really is a CmmKomonsakiInfoData.
        resultData.CmmKomonsakiInfo = CType(komonsakiData, CmmKomonsakiInfoData)

        '現在の科目体系の名称を取得する
        resultData.KamokuTaikeiName = kbnNameinfoDac.GetKamokuTaikeiName(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)


        Return resultData
    End Function


End Class
