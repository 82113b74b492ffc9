' Defines serializable result objects that the business-logic classes fill and return, most of
' them deriving from ResultData. Besides plain properties, three types carry small lookups.
' FixGuideData searches its guide table by ID, VersionControlDataCollection finds the highest data
' version, and OptionLicenceData turns the licence state into a 0 or 1 flag. String properties
' start as empty strings, so callers see empty text rather than Nothing unless another value is
' assigned.
Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' サブシステムの顧問先データ（内部ID ごとの顧問先・年度）
    ''' </summary>
    <Serializable()>
    Public Class SubSystemKomonSearchData
        Inherits ResultData

        ''' <summary>顧問先内部ID</summary>
        Public Property NaibuID As Integer
        ''' <summary>顧問先コード</summary>
        Public Property KomonsakiID As String = String.Empty
        ''' <summary>サブシステムID</summary>
        Public Property SubSystemID As String = String.Empty
        ''' <summary>事業年度（開始）</summary>
        Public Property FromJigyoNendo As Date
        ''' <summary>事業年度（終了）</summary>
        Public Property ToJigyoNendo As Date

    End Class

    ''' <summary>
    ''' メッセージマスタの 1 件（タイトルと置換済みの本文）
    ''' </summary>
    <Serializable()>
    Public Class MessageInfoData
        Inherits ResultData

        ''' <summary>メッセージID</summary>
        Public Property MessageID As String = String.Empty
        ''' <summary>タイトル</summary>
        Public Property MessageTitle As String = String.Empty
        ''' <summary>本文（{キー} を値に置き換えたもの）</summary>
        Public Property MessageContents As String = String.Empty

    End Class

    ''' <summary>
    ''' 画面の固定ガイド文。FixGuide の最初のテーブルに GuideID・GuideInfo の行を持つ。
    ''' </summary>
    <Serializable()>
    Public Class FixGuideData
        Inherits ResultData

        ''' <summary>固定ガイド（テーブル FixGuide：GuideID, GuideInfo）</summary>
        Public Property FixGuide As DataSet

        ''' <summary>ガイドID（画面ID またはコントロール名）のガイド文。ないときは空文字</summary>
        Public Function GetGuideinfo(ByVal guideID As String) As String
            ' No data set, or one with no tables, gives an empty string; only the first table is
            ' searched.
            If FixGuide Is Nothing OrElse FixGuide.Tables.Count = 0 Then Return String.Empty
            For Each row As DataRow In FixGuide.Tables(0).Rows
                ' The match ignores case using an ordinal comparison, and the first matching row
                ' wins.
                If String.Equals(Convert.ToString(row("GuideID")), guideID, StringComparison.OrdinalIgnoreCase) Then
                    ' A null GuideInfo also gives an empty string, so callers cannot tell it apart
                    ' from a missing ID.
                    Return If(row.IsNull("GuideInfo"), String.Empty, Convert.ToString(row("GuideInfo")))
                End If
            Next
            Return String.Empty
        End Function

    End Class

    ''' <summary>
    ''' サブシステムのバージョン履歴の 1 件
    ''' </summary>
    <Serializable()>
    Public Class VersionControlData

        ''' <summary>サブシステムID</summary>
        Public Property SubSystemID As String = String.Empty
        ''' <summary>データバージョン</summary>
        Public Property DataVersion As Integer
        ''' <summary>リビジョン（例 "24.1.0"）</summary>
        Public Property Revision As String = String.Empty

    End Class

    ''' <summary>
    ''' サブシステムのバージョン履歴
    ''' </summary>
    <Serializable()>
    Public Class VersionControlDataCollection
        Inherits List(Of VersionControlData)

        ''' <summary>データバージョンが最大の履歴（履歴がないときは Nothing）</summary>
        Public ReadOnly Property MaxVersionData As VersionControlData
            Get
                Dim result As VersionControlData = Nothing
                For Each item As VersionControlData In Me
                    ' Strict > keeps the first of several items that share the highest
                    ' DataVersion, and an empty collection returns Nothing.
                    If result Is Nothing OrElse item.DataVersion > result.DataVersion Then result = item
                Next
                Return result
            End Get
        End Property

    End Class

    ''' <summary>
    ''' システム一覧（バージョン情報）の検索結果
    ''' </summary>
    <Serializable()>
    Public Class FwkVersionSystemData
        Inherits ResultData

        ''' <summary>システム一覧（SubSystemID, DataVersion, Revision。新しい順）</summary>
        Public Property SystemListDs As DataSet

    End Class

    ''' <summary>
    ''' 帳票一覧の検索結果
    ''' </summary>
    <Serializable()>
    Public Class PrintShijiResultData
        Inherits ResultData

        ''' <summary>帳票一覧（テーブル ReportList：GroupCode, ClassName1, FormName）</summary>
        Public Property ReportList As DataSet

    End Class

    ''' <summary>
    ''' オプションライセンスの状態。登録がなければライセンスなし。
    ''' </summary>
    <Serializable()>
    Public Class OptionLicenceData
        Inherits ResultData

        ''' <summary>オプションID</summary>
        Public Property OptionLicenceID As String = String.Empty
        ''' <summary>ライセンスの状態</summary>
        Public Property LicenceState As FwkConst.OptionLicenceKbn = FwkConst.OptionLicenceKbn.Disable

        ''' <summary>ライセンスを所有していれば 1、していなければ 0</summary>
        Public ReadOnly Property HasOptionLicense As Integer
            Get
                ' Any state other than Disable gives 1.
                Return If(LicenceState = FwkConst.OptionLicenceKbn.Disable, 0, 1)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' 照会用クエリー通知の 1 件（他の画面・ユーザーの更新の知らせ）
    ''' </summary>
    <Serializable()>
    Public Class QueryNotificationData

        ''' <summary>通知の連番</summary>
        Public Property NotificationNo As Long
        ''' <summary>通知の識別子（"ShiwakeInput"、"MasterChange" など）</summary>
        Public Property Identifier As String = String.Empty
        ''' <summary>処理ID</summary>
        Public Property SyoriID As String = String.Empty
        ''' <summary>更新したユーザーID</summary>
        Public Property UserID As String = String.Empty
        ''' <summary>パラメータ1</summary>
        Public Property Paramater1 As String = String.Empty
        ''' <summary>パラメータ2</summary>
        Public Property Paramater2 As String = String.Empty
        ''' <summary>パラメータ3</summary>
        Public Property Paramater3 As String = String.Empty

    End Class

End Namespace
