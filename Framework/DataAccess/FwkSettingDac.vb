' Reads office settings and masters, each method issuing one parameterized query through DacBase.
' Scalar lookups map a NULL value to Nothing. Table lookups return the first result table, and the
' fixed-guide query renames its table so callers can find it by name.
Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' 事務所の設定とマスタを読む：フォルダー設定（M_FwkFolderSetting）、メッセージ（M_FwkMessage）、
    ''' 固定ガイド（M_FwkFixGuide）、帳票一覧（M_FwkReportList）、オプションライセンス（M_FwkOptionLicence）。
    ''' </summary>
    Public Class FwkSettingDac
        Inherits DacBase

        ''' <summary>フォルダーのパス（登録がなければ Nothing）</summary>
        Public Function SelectFolderPath(ByVal jimushoID As String, ByVal folderKey As String) As String
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@FolderKey", folderKey)
            Dim value As Object = ExecScalar("SELECT FolderPath FROM M_FwkFolderSetting WHERE JimushoID = @JimushoID AND FolderKey = @FolderKey", params)
            ' Both a missing row and a NULL FolderPath are treated as not registered.
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            Return Convert.ToString(value)
        End Function

        ''' <summary>メッセージ 1 件（なければ空のテーブル）</summary>
        Public Function SelectMessage(ByVal messageID As String) As DataTable
            Dim params As New ParameterCollection
            params.Add("@MessageID", messageID)
            ' MessageID is the only key, so messages are not split by office.
            Return ExecSelect("SELECT MessageID, MessageTitle, MessageContents FROM M_FwkMessage WHERE MessageID = @MessageID", params, CType(Nothing, GetDataSet)).Tables(0)
        End Function

        ''' <summary>画面の固定ガイド（テーブル FixGuide：GuideID, GuideInfo）</summary>
        Public Function SelectFixGuide(ByVal formID As String) As DataSet
            Dim params As New ParameterCollection
            params.Add("@FormID", formID)
            ' Ordering by GuideID keeps the guide lines in a stable order.
            Dim ds As DataSet = ExecSelect("SELECT GuideID, GuideInfo FROM M_FwkFixGuide WHERE FormID = @FormID ORDER BY GuideID", params, CType(Nothing, GetDataSet))
            ' The table is renamed to FixGuide so callers can reach it by name.
            ds.Tables(0).TableName = "FixGuide"
            Return ds
        End Function

        ''' <summary>帳票グループの帳票（1 件、なければ空のテーブル）</summary>
        Public Function SelectReport(ByVal groupCode As String) As DataTable
            Dim params As New ParameterCollection
            params.Add("@GroupCode", groupCode)
            Return ExecSelect("SELECT GroupCode, ClassName1, FormName, IsActiveReports FROM M_FwkReportList WHERE GroupCode = @GroupCode", params, CType(Nothing, GetDataSet)).Tables(0)
        End Function

        ''' <summary>オプションライセンスの状態（登録がなければ Nothing）</summary>
        Public Function SelectOptionLicence(ByVal jimushoID As String, ByVal subSystemID As String, ByVal optionLicenceID As String) As Object
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@SubSystemID", subSystemID)
            params.Add("@OptionLicenceID", optionLicenceID)
            Dim value As Object = ExecScalar("SELECT LicenceState FROM M_FwkOptionLicence WHERE JimushoID = @JimushoID AND SubSystemID = @SubSystemID AND OptionLicenceID = @OptionLicenceID", params)
            ' Only a NULL LicenceState is mapped to Nothing; any other value is returned
            ' unconverted, in the type the database gives.
            If TypeOf value Is DBNull Then Return Nothing
            Return value
        End Function

    End Class

End Namespace
