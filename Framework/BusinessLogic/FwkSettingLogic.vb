' Holds small business-logic classes, each reading one settings or control table through a DAC and
' shaping the result for the caller. They cover folder paths, messages, fixed guides, version
' history, permissions and option licences, report lists, exclusion locks and query notifications.
' Every public method takes the user context first, and several use its JimushoID to scope the
' query. Missing data becomes a set fallback rather than an error: My Documents, the message ID
' itself, Disable, empty report names or Nothing. FwkExclusionLogic fills blank lock-key fields
' from the context before each DAC call, so register, check and release work on the same key.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Namespace Jalnorex.Ixvorio.Framework.BusinessLogic

    ''' <summary>
    ''' 事務所ごとのフォルダー設定
    ''' </summary>
    Public Class FwkFolderSettingLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 設定名（"ExportFolderPath" など）のフォルダー。登録がなければマイドキュメント。
        ''' </summary>
        Public Function GetFolderPath(ByVal userContext As UserContextData, ByVal folderKey As String) As String
            ' The lookup is per office (JimushoID) and setting key.
            Dim path As String = New FwkSettingDac().SelectFolderPath(userContext.JimushoID, folderKey)
            ' Null or empty counts as unregistered, and the fallback is the My Documents folder of
            ' the user running the process.
            If String.IsNullOrEmpty(path) Then Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            Return path
        End Function

    End Class

    ''' <summary>
    ''' メッセージマスタ（M_FwkMessage）のメッセージ
    ''' </summary>
    Public Class FwkMessageInfoLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' メッセージID のタイトルと本文。引数は「置換キー, 値」の組で、本文中の {キー} を値に置き換える。
        ''' 登録がなければタイトルは空、本文はメッセージID。
        ''' </summary>
        Public Function GetMessageInfo(ByVal userContext As UserContextData, ByVal messageID As String, ByVal ParamArray args() As Object) As MessageInfoData
            ' Using the ID as the starting body means an unregistered ID still shows something,
            ' while the title keeps its empty default.
            Dim result As New MessageInfoData With {.MessageID = messageID, .MessageContents = messageID}
            Dim table As DataTable = New FwkSettingDac().SelectMessage(messageID)
            If table.Rows.Count > 0 Then
                Dim row As DataRow = table.Rows(0)
                result.MessageTitle = If(row.IsNull("MessageTitle"), String.Empty, Convert.ToString(row("MessageTitle")))
                ' A null column gives an empty string, so the Replace below never runs on Nothing.
                result.MessageContents = If(row.IsNull("MessageContents"), String.Empty, Convert.ToString(row("MessageContents")))
            End If
            If args IsNot Nothing Then
                ' Reads the arguments as key/value pairs, and the loop stops at Length - 2, so an
                ' odd trailing argument with no value is skipped. For example, args ("Name",
                ' "ABC", "Count", 3) turn "{Name}: {Count}" into "ABC: 3"; an empty args array
                ' runs no iteration.
                For i As Integer = 0 To args.Length - 2 Step 2
                    Dim key As String = Convert.ToString(args(i))
                    ' A blank key is skipped; otherwise it would replace the literal "{}".
                    If String.IsNullOrEmpty(key) Then Continue For
                    ' Replace matches ordinally and case-sensitively and replaces every
                    ' occurrence; a Nothing value becomes an empty string, which removes the
                    ' placeholder.
                    result.MessageContents = result.MessageContents.Replace("{" & key & "}", Convert.ToString(args(i + 1)))
                Next
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' 画面の固定ガイド（M_FwkFixGuide）
    ''' </summary>
    Public Class FwkFixGuideLogic
        Inherits BusinessLogicBase

        ''' <summary>画面ID の固定ガイド</summary>
        Public Function GetGuideData(ByVal userContext As UserContextData, ByVal formID As String) As FixGuideData
            ' The DataSet is passed on as it is; FixGuideData.GetGuideinfo later searches its
            ' first table.
            Return New FixGuideData With {.FixGuide = New FwkSettingDac().SelectFixGuide(formID)}
        End Function

    End Class

    ''' <summary>
    ''' サブシステムのバージョン（M_FwkVersion）
    ''' </summary>
    Public Class FwkVersionControlLogic
        Inherits BusinessLogicBase

        ''' <summary>サブシステムのバージョン履歴（履歴がなければ Nothing）</summary>
        Public Function GetSubSystemVersionHistory(ByVal userContext As UserContextData, ByVal subSystemID As String) As VersionControlDataCollection
            Dim result As VersionControlDataCollection = New FwkVersionSystemDac().SelectVersionHistory(subSystemID)
            ' An empty history is returned as Nothing rather than as an empty collection, so
            ' callers must test for Nothing.
            If result.Count = 0 Then Return Nothing
            Return result
        End Function

    End Class

    ''' <summary>
    ''' 顧問先へのアクセス権限とオプションライセンス。
    ''' オプションは M_FwkOptionLicence に登録された状態だけを返し、登録がなければライセンスなし。
    ''' </summary>
    Public Class FwkAccessControllerLogic
        Inherits BusinessLogicBase

        ''' <summary>財務のオプションのサブシステムID</summary>
        Private Const ZaiSubSystemID As String = "Zai"

        ''' <summary>ユーザーが内部ID の顧問先にアクセスできるか（顧問先のデータがなければ False）</summary>
        Public Function HasKomonsakiPermission(ByVal userContext As UserContextData, ByVal userID As String, ByVal naibuID As Integer) As Boolean
            ' Permission is looked up by client code, so the NaibuID is first resolved to its
            ' KomonsakiID; an unknown NaibuID denies access without calling FwkUserInfoDac.
            Dim table As DataTable = New FwkKomonsakiDac().SelectByNaibuID(userContext.JimushoID, naibuID)
            If table.Rows.Count = 0 Then Return False
            Return New FwkUserInfoDac().HasKomonsakiPermission(userContext.JimushoID, Convert.ToString(table.Rows(0)("KomonsakiID")), userID)
        End Function

        ''' <summary>財務のオプション（"Option1" など）のライセンス</summary>
        Public Function GetZaiOptionLicenseInfo(ByVal userContext As UserContextData, ByVal optionLicenceID As String) As OptionLicenceData
            ' Fixes the subsystem to the finance constant and otherwise behaves exactly like
            ' HasOptionLicence.
            Return HasOptionLicence(userContext, ZaiSubSystemID, optionLicenceID)
        End Function

        ''' <summary>サブシステムのオプションのライセンス（登録がなければ Disable）</summary>
        Public Function HasOptionLicence(ByVal userContext As UserContextData, ByVal subSystemID As String, ByVal optionLicenceID As String) As OptionLicenceData
            ' Starts as Disable, so any path that does not prove a licence returns no licence.
            Dim result As New OptionLicenceData With {.OptionLicenceID = optionLicenceID, .LicenceState = FwkConst.OptionLicenceKbn.Disable}
            Dim value As Object = New FwkSettingDac().SelectOptionLicence(userContext.JimushoID, subSystemID, optionLicenceID)
            ' Only a stored value equal to the Enable code turns the licence on; Nothing or any
            ' other number leaves it at Disable.
            If value IsNot Nothing AndAlso Convert.ToInt32(value) = CInt(FwkConst.OptionLicenceKbn.Enable) Then
                result.LicenceState = FwkConst.OptionLicenceKbn.Enable
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' 帳票一覧（M_FwkReportList）
    ''' </summary>
    Public Class FwkPrintShijiLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 帳票グループコードの並びどおりの帳票一覧（テーブル ReportList：GroupCode, ClassName1, FormName）。
        ''' 登録のないコードは名前が空の行になる。
        ''' </summary>
        Public Function GetReportList(ByVal userContext As UserContextData, ByVal groupCodes As ArrayList) As PrintShijiResultData
            Dim ds As New DataSet
            ' The table is built here, not read from the DAC, so its name and columns are set by
            ' these lines.
            Dim list As DataTable = ds.Tables.Add("ReportList")
            list.Columns.Add("GroupCode", GetType(String))
            list.Columns.Add("ClassName1", GetType(String))
            list.Columns.Add("FormName", GetType(String))
            Dim dac As New FwkSettingDac
            ' A Nothing list returns the empty ReportList table.
            If groupCodes IsNot Nothing Then
                ' Adds one output row per input code, in input order, so a repeated code gives
                ' repeated rows.
                For Each code As Object In groupCodes
                    Dim groupCode As String = Convert.ToString(code)
                    Dim table As DataTable = dac.SelectReport(groupCode)
                    Dim row As DataRow = list.NewRow()
                    row("GroupCode") = groupCode
                    ' An unregistered code still gets a row, with empty class and form names; when
                    ' several rows match, only the first is used.
                    row("ClassName1") = If(table.Rows.Count = 0, String.Empty, Convert.ToString(table.Rows(0)("ClassName1")))
                    row("FormName") = If(table.Rows.Count = 0, String.Empty, Convert.ToString(table.Rows(0)("FormName")))
                    list.Rows.Add(row)
                Next
            End If
            Return New PrintShijiResultData With {.ReportList = ds}
        End Function

    End Class

    ''' <summary>
    ''' 排他（T_FwkExclusion）の登録・解除・確認
    ''' </summary>
    Public Class FwkExclusionLogic
        Inherits BusinessLogicBase

        ''' <summary>他に排他がなければ登録する。CheckResult は登録できたとき True</summary>
        Public Function ExclusionRegister(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel, ByVal isRetry As Boolean) As ExclusionResultData
            Dim result As New ExclusionResultData
            ' Blank key fields are filled from the context first, so the count, delete and insert
            ' below all use the same key.
            Dim key As ExclusionResultData.ExclusionParameters = Complete(param, userContext)
            Dim dac As New FwkExclusionDac
            ' A nonzero CountOthers result refuses the lock and returns before anything is
            ' written.
            If dac.CountOthers(key, level) > 0 Then
                result.CheckResult = False
                Return result
            End If
            ' The entry for this key is deleted before the new one is inserted with the requested
            ' level.
            dac.Delete(key)
            dac.Insert(key, level)
            result.CheckResult = True
            Return result
        End Function

        ''' <summary>排他を解除する。CheckResult は常に True</summary>
        Public Function ExclusionRelease(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal isAll As Boolean) As ExclusionResultData
            Dim key As ExclusionResultData.ExclusionParameters = Complete(param, userContext)
            ' Deletes by the completed key; the result does not say whether anything was deleted.
            Call New FwkExclusionDac().Delete(key)
            Return New ExclusionResultData With {.CheckResult = True}
        End Function

        ''' <summary>
        ''' このキーの排他が登録されているか確かめる（登録はしない）。呼び出した画面自身の排他も数え、
        ''' CheckResult は登録が 1 件もないとき True。画面は False（登録あり）のとき自分の排他を解除し、
        ''' IsValidExclusion は Not CheckResult を「登録済み」と読む。
        ''' </summary>
        Public Function ExclusionCheck(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel, ByVal isRetry As Boolean) As ExclusionResultData
            Dim key As ExclusionResultData.ExclusionParameters = Complete(param, userContext)
            ' Unlike ExclusionRegister this uses CountAll, so the caller's own entry is counted
            ' too.
            Return New ExclusionResultData With {.CheckResult = New FwkExclusionDac().CountAll(key, level) = 0}
        End Function

        ''' <summary>排他キーの空の事務所・ユーザー・サブシステムをユーザーコンテキストで補う</summary>
        Private Shared Function Complete(ByVal param As ExclusionResultData.ExclusionParameters, ByVal userContext As UserContextData) As ExclusionResultData.ExclusionParameters
            ' Each blank field takes the context value, and fields already set are kept.
            If String.IsNullOrEmpty(param.JimushoID) Then param.JimushoID = userContext.JimushoID
            If String.IsNullOrEmpty(param.UserID) Then param.UserID = userContext.User.UserID
            If String.IsNullOrEmpty(param.SubSystemID) Then param.SubSystemID = userContext.SubSystemID
            ' A NaibuID of 0 counts as unset and is replaced by the selected client's NaibuID.
            If param.NaibuID = 0 Then param.NaibuID = userContext.Komonsaki.NaibuID
            Return param
        End Function

    End Class

    ''' <summary>
    ''' 照会用クエリー通知（T_FwkQueryNotification）の読み出し
    ''' </summary>
    Public Class FwkQueryNotificationLogic
        Inherits BusinessLogicBase

        ''' <summary>最新の通知の連番</summary>
        Public Function GetLastNotificationNo(ByVal userContext As UserContextData) As Long
            ' Gives a starting number that can later be passed to GetNotifications as lastNo, so
            ' that only newer notifications come back.
            Return New FwkQueryNotificationInfoDac().SelectLastNo()
        End Function

        ''' <summary>顧問先・サブシステム・識別子の、連番 lastNo より後の通知</summary>
        Public Function GetNotifications(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String, ByVal identifier As String, ByVal lastNo As Long) As List(Of QueryNotificationData)
            ' Scoped by office, client, subsystem and identifier; the list from the DAC is
            ' returned unchanged.
            Return New FwkQueryNotificationInfoDac().SelectAfter(userContext.JimushoID, naibuID, subSystemID, identifier, lastNo)
        End Function

    End Class

End Namespace
