Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Holds the chosen account, date range and fintech results as plain auto-properties with no
''' checks, so an unset FromDate or ToDate stays at Date's default of 1 January 0001 and IsContinue
''' stays False.
''' </summary>
Public Class ZaiFtFinancialSelectDataHolder
    Inherits DataHolder

    ''' <summary>
    ''' 口座ID
    ''' </summary>
    Public Property AccountID As String

    ''' <summary>
    ''' 口座名
    ''' </summary>
    Public Property AccountName As String

    ''' <summary>
    ''' 抽出対象開始年月日
    ''' </summary>
    Public Property FromDate As Date

    ''' <summary>
    ''' 抽出対象終了年月日
    ''' </summary>
    Public Property ToDate As Date

    ''' <summary>
    ''' 処理の続行有無
    ''' </summary>
    Public Property IsContinue As Boolean

    ''' <summary>
    ''' フィンテック口座情報
    ''' </summary>
    Public Property FintechInfoData As ZaiFintechInfoData

    ''' <summary>
    ''' フィンテック口座情報のMapping口座情報
    ''' </summary>
    Public Property FintechMappingAccountData As ZaiFintechMappingAccountData

    ''' <summary>
    ''' フィンテック口座情報 取得 結果
    ''' </summary>
    Public Property FintechInfoResult As ZaiFwFintechInfoResultModel

End Class
