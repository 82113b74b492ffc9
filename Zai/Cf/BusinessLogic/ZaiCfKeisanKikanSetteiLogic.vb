' Reads and updates the calculation period kept in the basic info for the current office and
' client, and clears adjustment-account amounts. The public methods are independent of each other,
' each keyed by userContext.JimushoID and Komonsaki.NaibuID. UpdateJikkoKikanSettei turns month
' numbers into dates through ZaiFwTsukisuCalcLogic before writing them with ZaiCfBasicInfoDac.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient

''' <summary>
''' 計算期間設定を行うクラス
''' </summary>
''' -----------------------------------------------------
<ClassVersion("1.2.0")> _
Public Class ZaiCfKeisanKikanSetteiLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Fails rather than returning an empty set: if there is no basic info row for the office and
    ''' client, it raises Pap05Exception with a message saying the basic financial accounting info
    ''' could not be obtained.
    ''' </summary>
    Public Function GetKeisanKiKan(ByVal userContext As UserContextData) As ZaiBasicInfoData

        Dim basicInfoDac As New ZaiCfBasicInfoDac()
        Dim basicInfoData As ZaiBasicInfoData

        basicInfoData = CType(basicInfoDac.SelectInfoJikkoKikanSettei(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)

        If basicInfoData.M_ZaiBasicInfo.Rows.Count > 0 Then
            Return basicInfoData
        Else
            Throw New Pap05Exception("財務会計基本情報が取得できませんでした。")
        End If

    End Function

    ''' <summary>
    ''' Returns whatever count UpdateInfoKingakuClear reports for the office and client; the count
    ''' is not checked here.
    ''' </summary>
    Public Function ClearChoseiKamokuKingaku(ByVal userContext As UserContextData) As Integer

        Dim choseiKamokuDac As New ZaiCfCfChoseiKamokuDac()
        Dim result As Integer

        result = choseiKamokuDac.UpdateInfoKingakuClear(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Return result

    End Function

    ''' <summary>
    ''' 計算期間設定処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="keisanKikanKbn">計算期間区分</param>
    ''' <param name="shihanKiKbn">試算期区分</param>
    ''' <param name="keisanTsukiFrom">決算月等From　月</param>
    ''' <param name="keisanTsukiTo">決算月等To　月</param>
    ''' <returns>更新件数</returns>
    Public Function UpdateJikkoKikanSettei(ByVal userContext As UserContextData, ByVal keisanKikanKbn As String, _
                                           ByVal shihanKiKbn As String, ByVal keisanTsukiFrom As Integer, _
                                           ByVal keisanTsukiTo As Integer) As Integer

        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic()
        Dim keisanKiFromDate As Date
        Dim keisanKiToDate As Date
        Dim shisankiFlg As String
        ' Both dates come from month numbers through ZaiFwTsukisuCalcLogic with the same leading
        ' argument 1. The From month gives the start date and the To month gives the end date.
        keisanKiFromDate = tsukisuCalcLogic.GetTsukiFromDate(userContext, 1, keisanTsukiFrom)
        keisanKiToDate = tsukisuCalcLogic.GetTsukiToDate(userContext, 1, keisanTsukiTo)

        ' Only a To month of exactly 13 sets the flag to "1". Every other To value gives "0", and
        ' the From month plays no part.
        If keisanTsukiTo = 13 Then
            shisankiFlg = "1"
        Else
            shisankiFlg = "0"
        End If

        Dim basicInfoDac As New ZaiCfBasicInfoDac()
        ' Returns the update count from UpdateInfoJikkoKikanSettei. keisanKikanKbn and shihanKiKbn
        ' are passed through without checks.
        Return basicInfoDac.UpdateInfoJikkoKikanSettei(userContext, keisanKikanKbn, shihanKiKbn, keisanKiFromDate, keisanKiToDate, shisankiFlg)

    End Function

End Class
