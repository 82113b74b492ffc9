' Reads bumon records for the current client through CmmZaiKomonsakiBumonInfoDac: the full list,
' the level-0 rows, or one record looked up by BumonCode or by BumonNaibuID. Each of the three
' DBLess methods wraps its plain counterpart with a single-entry cache held in instance fields. A
' DBLess method queries again only when the office ID, the client NaibuID or the lookup key
' differs from its previous call; otherwise it returns the stored data set. The cache has no
' expiry, so the same instance keeps returning what it first read for a key until a different key
' is requested.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 会計制度部門情報ロジッククラス
''' </summary>
Public Class ZaiFwBumonLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' DB接続回数を減らすための保持用変数
    ''' </summary>
    Private m_GetKomonsakiBumonInfo_DS As CmmZaiKomonsakiBumonInfoData = Nothing
    ''' <summary>
    ''' Each group (DS plus its key fields) belongs to exactly one DBLess method and is always
    ''' overwritten as a unit. These starting values mark that nothing is cached yet.
    ''' </summary>
    Private m_GetKomonsakiBumonInfo_JimushoID As String = ""
    Private m_GetKomonsakiBumonInfo_NaibuID As Integer = -1
    Private m_GetBumonDataByBumonCode_DS As CmmZaiKomonsakiBumonInfoData = Nothing
    Private m_GetBumonDataByBumonCode_JimushoID As String = ""
    Private m_GetBumonDataByBumonCode_NaibuID As Integer = -1
    Private m_GetBumonDataByBumonCode_BumonCode As String = ""
    Private m_GetBumonDataByNaibuID_DS As CmmZaiKomonsakiBumonInfoData = Nothing
    Private m_GetBumonDataByNaibuID_JimushoID As String = ""
    Private m_GetBumonDataByNaibuID_NaibuID As Integer = -1
    Private m_GetBumonDataByNaibuID_BumonNaibuID As Integer = -1

    ''' <summary>
    ''' 会計制度部門の取得
    ''' </summary>
    ''' <param name="UserContext">UserDC</param>
    ''' <returns>部門情報</returns>
    Public Function GetKomonsakiBumonInfo(ByVal UserContext As UserContextData) As CmmZaiKomonsakiBumonInfoData
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmZaiKomonsakiBumonInfoDac
        Dim DS As CmmZaiKomonsakiBumonInfoData = DirectCast(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)

        Return DS
    End Function

    ''' <summary>
    ''' 会計制度部門の取得のDB接続回数を減らす処理
    ''' </summary>
    Public Function GetKomonsakiBumonInfoDBLess(ByVal UserContext As UserContextData) As CmmZaiKomonsakiBumonInfoData
        ' The cache holds one entry per method. Alternating between two clients therefore queries
        ' on every call, while repeated calls for the same client query only once.
        If m_GetKomonsakiBumonInfo_JimushoID <> UserContext.JimushoID OrElse m_GetKomonsakiBumonInfo_NaibuID <> UserContext.Komonsaki.NaibuID Then
            ' The keys are stored only after the query returns. If the query throws, both the old
            ' data set and the old keys stay in place.
            m_GetKomonsakiBumonInfo_DS = GetKomonsakiBumonInfo(UserContext)

            m_GetKomonsakiBumonInfo_JimushoID = UserContext.JimushoID
            m_GetKomonsakiBumonInfo_NaibuID = UserContext.Komonsaki.NaibuID
        End If

        ' The same data set object is handed to every caller that hits the cache, so a caller that
        ' edits it changes what later callers receive.
        Return m_GetKomonsakiBumonInfo_DS
    End Function

    ''' <summary>
    ''' 会計制度部門の取得(Level=0)
    ''' </summary>
    ''' <param name="UserContext">UserDC</param>
    ''' <returns>部門情報</returns>
    Public Function GetKomonsakiBumonInfo_Level0(ByVal UserContext As UserContextData) As CmmZaiKomonsakiBumonInfoData
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmZaiKomonsakiBumonInfoDac
        ' フレームワークIDX4で検索
        Dim DS As CmmZaiKomonsakiBumonInfoData = _
            DirectCast(dac.SelectInfoFwIdx4(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, _
                "0", Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)

        Return DS
    End Function

    ''' <summary>
    ''' BumonCodeから部門の情報を取得する　存在しない場合はNothingを返す
    ''' </summary>
    Public Function GetBumonDataByBumonCode(ByVal UserContext As UserContextData, ByVal BumonCode As String) As CmmZaiKomonsakiBumonInfoData
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmZaiKomonsakiBumonInfoDac

        Dim DS As CmmZaiKomonsakiBumonInfoData = DirectCast(dac.SelectInfoFwIdx1(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, BumonCode, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)

        ' An empty result is turned into Nothing, so callers must test for Nothing rather than for
        ' a row count.
        If DS.M_CmmZaiKomonsakiBumonInfo.Rows.Count = 0 Then
            DS = Nothing
            Return DS
        End If

        Return DS
    End Function

    ''' <summary>
    ''' BumonCodeから部門の情報を取得　DB接続回数をへらす　
    ''' </summary>
    Public Function GetBumonDataByBumonCodeDBLess(ByVal UserContext As UserContextData, ByVal BumonCode As String) As CmmZaiKomonsakiBumonInfoData
        If m_GetBumonDataByBumonCode_JimushoID <> UserContext.JimushoID OrElse _
            m_GetBumonDataByBumonCode_NaibuID <> UserContext.Komonsaki.NaibuID OrElse _
                m_GetBumonDataByBumonCode_BumonCode <> BumonCode Then

            ' A Nothing result for an unknown code is cached as well, so asking again for the same
            ' missing code does not query again.
            m_GetBumonDataByBumonCode_DS = GetBumonDataByBumonCode(UserContext, BumonCode)

            m_GetBumonDataByBumonCode_JimushoID = UserContext.JimushoID
            m_GetBumonDataByBumonCode_NaibuID = UserContext.Komonsaki.NaibuID
            m_GetBumonDataByBumonCode_BumonCode = BumonCode
        End If

        Return m_GetBumonDataByBumonCode_DS
    End Function

    ''' <summary>
    ''' LevelAllから部門の情報を取得する　存在しない場合はNothingを返す
    ''' </summary>
    Public Function GetBumonDataByNaibuID(ByVal UserContext As UserContextData, ByVal BumonNaibuID As Integer) As CmmZaiKomonsakiBumonInfoData

        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmZaiKomonsakiBumonInfoDac
        ' Uses the SelectInfo overload that adds BumonNaibuID as a third key, unlike the two-key
        ' call in GetKomonsakiBumonInfo.
        Dim DS As CmmZaiKomonsakiBumonInfoData = DirectCast(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, BumonNaibuID, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)

        If DS.M_CmmZaiKomonsakiBumonInfo.Rows.Count = 0 Then
            DS = Nothing
            Return DS
        End If

        Return DS

    End Function

    ''' <summary>
    ''' LevelAllから部門の情報を取得 DB接続回数をへらす処理
    ''' </summary>
    Public Function GetBumonDataByNaibuIDDBLess(ByVal UserContext As UserContextData, ByVal BumonNaibuID As Integer) As CmmZaiKomonsakiBumonInfoData
        If m_GetBumonDataByNaibuID_JimushoID <> UserContext.JimushoID OrElse _
            m_GetBumonDataByNaibuID_NaibuID <> UserContext.Komonsaki.NaibuID OrElse _
                m_GetBumonDataByNaibuID_BumonNaibuID <> BumonNaibuID Then

            ' As with the code lookup, a Nothing result for a missing BumonNaibuID is cached and
            ' returned on repeat calls with the same key.
            m_GetBumonDataByNaibuID_DS = GetBumonDataByNaibuID(UserContext, BumonNaibuID)

            m_GetBumonDataByNaibuID_JimushoID = UserContext.JimushoID
            m_GetBumonDataByNaibuID_NaibuID = UserContext.Komonsaki.NaibuID
            m_GetBumonDataByNaibuID_BumonNaibuID = BumonNaibuID
        End If

        Return m_GetBumonDataByNaibuID_DS

    End Function


End Class
