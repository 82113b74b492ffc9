' Reads and saves the per-report margin print settings for trademark and timestamp output, and
' reads and replaces the office and client mark images. GetRangaiSettei builds an untyped
' MarginData table with one row per report in FwkPrintShijiLogic's report list. Each row is filled
' from the M_ZaiOutputMargin row with the same class name, or with defaults when there is none.
' SetMarginData reads a table of that same shape and writes it back by deleting and re-inserting
' each class name. The image setters likewise delete and then insert, and every method keys its
' data access on JimushoID and the client NaibuID from the user context.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 欄外設定ロジック
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwRangaiSetteiLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 欄外設定情報を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>欄外設定情報</returns>
    ''' <remarks></remarks>
    Public Function GetRangaiSettei(ByVal userContext As UserContextData, _
                                    ByVal GroupCode As ArrayList) As DataSet
        ' The result is a plain DataSet rather than the typed margin data, so it can carry each
        ' report's form name alongside its settings.
        Dim dtRangaiSettei As DataSet
        dtRangaiSettei = New DataSet()
        ' テーブルを作成
        dtRangaiSettei.Tables.Add("MarginData")

        ' Every column except FormName is read back by SetMarginData under the same name. Renaming
        ' a column here breaks that round trip.
        dtRangaiSettei.Tables("MarginData").Columns.Add("ClassName", GetType(String))
        dtRangaiSettei.Tables("MarginData").Columns.Add("FormName", GetType(String))
        dtRangaiSettei.Tables("MarginData").Columns.Add("TrademarkOutputKbn", GetType(Boolean))
        dtRangaiSettei.Tables("MarginData").Columns.Add("TrademarkKbn", GetType(String))
        dtRangaiSettei.Tables("MarginData").Columns.Add("TrademarkPosKbn", GetType(String))
        dtRangaiSettei.Tables("MarginData").Columns.Add("TimeStampOutputKbn", GetType(Boolean))
        dtRangaiSettei.Tables("MarginData").Columns.Add("TimeStampPosKbn", GetType(String))

        ' 帳票一覧情報を取得する
        Dim FwkPrintShiji As New FwkPrintShijiLogic
        ' The report list is limited to the given GroupCode values. Its ReportList table drives
        ' the loop below, so a report with no stored setting still gets a row.
        Dim ReportList As DataSet = FwkPrintShiji.GetReportList(userContext, GroupCode).ReportList
        ' 欄外設定情報を取得
        Dim rangaiSetteiData As New ZaiOutputMarginData
        ' All margin settings for the office and client are loaded once and then filtered in
        ' memory for each report, rather than queried once per report.
        Dim rangaiSetteiDac As New ZaiOutputMarginDac
        ' 欄外設定情報を取得する
        rangaiSetteiData = CType(rangaiSetteiDac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputMarginData)
        ' 帳票一覧テーブル毎にループする
        Dim Flag As Boolean
        ' Flag records whether a stored setting was found for the current report. It is reset at
        ' the start of each iteration.
        For Each ReportListRow As DataRow In ReportList.Tables("ReportList").Rows
            Flag = False
            ' An empty settings table skips the lookup, so every report falls through to the
            ' default row.
            If rangaiSetteiData.M_ZaiOutputMargin.Rows.Count <> 0 Then
                Dim MRangai() As ZaiOutputMarginData.M_ZaiOutputMarginRow
                ' The report list's ClassName1 column, run through NullReplace.NStr, is matched
                ' against the ClassName column of the stored settings.
                MRangai = CType( _
                            rangaiSetteiData.M_ZaiOutputMargin.Select( _
                                "ClassName='" & _
                                NullReplace.NStr( _
                                    ReportListRow("ClassName1")) & _
                                "'"), ZaiOutputMarginData.M_ZaiOutputMarginRow())
                ' A non-zero Length converts to True. When several rows match, only the first one
                ' is used.
                If MRangai.Length Then

                    Dim nDataRow As DataRow = dtRangaiSettei.Tables("MarginData").NewRow()
                    nDataRow("ClassName") = NullReplace.NStr(ReportListRow("ClassName1"))
                    nDataRow("FormName") = NullReplace.NStr(ReportListRow("FormName"))
                    nDataRow("TrademarkOutputKbn") = MRangai(0).NTrademarkOutputKbn
                    nDataRow("TrademarkKbn") = MRangai(0).NTrademarkKbn
                    nDataRow("TrademarkPosKbn") = MRangai(0).NTrademarkPosKbn
                    nDataRow("TimeStampOutputKbn") = MRangai(0).NTimeStampOutputKbn
                    nDataRow("TimeStampPosKbn") = MRangai(0).NTimeStampPosKbn
                    dtRangaiSettei.Tables("MarginData").Rows.Add(nDataRow)
                    Flag = True
                End If
            End If
            ' A report without a stored setting gets both output flags False and empty kind and
            ' position codes. Because each iteration adds exactly one row, the result has one row
            ' per report, in report-list order.
            If Not Flag Then
                Dim nDataRow As DataRow = dtRangaiSettei.Tables("MarginData").NewRow()
                nDataRow("ClassName") = NullReplace.NStr(ReportListRow("ClassName1"))
                nDataRow("FormName") = NullReplace.NStr(ReportListRow("FormName"))
                nDataRow("TrademarkOutputKbn") = False
                nDataRow("TrademarkKbn") = String.Empty
                nDataRow("TrademarkPosKbn") = String.Empty
                nDataRow("TimeStampOutputKbn") = False
                nDataRow("TimeStampPosKbn") = String.Empty
                dtRangaiSettei.Tables("MarginData").Rows.Add(nDataRow)
            End If
        Next
        Return dtRangaiSettei
    End Function
    ''' <summary>
    ''' 帳票単体の欄外情報の取得を行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="ClassName">クラス名(frmを除く)</param>
    ''' <returns>欄外設定情報</returns>
    ''' <remarks></remarks>
    Public Function GetOneMarginData(ByVal userContext As UserContextData, _
                                     ByVal ClassName As String) As ZaiOutputMarginData
        ' Unlike GetRangaiSettei, the class name is passed to SelectInfo, so only that report's
        ' settings are fetched. The typed data is returned as is, and no default row is added when
        ' nothing matches.
        Dim rangaiSetteiDac As New ZaiOutputMarginDac
        Dim rangaiSetteiData As ZaiOutputMarginData
        ' 欄外設定情報を取得する
        rangaiSetteiData = CType(rangaiSetteiDac.SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, ClassName, Nothing, Nothing, 0), ZaiOutputMarginData)
        Return rangaiSetteiData
    End Function
    ''' <summary>
    ''' 欄外設定情報を設定します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="setData">設定情報</param>
    ''' <remarks></remarks>
    Public Sub SetMarginData(ByVal userContext As UserContextData, _
                             ByVal setData As DataSet)
        Dim rangaiSetteiDac As ZaiOutputMarginDac
        ' The office, client, user and a single timestamp are captured before the loop, so every
        ' row saved in one call carries the same last-update values.
        Dim JimushoID As String = userContext.JimushoID
        Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim LastUpdateUserID As String = userContext.User.UserID
        Dim LastUpdateTime As System.DateTime = System.DateTime.Now
        rangaiSetteiDac = New ZaiOutputMarginDac
        Dim rangaiSetteiData As ZaiOutputMarginData
        rangaiSetteiData = New ZaiOutputMarginData
        Dim rangaiSetteiRow As ZaiOutputMarginData.M_ZaiOutputMarginRow
        ' Each input row needs non-null values in all six columns read below, because CType fails
        ' on DBNull for both String and Boolean.
        For Each SetRangaiSetteiRow As DataRow In setData.Tables("MarginData").Rows
            rangaiSetteiRow = rangaiSetteiData.M_ZaiOutputMargin.NewM_ZaiOutputMarginRow
            rangaiSetteiRow.JimushoID = JimushoID
            rangaiSetteiRow.NaibuID = NaibuID
            rangaiSetteiRow.ClassName = CType(SetRangaiSetteiRow("ClassName"), String)
            rangaiSetteiRow.TrademarkOutputKbn = CType(SetRangaiSetteiRow("TrademarkOutputKbn"), Boolean)
            rangaiSetteiRow.TrademarkKbn = CType(SetRangaiSetteiRow("TrademarkKbn"), String)
            rangaiSetteiRow.TrademarkPosKbn = CType(SetRangaiSetteiRow("TrademarkPosKbn"), String)
            rangaiSetteiRow.TimeStampOutputKbn = CType(SetRangaiSetteiRow("TimeStampOutputKbn"), Boolean)
            rangaiSetteiRow.TimeStampPosKbn = CType(SetRangaiSetteiRow("TimeStampPosKbn"), String)
            rangaiSetteiRow.LastUpdateUserID = LastUpdateUserID
            rangaiSetteiRow.LastUpdateTime = LastUpdateTime
            rangaiSetteiData.M_ZaiOutputMargin.AddM_ZaiOutputMarginRow(rangaiSetteiRow)
            ' The stored setting for this class name is deleted right away, while the new row only
            ' accumulates in memory until the single insert after the loop.
            rangaiSetteiDac.DeleteInfo( _
                                        JimushoID, _
                                        NaibuID, _
                                        CType(SetRangaiSetteiRow("ClassName"), String), Nothing, Nothing, 0)
        Next
        ' One InsertInfo call writes every queued row. With an empty MarginData table, nothing is
        ' deleted and the insert receives an empty table.
        rangaiSetteiDac.InsertInfo(rangaiSetteiData, Nothing, Nothing, 0, "")
    End Sub

    ''' <summary>
    ''' 所標データを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>欄外設定情報</returns>
    ''' <remarks></remarks>
    Public Function GetJimushoShohyo(ByVal userContext As UserContextData) As CmmJimushoShohyoData
        ' The office mark data for the current office and client is returned as the data-access
        ' object produces it.
        Dim JimushoShohyoDac As New CmmJimushoShohyoDac
        Dim JimushoShohyoData As CmmJimushoShohyoData
        JimushoShohyoData = CType(JimushoShohyoDac.SelectInfo( _
            userContext.JimushoID, _
                userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmJimushoShohyoData)
        Return JimushoShohyoData
    End Function
    ''' <summary>
    ''' 所標データを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>欄外設定情報</returns>
    ''' <remarks></remarks>
    Public Function GetKomonsakiShohyo(ByVal userContext As UserContextData) As CmmKomonsakiShohyoData
        ' Same lookup as GetJimushoShohyo, but for the client mark, using the client-side
        ' data-access object.
        Dim KomonsakiShohyoDac As New CmmKomonsakiShohyoDac
        Dim KomonsakiShohyoData As CmmKomonsakiShohyoData
        KomonsakiShohyoData = CType(KomonsakiShohyoDac.SelectInfo( _
            userContext.JimushoID, _
                userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiShohyoData)
        Return KomonsakiShohyoData
    End Function
    ''' <summary>
    ''' 所標画像情報を設定します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="image">所標データ</param>
    ''' <remarks></remarks>
    Public Sub SetJimushoShohyo(ByVal userContext As UserContextData, ByVal image As Byte())
        Dim JimushoID As String = userContext.JimushoID
        Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim Data As CmmJimushoShohyoData
        Dim DataRow As CmmJimushoShohyoData.M_CmmJimushoShohyoRow

        Data = New CmmJimushoShohyoData

        ' A single new row holds the image bytes along with the update user and time.
        DataRow = Data.M_CmmJimushoShohyo.NewM_CmmJimushoShohyoRow()
        DataRow.JimushoID = JimushoID
        DataRow.ShohyoImage = image
        DataRow.LastUpdateUserID = userContext.User.UserID
        DataRow.LastUpdateTime = System.DateTime.Now

        Data.M_CmmJimushoShohyo.AddM_CmmJimushoShohyoRow(DataRow)

        Dim Dac As New CmmJimushoShohyoDac
        ' Deleting before inserting replaces the stored office mark. The delete is keyed by
        ' JimushoID and NaibuID.
        Dac.DeleteInfo(JimushoID, NaibuID, Nothing, Nothing, 0)
        Dac.InsertInfo(Data, Nothing, Nothing, 0, "")
    End Sub
    ''' <summary>
    ''' 所標画像情報を設定します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="image">所標データ</param>
    ''' <remarks></remarks>
    Public Sub SetKomonsakiShohyo(ByVal userContext As UserContextData, ByVal image As Byte())
        Dim JimushoID As String = userContext.JimushoID
        Dim NaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim Data As CmmKomonsakiShohyoData
        Dim DataRow As CmmKomonsakiShohyoData.M_CmmKomonsakiShohyoRow
        Data = New CmmKomonsakiShohyoData
        ' The client mark row is keyed by both JimushoID and NaibuID, which ties the image to the
        ' client in the user context.
        DataRow = Data.M_CmmKomonsakiShohyo.NewM_CmmKomonsakiShohyoRow()
        DataRow.JimushoID = JimushoID
        DataRow.NaibuID = NaibuID
        DataRow.ShohyoImage = image
        DataRow.LastUpdateUserID = userContext.User.UserID
        DataRow.LastUpdateTime = System.DateTime.Now

        Data.M_CmmKomonsakiShohyo.AddM_CmmKomonsakiShohyoRow(DataRow)

        Dim Dac As New CmmKomonsakiShohyoDac
        ' Deleting and then inserting replaces the client's stored mark with this single row.
        Dac.DeleteInfo(JimushoID, NaibuID, Nothing, Nothing, 0)
        Dac.InsertInfo(Data, Nothing, Nothing, 0, "")
    End Sub
End Class
