' Reads sub-account rows for the office and client in the user context and always returns them as
' ZaiHojoKamokuData. Three plain lookups each have a DBLess companion. The companion keeps the
' last result and the key values used to get it in instance fields, and calls the plain lookup
' again only when any key differs, so each instance holds one cached result per lookup kind. The
' two CF methods read a separate custom table and copy seven columns of each row into a new
' ZaiHojoKamokuData, giving callers the same shape as the standard table.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient

Public Class ZaiFwHojoKamokuLogic
    Inherits BusinessLogicBase

    Public Function GetHojoKamoku(ByVal UserContext As UserContextData) As ZaiHojoKamokuData
        Dim dac As New ZaiHojoKamokuDac
        Dim DS As ZaiHojoKamokuData
        ' The typed Nothing arguments select the overload that takes a connection and a
        ' transaction, but no caller connection or transaction is supplied.
        DS = dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CType(Nothing, SqlConnection), CType(Nothing, SqlTransaction))
        Return DS
    End Function

    ''' <summary>
    ''' Cache for GetHojoKamokuDBLess; the initial key values only mark that nothing has been
    ''' fetched yet.
    ''' </summary>
    Private m_GetHojoKamoku_DS As ZaiHojoKamokuData = Nothing
    Private m_GetHojoKamoku_JimushoID As String = ""
    Private m_GetHojoKamoku_NaibuID As Integer = -1
    Public Function GetHojoKamokuDBLess(ByVal UserContext As UserContextData) As ZaiHojoKamokuData
        ' A hit returns the same dataset object every time, so a caller's edits to it are seen by
        ' later callers, and database changes are not seen until the office or client changes.
        If m_GetHojoKamoku_JimushoID <> UserContext.JimushoID OrElse _
           m_GetHojoKamoku_NaibuID <> UserContext.Komonsaki.NaibuID Then

            ' The fetch runs before the keys are stored, so if GetHojoKamoku throws, the old keys
            ' stay and the next call queries again.
            m_GetHojoKamoku_DS = GetHojoKamoku(UserContext)
            m_GetHojoKamoku_JimushoID = UserContext.JimushoID
            m_GetHojoKamoku_NaibuID = UserContext.Komonsaki.NaibuID
        End If
        Return m_GetHojoKamoku_DS
    End Function

    'ビジネスロジック 補助科目処理
    Function GetCFHojoKamoku(ByVal usercontext As UserContextData) As ZaiHojoKamokuData
        Dim dac As New ZaiCFHojoKamokuDac

        Dim newds As ZaiCFHojoKamokuData
        newds = CType(dac.SelectInfo(usercontext.JimushoID, _
                                 usercontext.Komonsaki.NaibuID), ZaiCFHojoKamokuData)

        Dim newds3 As New ZaiHojoKamokuData
        Dim i_Row3 As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        ' An empty source gives an empty dataset, not Nothing; for example, three custom rows give
        ' three new rows with the same seven values.
        For count As Integer = 0 To newds.M_ZaiCFHojoKamoku.Rows.Count - 1
            i_Row3 = newds3.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow
            i_Row3.JimushoID = newds.M_ZaiCFHojoKamoku.Item(count).JimushoID
            i_Row3.NaibuID = newds.M_ZaiCFHojoKamoku.Item(count).NaibuID
            i_Row3.KamokuNaibuID = newds.M_ZaiCFHojoKamoku.Item(count).KamokuNaibuID
            i_Row3.HojoNaibuID = newds.M_ZaiCFHojoKamoku.Item(count).HojoNaibuID
            i_Row3.HojoCode = newds.M_ZaiCFHojoKamoku.Item(count).HojoCode
            i_Row3.HyojiName = newds.M_ZaiCFHojoKamoku.Item(count).HyojiName
            i_Row3.Furigana = newds.M_ZaiCFHojoKamoku.Item(count).Furigana

            newds3.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(i_Row3)
        Next

        Return newds3

    End Function

    ''' <summary>
    ''' Looks up one sub-account by account internal ID and code; when nothing matches it returns
    ''' Nothing instead of an empty dataset, so callers must check for Nothing.
    ''' </summary>
    Public Function GetHojoKamokuDataByHojoKamokuCode(ByVal UserContext As UserContextData, ByVal KamokuNaibuID As Integer, ByVal HojoCode As String) As ZaiHojoKamokuData
        Dim dac As New ZaiHojoKamokuDac
        Dim DS As ZaiHojoKamokuData
        DS = dac.SelectInfoFwIdx1(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuNaibuID, HojoCode, Nothing, Nothing)

        If DS.M_ZaiHojoKamoku.Rows.Count = 0 Then
            DS = Nothing
            Return DS
        End If

        Return DS
    End Function

    Private m_GetHojoKamokuDataByHojoKamokuCode_DS As ZaiHojoKamokuData = Nothing
    Private m_GetHojoKamokuDataByHojoKamokuCode_JimushoID As String = ""
    Private m_GetHojoKamokuDataByHojoKamokuCode_NaibuID As Integer = -1
    Private m_GetHojoKamokuDataByHojoKamokuCode_KamokuNaibuID As Integer = -1
    Private m_GetHojoKamokuDataByHojoKamokuCode_HojoCode As String = ""
    ''' <summary>
    ''' The cache is keyed on all four values, and a Nothing result is cached as well, so repeating
    ''' a lookup that found nothing does not query again.
    ''' </summary>
    Public Function GetHojoKamokuDataByHojoKamokuCodeDBLess(ByVal UserContext As UserContextData, ByVal KamokuNaibuID As Integer, ByVal HojoCode As String) As ZaiHojoKamokuData
        If m_GetHojoKamokuDataByHojoKamokuCode_JimushoID <> UserContext.JimushoID OrElse _
           m_GetHojoKamokuDataByHojoKamokuCode_NaibuID <> UserContext.Komonsaki.NaibuID OrElse _
           m_GetHojoKamokuDataByHojoKamokuCode_KamokuNaibuID <> KamokuNaibuID OrElse _
           m_GetHojoKamokuDataByHojoKamokuCode_HojoCode <> HojoCode Then

            m_GetHojoKamokuDataByHojoKamokuCode_DS = GetHojoKamokuDataByHojoKamokuCode(UserContext, KamokuNaibuID, HojoCode)
            m_GetHojoKamokuDataByHojoKamokuCode_JimushoID = UserContext.JimushoID
            m_GetHojoKamokuDataByHojoKamokuCode_NaibuID = UserContext.Komonsaki.NaibuID
            m_GetHojoKamokuDataByHojoKamokuCode_KamokuNaibuID = KamokuNaibuID
            m_GetHojoKamokuDataByHojoKamokuCode_HojoCode = HojoCode
        End If
        Return m_GetHojoKamokuDataByHojoKamokuCode_DS
    End Function

    ''' <summary>
    ''' Same lookup as the code variant but keyed by the sub-account's internal ID; it also returns
    ''' Nothing when no row matches.
    ''' </summary>
    Public Function GetHojoKamokuDataByNaibuID(ByVal UserContext As UserContextData, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer) As ZaiHojoKamokuData
        Dim dac As New ZaiHojoKamokuDac
        Dim DS As ZaiHojoKamokuData
        DS = dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuNaibuID, HojoNaibuID, CType(Nothing, SqlConnection), CType(Nothing, SqlTransaction))

        If DS.M_ZaiHojoKamoku.Rows.Count = 0 Then
            DS = Nothing
            Return DS
        End If

        Return DS
    End Function

    Private m_GetHojoKamokuDataByNaibuID_DS As ZaiHojoKamokuData = Nothing
    Private m_GetHojoKamokuDataByNaibuID_JimushoID As String = ""
    Private m_GetHojoKamokuDataByNaibuID_NaibuID As Integer = -1
    Private m_GetHojoKamokuDataByNaibuID_KamokuNaibuID As Integer = -1
    Private m_GetHojoKamokuDataByNaibuID_HojoNaibuID As Integer = -1
    ''' <summary>
    ''' Same caching scheme as the code lookup, keyed on office, client, account internal ID and
    ''' sub-account internal ID.
    ''' </summary>
    Public Function GetHojoKamokuDataByNaibuIDDBLess(ByVal UserContext As UserContextData, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer) As ZaiHojoKamokuData
        If m_GetHojoKamokuDataByNaibuID_JimushoID <> UserContext.JimushoID OrElse _
           m_GetHojoKamokuDataByNaibuID_NaibuID <> UserContext.Komonsaki.NaibuID OrElse _
           m_GetHojoKamokuDataByNaibuID_KamokuNaibuID <> KamokuNaibuID OrElse _
           m_GetHojoKamokuDataByNaibuID_HojoNaibuID <> HojoNaibuID Then

            m_GetHojoKamokuDataByNaibuID_DS = GetHojoKamokuDataByNaibuID(UserContext, KamokuNaibuID, HojoNaibuID)
            m_GetHojoKamokuDataByNaibuID_JimushoID = UserContext.JimushoID
            m_GetHojoKamokuDataByNaibuID_NaibuID = UserContext.Komonsaki.NaibuID
            m_GetHojoKamokuDataByNaibuID_KamokuNaibuID = KamokuNaibuID
            m_GetHojoKamokuDataByNaibuID_HojoNaibuID = HojoNaibuID
        End If
        Return m_GetHojoKamokuDataByNaibuID_DS
    End Function

    'SpaceHojoShiyoKbnを元に補助科目データを取得するメソッド
    '作成開始／2019.03.04
    Public Function GetHojoKamokuDataBySpaceHojoShiyoKbn(ByVal UserContext As UserContextData) As ZaiHojoKamokuData

        Dim dac As New ZaiHojoKamokuDac
        Dim DS As ZaiHojoKamokuData
        ' Unlike the single-row lookups, an empty result is returned as is, not turned into
        ' Nothing.
        DS = dac.SelectInfoSpaceHojoShiyoKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, CType(Nothing, SqlConnection), CType(Nothing, SqlTransaction))

        Return DS

    End Function

    '補助科目カスタムデータの取得処理
    '作成開始／2019.03.04
    Function GetCFHojoKamokuDataBySpaceHojoShiyoKbn(ByVal UserContext As UserContextData) _
                                                    As ZaiHojoKamokuData

        Dim CFdac As New ZaiCFHojoKamokuDac

        Dim CFds As ZaiCFHojoKamokuData
        ' The result is cast to ZaiCFHojoKamokuData because the copy loop reads its typed
        ' M_ZaiCFHojoKamoku table.
        CFds = CType(CFdac.SelectInfoSpaceHojoShiyoKbn(UserContext.JimushoID, _
                                 UserContext.Komonsaki.NaibuID, Nothing, Nothing), ZaiCFHojoKamokuData)

        Dim CFHojods As New ZaiHojoKamokuData
        Dim i_Row3 As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        ' Copies the same seven columns as GetCFHojoKamoku; columns not listed keep the new row's
        ' defaults.
        For count As Integer = 0 To CFds.M_ZaiCFHojoKamoku.Rows.Count - 1
            i_Row3 = CFHojods.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow
            i_Row3.JimushoID = CFds.M_ZaiCFHojoKamoku.Item(count).JimushoID
            i_Row3.NaibuID = CFds.M_ZaiCFHojoKamoku.Item(count).NaibuID
            i_Row3.KamokuNaibuID = CFds.M_ZaiCFHojoKamoku.Item(count).KamokuNaibuID
            i_Row3.HojoNaibuID = CFds.M_ZaiCFHojoKamoku.Item(count).HojoNaibuID
            i_Row3.HojoCode = CFds.M_ZaiCFHojoKamoku.Item(count).HojoCode
            i_Row3.HyojiName = CFds.M_ZaiCFHojoKamoku.Item(count).HyojiName
            i_Row3.Furigana = CFds.M_ZaiCFHojoKamoku.Item(count).Furigana

            CFHojods.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(i_Row3)
        Next

        Return CFHojods

    End Function

End Class
