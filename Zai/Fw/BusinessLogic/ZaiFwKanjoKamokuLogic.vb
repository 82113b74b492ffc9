' Reads account-subject (勘定科目) rows for the office and client taken from the user context
' (JimushoID and Komonsaki.NaibuID) through Dac classes, and writes guide display flags back. Each
' keyed lookup turns an empty result into Nothing, while the full-list methods return the dataset
' even when it is empty. Three DBLess methods wrap a plain lookup with a one-entry memo kept in
' instance fields: the last result and the keys it was fetched for, with a fresh query only when
' any key differs. The memo belongs to the instance, so it is reused only across calls on the same
' logic object.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 最終更新日:2012/02/08
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("11.0.0")> _
Public Class ZaiFwKanjoKamokuLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "勘定科目 対策シングルトン関数作成　2012/02/08 code Start"
    ''' <summary>
    ''' Last dataset returned by GetKanjoKamokuDBLess. Callers receive this same object, so any
    ''' edits a caller makes to it are seen by later calls with the same keys.
    ''' </summary>
    Private m_GetKanjoKamoku_DS As ZaiKanjoKamokuData = Nothing
    ''' <summary>
    ''' Office and client keys that the cached dataset above was fetched for; they are compared with
    ''' the context on each DBLess call.
    ''' </summary>
    Private m_GetKanjoKamoku_JimushoID As String = ""
    Private m_GetKanjoKamoku_NaibuID As Integer = -1

    ''' <summary>
    ''' Last result of GetKamokuDataByKamokuCodeDBLess. It can be Nothing when no row matched, and a
    ''' cached Nothing is returned again for the same keys without a new query.
    ''' </summary>
    Private m_GetKamokuDataByKamokuCode_DS As ZaiKanjoKamokuData = Nothing
    Private m_GetKamokuDataByKamokuCode_JimushoID As String = ""
    Private m_GetKamokuDataByKamokuCode_NaibuID As Integer = -1
    ''' <summary>
    ''' Subject code that the cached result was fetched for; all three keys must match for the cache
    ''' to be reused.
    ''' </summary>
    Private m_GetKamokuDataByKamokuCode_KamokuCode As Integer = -1

    ''' <summary>
    ''' Last result of GetKamokuDataByNaibuIDDBLess, kept with the three keys below; like the
    ''' code-keyed cache, it may hold Nothing.
    ''' </summary>
    Private m_GetKamokuDataByNaibuID_DS As ZaiKanjoKamokuData = Nothing
    Private m_GetKamokuDataByNaibuID_JimushoID As String = ""
    Private m_GetKamokuDataByNaibuID_NaibuID As Integer = -1
    Private m_GetKamokuDataByNaibuID_KamokuNaibuID As Integer = -1

#End Region

    ''' <summary>
    ''' 勘定科目用のデータを取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKanjoKamoku(ByVal UserContext As Framework.Data.UserContextData) As ZaiKanjoKamokuData

        ' Fetches every subject row of the context's office and client with no subject filter; an
        ' empty table is returned as is, not as Nothing.
        Dim ZaiKanjoKamokuDac As New ZaiKanjoKamokuDac
        Return ZaiKanjoKamokuDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

    ''' <summary>
    ''' 勘定科目用のデータを取得します。（取得したデータはメンバーに保存し、次回処理時の抽出条件が同一の場合はＤＢアクセスしない）
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKanjoKamokuDBLess(ByVal UserContext As Framework.Data.UserContextData) As ZaiKanjoKamokuData

        ' A query runs when either key differs from the stored ones. Example: calls with (office
        ' A, client 5), then (A, 5), then (A, 6) query, reuse the stored dataset, then query
        ' again, and the last result replaces the stored dataset.
        If m_GetKanjoKamoku_JimushoID <> UserContext.JimushoID OrElse _
           m_GetKanjoKamoku_NaibuID <> UserContext.Komonsaki.NaibuID Then

            ' The keys are stored only after the fetch returns, so if GetKanjoKamoku throws, the
            ' old dataset and its keys stay paired.
            m_GetKanjoKamoku_DS = Me.GetKanjoKamoku(UserContext)
            m_GetKanjoKamoku_JimushoID = UserContext.JimushoID
            m_GetKanjoKamoku_NaibuID = UserContext.Komonsaki.NaibuID

        End If

        Return m_GetKanjoKamoku_DS

    End Function

    ''' <summary>
    ''' 共通を日計表用の勘定科目のデータに変換します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCFKanjoKamoku(ByVal UserContext As Framework.Data.UserContextData) As ZaiKanjoKamokuData

        ' Builds a list in the ordinary subject dataset type from the daily-report (日計表) subject
        ' table, so the result has the same type as GetKanjoKamoku's.
        Dim ZaiCFKanjoKamokuDac As New ZaiCFKanjoKamokuDac
        Dim ZaiCFKanjoKamoku As ZaiCFKanjoKamokuData
        Dim ZaiKanjoKamoku As New ZaiKanjoKamokuData
        ZaiCFKanjoKamoku = ZaiCFKanjoKamokuDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Copies each source row, in order, into a new row. Only the sixteen listed columns are
        ' copied, and any other target column keeps its default. Example: three source rows give
        ' three target rows, and no source rows give an empty dataset, not Nothing.
        For i As Integer = 0 To ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku.Rows.Count - 1
            Dim Zai_R As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            ' The row is created from the target table so it carries that table's schema, but it
            ' is not part of the table until the Add call after the copies.
            Zai_R = ZaiKanjoKamoku.M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow
            Zai_R.JimushoID = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).JimushoID
            Zai_R.NaibuID = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).NaibuID
            Zai_R.KamokuNaibuID = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).KamokuNaibuID
            Zai_R.ShiyoKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).ShiyoKbn
            Zai_R.KamokuCode = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).KamokuCode
            Zai_R.KamokuCodeChar = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).KamokuCodeChar
            Zai_R.HyojiName = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).HyojiName
            Zai_R.Furigana = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).Furigana
            Zai_R.YosoKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).YosoKbn
            Zai_R.KariKashiKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).KariKashiKbn
            Zai_R.BSPLKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).BSPLKbn
            Zai_R.TotalSeifuKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).TotalSeifuKbn
            Zai_R.HojoShiyoKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).HojoShiyoKbn
            Zai_R.SpaceHojoShiyoKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).SpaceHojoShiyoKbn
            Zai_R.GuideDispKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).GuideDispKbn
            Zai_R.ShuyoChangeKbn = ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(i).ShuyoChangeKbn
            ZaiKanjoKamoku.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(Zai_R)
        Next

        Return ZaiKanjoKamoku
    End Function

    ''' <summary>
    ''' 勘定科目コードをキーにしてデータを取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuCode"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuDataByKamokuCode(ByVal UserContext As Framework.Data.UserContextData, ByVal KamokuCode As Integer) As ZaiKanjoKamokuData

        Dim ZaiKanjoKamokuDac As New ZaiKanjoKamokuDac
        Dim ZaiKanjoKamoku As ZaiKanjoKamokuData

        ZaiKanjoKamoku = ZaiKanjoKamokuDac.SelectInfoFwKamokuCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuCode, Nothing, Nothing, 0)

        ' A missing code is returned as Nothing, so callers must check for Nothing rather than a
        ' zero row count.
        If ZaiKanjoKamoku.M_ZaiKanjoKamoku.Rows.Count = 0 Then
            ZaiKanjoKamoku = Nothing
            Return ZaiKanjoKamoku
        End If

        Return ZaiKanjoKamoku

    End Function

    ''' <summary>
    ''' 勘定科目コードをキーにしてデータを取得します
    ''' （取得したデータはメンバーに保存し、次回処理時の抽出条件が同一の場合はＤＢアクセスしない）
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuCode"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuDataByKamokuCodeDBLess(ByVal UserContext As Framework.Data.UserContextData, ByVal KamokuCode As Integer) As ZaiKanjoKamokuData

        ' Uses the same memo scheme as GetKanjoKamokuDBLess, with the subject code as a third key;
        ' changing only KamokuCode, say from 100 to 101, forces a new query.
        If m_GetKamokuDataByKamokuCode_JimushoID <> UserContext.JimushoID OrElse _
           m_GetKamokuDataByKamokuCode_NaibuID <> UserContext.Komonsaki.NaibuID OrElse _
           m_GetKamokuDataByKamokuCode_KamokuCode <> KamokuCode Then

            m_GetKamokuDataByKamokuCode_DS = Me.GetKamokuDataByKamokuCode(UserContext, KamokuCode)
            m_GetKamokuDataByKamokuCode_JimushoID = UserContext.JimushoID
            m_GetKamokuDataByKamokuCode_NaibuID = UserContext.Komonsaki.NaibuID
            m_GetKamokuDataByKamokuCode_KamokuCode = KamokuCode

        End If

        Return m_GetKamokuDataByKamokuCode_DS

    End Function

    ''' <summary>
    ''' 内部ID(KamokuNaibuID)をキーにしてデータを取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuDataByNaibuID(ByVal UserContext As Framework.Data.UserContextData, ByVal KamokuNaibuID As Integer) As ZaiKanjoKamokuData

        Dim ZaiKanjoKamokuDac As New ZaiKanjoKamokuDac
        Dim ZaiKanjoKamoku As ZaiKanjoKamokuData

        ' Same SelectInfo as GetKanjoKamoku, with the internal subject ID added to narrow the
        ' result to that subject.
        ZaiKanjoKamoku = ZaiKanjoKamokuDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuNaibuID, Nothing, Nothing, 0)

        If ZaiKanjoKamoku.M_ZaiKanjoKamoku.Rows.Count = 0 Then
            ZaiKanjoKamoku = Nothing
            Return ZaiKanjoKamoku
        End If

        Return ZaiKanjoKamoku

    End Function

    ''' <summary>
    ''' 内部ID(KamokuNaibuID)をキーにしてデータを取得します
    ''' （取得したデータはメンバーに保存し、次回処理時の抽出条件が同一の場合はＤＢアクセスしない）
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuDataByNaibuIDDBLess(ByVal UserContext As Framework.Data.UserContextData, ByVal KamokuNaibuID As Integer) As ZaiKanjoKamokuData

        ' Checks the memo on office, client and internal subject ID. A miss replaces the single
        ' stored entry, so alternating between two IDs queries every time.
        If m_GetKamokuDataByNaibuID_JimushoID <> UserContext.JimushoID OrElse _
           m_GetKamokuDataByNaibuID_NaibuID <> UserContext.Komonsaki.NaibuID OrElse _
           m_GetKamokuDataByNaibuID_KamokuNaibuID <> KamokuNaibuID Then

            m_GetKamokuDataByNaibuID_DS = Me.GetKamokuDataByNaibuID(UserContext, KamokuNaibuID)
            m_GetKamokuDataByNaibuID_JimushoID = UserContext.JimushoID
            m_GetKamokuDataByNaibuID_NaibuID = UserContext.Komonsaki.NaibuID
            m_GetKamokuDataByNaibuID_KamokuNaibuID = KamokuNaibuID

        End If

        Return m_GetKamokuDataByNaibuID_DS

    End Function

    ''' <summary>
    ''' 日計表用科目データを取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCFKamokuDataByNaibuID(ByVal UserContext As Framework.Data.UserContextData, ByVal KamokuNaibuID As Integer) As ZaiCFKanjoKamokuData

        ' Looks up one daily-report subject by internal ID and returns it in its own data type,
        ' without the conversion GetCFKanjoKamoku does and without caching; no match gives
        ' Nothing.
        Dim ZaiCFKanjoKamokuDac As New ZaiCFKanjoKamokuDac
        Dim ZaiCFKanjoKamoku As ZaiCFKanjoKamokuData

        ZaiCFKanjoKamoku = ZaiCFKanjoKamokuDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KamokuNaibuID, Nothing, Nothing, 0)

        If ZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku.Rows.Count = 0 Then
            ZaiCFKanjoKamoku = Nothing
            Return ZaiCFKanjoKamoku
        End If

        Return ZaiCFKanjoKamoku

    End Function

    ''' <summary>
    ''' 使用区分をキーにしてデータを取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ShiyoKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuDataByShiyoKbn(ByVal UserContext As Framework.Data.UserContextData, ByVal ShiyoKbn As Integer) As ZaiKanjoKamokuData
        Dim ZaiKanjoKamokuDac As New ZaiKanjoKamokuDac
        Dim ZaiKanjoKamoku As ZaiKanjoKamokuData

        ' Filters by use category (使用区分); no match returns Nothing directly.
        ZaiKanjoKamoku = ZaiKanjoKamokuDac.SelectInfoShiyoKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, ShiyoKbn, Nothing, Nothing, 0)

        If ZaiKanjoKamoku.M_ZaiKanjoKamoku.Rows.Count = 0 Then
            Return Nothing
        End If

        Return ZaiKanjoKamoku
    End Function

    ''' <summary>
    ''' 勘定科目情報を取得します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuDataByYosoShikibetsuID(ByVal userContext As Framework.Data.UserContextData, ByVal yosoShikibetsuID As String) As ZaiKanjoKamokuData
        Dim dac As New ZaiKanjoKamokuDac
        Dim Data As ZaiKanjoKamokuData
        ' Looks up subjects by yosoShikibetsuID within the office and client; an empty result
        ' becomes Nothing.
        Data = dac.SelectInfoByYosoShikibetsuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, yosoShikibetsuID, Nothing, Nothing, 0)
        If Data.M_ZaiKanjoKamoku.Rows.Count = 0 Then
            Return Nothing
        End If
        Return Data
    End Function


    ''' <summary>
    ''' ガイド表示区分を更新します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KanjoKamokuDS"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function UpdateGuideDispKbn(ByVal UserContext As Framework.Data.UserContextData, ByVal KanjoKamokuDS As ZaiKanjoKamokuData) As Integer

        Dim ZaiKanjoKamokuDac As New ZaiKanjoKamokuDac

        ' This is the caller's own dataset, not a copy, so the row-state filter and the
        ' AcceptChanges below change the caller's data.
        Dim ZaiKanjoKamoku As ZaiKanjoKamokuData = KanjoKamokuDS
        Dim dsUpdateZaiKanjoKamoku As New DataSet

        ' Limits the default view to rows modified since the last AcceptChanges, showing their
        ' current values; added and deleted rows are left out and not sent.
        ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView.RowStateFilter = DataViewRowState.ModifiedCurrent

        ' Builds a separate narrow table with only the three key columns, GuideDispKbn and the
        ' last-update columns, so no other edited column of a modified row is sent by this update.
        dsUpdateZaiKanjoKamoku.Tables.Add("M_ZaiKanjoKamoku")
        dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns.Add("JimushoID", GetType(String))
        dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns.Add("NaibuID", GetType(Integer))
        dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns.Add("KamokuNaibuID", GetType(Integer))
        dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns.Add("GuideDispKbn", GetType(String))
        dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns.Add("LastUpdateUserID", GetType(String))
        dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns.Add("LastUpdateTime", GetType(DateTime))
        ' The key is JimushoID, NaibuID and KamokuNaibuID; two modified rows with the same three
        ' values would make Rows.Add throw.
        dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").PrimaryKey = _
        New DataColumn() _
        {dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns("JimushoID"), dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns("NaibuID"), dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Columns("KamokuNaibuID")}

        Dim NewR As DataRow
        ' Copies each modified row. Example: of ten rows, two with a changed GuideDispKbn yield
        ' two rows to send, and with no modified rows the table stays empty. LastUpdateUserID and
        ' LastUpdateTime come from the caller's rows; this method does not set them.
        For i As Integer = 0 To ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView.Count - 1
            NewR = dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").NewRow()
            NewR("JimushoID") = ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView(i)("JimushoID")
            NewR("NaibuID") = ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView(i)("NaibuID")
            NewR("KamokuNaibuID") = ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView(i)("KamokuNaibuID")
            NewR("GuideDispKbn") = ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView(i)("GuideDispKbn")
            NewR("LastUpdateUserID") = ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView(i)("LastUpdateUserID")
            NewR("LastUpdateTime") = ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView(i)("LastUpdateTime")
            dsUpdateZaiKanjoKamoku.Tables("M_ZaiKanjoKamoku").Rows.Add(NewR)
        Next
        ' Restores the view to all current rows for later readers; if a copy above throws, this
        ' line is skipped and the view stays filtered.
        ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView.RowStateFilter = DataViewRowState.CurrentRows

        ' The value from UpdateInfo is returned unchanged.
        Dim Result As Integer = ZaiKanjoKamokuDac.UpdateInfo(dsUpdateZaiKanjoKamoku, Nothing, Nothing, 0, "")

        ' AcceptChanges runs after UpdateInfo. If UpdateInfo throws, the caller's rows stay
        ' modified, so calling again with the same dataset sends them again.
        ZaiKanjoKamoku.AcceptChanges()

        Return Result

    End Function

    ''' <summary>
    ''' 資金前払金用の名称を取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="YosoShikibetsuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetYosoShikibetsuData(ByVal UserContext As Framework.Data.UserContextData, ByVal YosoShikibetsuID As String) As ZaiYosoShikibetsuData

        Dim ZaiYosoShikibetsuDac As New ZaiYosoShikibetsuDac
        ' Unlike the other queries here, this passes only JimushoID and the ID, not the client
        ' NaibuID, and returns the result as is, empty or not.
        Return ZaiYosoShikibetsuDac.SelectInfoByKamoku(UserContext.JimushoID, YosoShikibetsuID, Nothing, Nothing, 0)

    End Function

End Class
