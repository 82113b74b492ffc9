' A picker for tax classification codes, backed by master data fetched through
' ZaiFwGenponKazeiKbnLogicGW. InitializeGuide takes the user context from the parent form, loads
' the master into Kazeids, builds the display table and defines its two columns. Changing
' GuideType, KazeiType, JigyobunruiType or IsInvalidKazeiKbnUse rebuilds both the filtered list
' m_GuideData and the table Guideds through makeGuideDs. Until the master is loaded, those setters
' only store their values, so InitializeGuide must run before DisplayGuide or the lookups. The
' lookups search only the filtered list and treat code -1 as the fixed "follow the main account"
' entry.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Public Class frmZaiFwGenponKazeiKbnGuide
    Inherits frmZaiFwGuideBase

    Implements ZaiGuideInterface


    '画面呼び込み時に指定されるタイプの格納場所
    Private m_GuideType As String

    '画面呼び込み時に指定される課税タイプの格納場所
    Private m_KazeiType As String

    '画面呼び込み時に指定される事業分類タイプの格納場所
    Private m_JigyobunruiType As Boolean = False

    '無効になる課税区分を使用するかの情報
    Private m_IsInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData = New ZaiFwInvalidKazeiKbnUseSettingData

    '課税区分(原本)のデータセット
    Dim Kazeids As ZaiKazeiKbnGenponData

    ''' <summary>
    ''' The filtered records that makeGuideDs gets from the gateway, from which Guideds is built and
    ''' which both lookup functions search; it stays Nothing until makeGuideDs first gets past its
    ''' early exits, and the GuideData setter replaces it without rebuilding Guideds.
    ''' </summary>
    Private m_GuideData As ZaiFwKazeiKbnData()

    'ガイドに渡すデータのビュー
    Private KazeiView As DataView

    'ガイドに渡すデータセット
    Dim Guideds As DataSet

    ''' <summary>
    ''' ガイドタイプを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.DefaultValue("")> _
    <ComponentModel.Category("Jalnorex")> _
    <ComponentModel.Description("ガイドタイプを取得または設定します")> _
    Public Property GuideType() As String
        Get
            Return m_GuideType
        End Get
        Set(ByVal value As String)
            ' The rebuild runs only when the value actually changes, so assigning the current
            ' value again costs no gateway call; in design mode makeGuideDs returns without work.
            If Not m_GuideType = value Then
                m_GuideType = value
                Me.makeGuideDs()
            End If

        End Set
    End Property

    ''' <summary>
    ''' 課税タイプを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("課税タイプを取得または設定します")> _
    <ComponentModel.DefaultValue("")> _
    <ComponentModel.Category("Jalnorex")> _
    Public Property KazeiType() As String
        Get
            Return m_KazeiType
        End Get
        Set(ByVal value As String)
            If Not m_KazeiType = value Then
                m_KazeiType = value
                Me.makeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 事業分類タイプを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Description("事業分類タイプを取得または設定します")> _
    <ComponentModel.DefaultValue(False)> _
    <ComponentModel.Category("Jalnorex")> _
    Public Property JigyobunruiType() As Boolean
        Get
            Return m_JigyobunruiType
        End Get
        Set(ByVal value As Boolean)
            If Not m_JigyobunruiType = value Then
                m_JigyobunruiType = value
                Me.makeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' データセットを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>入力データ件数と同一の件数が返されます。失敗した場合の戻り値はありません。</remarks>
    <ComponentModel.Description("データセットを取得または設定します")> _
    <ComponentModel.DefaultValue("")> _
    <ComponentModel.Category("Jalnorex")> _
    Public Property GuideData() As ZaiFwKazeiKbnData()
        Get
            Return m_GuideData
        End Get
        Set(ByVal value As ZaiFwKazeiKbnData())
            m_GuideData = value
        End Set
    End Property

    ''' <summary>
    ''' ライセンス管理で無効になる課税区分を使用するかを取得または設定します
    ''' </summary>
    ''' <value>無効になる課税区分を使用するか</value>
    ''' <returns>無効になる課税区分を使用するか</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Description("ライセンス管理で無効になる課税区分を使用するかを取得または設定します")> _
    <System.ComponentModel.Category("Jalnorex")> _
    Public Property IsInvalidKazeiKbnUse() As ZaiFwInvalidKazeiKbnUseSettingData
        Get
            Return m_IsInvalidKazeiKbnUse
        End Get
        Set(ByVal Value As ZaiFwInvalidKazeiKbnUseSettingData)
            ' Equals is called on the incoming value, so it must not be Nothing; the comparison
            ' keeps an unchanged setting from triggering another rebuild.
            If Not Value.Equals(m_IsInvalidKazeiKbnUse) Then
                m_IsInvalidKazeiKbnUse = Value
                If Not Me.DesignMode Then
                    Me.makeGuideDs()
                End If
            End If
        End Set
    End Property

    '****************************************************************************
    ''' <summary>
    ''' DBに接続してガイド表示・存在チェック用のデータを取得します
    ''' </summary>
    ''' <remarks></remarks>
    '****************************************************************************
    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        ' ParentForm must already be set, because its UserContext is the one passed to every
        ' gateway call in makeGuideDs and GetDBtoGuideData.
        Me.UserContext = Me.ParentForm.UserContext
        Kazeids = New ZaiKazeiKbnGenponData
        GetDBtoGuideData()
        Me.GuideTitle = "課税区分"

        ' （２）検索キーのカラムインデックスを設定します
        Me.DataIndexTargetCode = 0
        ' （３）名称のカラムインデックスを設定します
        Me.DataIndexTargetName = 1
        ' （４）列属性を定義します
        ReDim Me.ColumnFormats(1)

        Me.ColumnFormats(0).Name = "区分"
        Me.ColumnFormats(0).ColumnWidth = 40
        Me.ColumnFormats(0).Visible = True

        Me.ColumnFormats(1).Name = "課税区分名称"
        Me.ColumnFormats(1).ColumnWidth = 203
        Me.ColumnFormats(1).Visible = True
    End Sub

    ''' <summary>
    ''' DBに接続してガイド表示用のデータを取得します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        Dim kamokuLogic As New ZaiFwGenponKazeiKbnLogicGW

        Kazeids = kamokuLogic.GetGenponKazeiKbn(Me.UserContext)
        ' Marks the fetched rows as unchanged, so the master holds no pending edits when it is
        ' passed on for filtering.
        Kazeids.AcceptChanges()

        ' Kazeids is set at this point, so the filter values stored earlier by the property
        ' setters take effect here even if their own rebuild calls exited early.
        Me.makeGuideDs()    'ガイド用データセット生成
    End Sub

    ''' <summary>
    ''' ガイド表示用のデータからビューを作成し、ガイドデータソースを生成します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub makeGuideDs()
        ' While the master is absent, this exit turns the property setters into plain stores;
        ' GetDBtoGuideData builds the table later.
        If Kazeids Is Nothing Then
            Exit Sub
        End If

        If Me.DesignMode Then
            Exit Sub
        End If

        Dim Guide As ZaiFwGenponKazeiKbnLogicGW = New ZaiFwGenponKazeiKbnLogicGW
        ' The filter combines the business-classification flag, tax type, guide type and
        ' invalid-code setting, and its result replaces the previous list on every call.
        m_GuideData = Guide.GetGenponKazeiKbnList(UserContext, Kazeids, JigyobunruiType, KazeiType, GuideType, m_IsInvalidKazeiKbnUse)

        Dim row As DataRow

        ' The table is created anew on each call rather than cleared, so DisplayGuide always shows
        ' the latest filter result; CaseSensitive makes string comparisons in this DataSet
        ' distinguish case.
        Guideds = New DataSet("Kazeids")
        Guideds.CaseSensitive = True
        Guideds.Tables.Add("GuideInfo")
        Guideds.Tables(0).Columns.Add( _
                                    New DataColumn("Code", GetType(String)))
        Guideds.Tables(0).Columns.Add( _
                                    New DataColumn("Name", GetType(String)))

        ' For GuideType "2" a leading row with an empty code and the name "follow the main
        ' account" is added; it exists only in Guideds and not in m_GuideData, which is why the
        ' lookups handle -1 separately.
        If GuideType = "2" Then
            row = Guideds.Tables(0).NewRow
            row("Code") = ""
            row("Name") = "主勘定に従う"
            Guideds.Tables(0).Rows.Add(row)
        End If

        For Each d As ZaiFwKazeiKbnData In m_GuideData
            row = Guideds.Tables(0).NewRow
            ' The Code column is typed String, so the classification value is stored in its string
            ' form.
            row("Code") = d.KazeiKbn
            row("Name") = d.Name

            Guideds.Tables(0).Rows.Add(row)
        Next
        Guideds.AcceptChanges()
    End Sub

    ''' <summary>
    ''' 入力用に設定されたデータを画面表示します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub DisplayGuide()
        ' Hands the table built by the last makeGuideDs to the base overload; if no rebuild has
        ' happened yet, Guideds is still Nothing.
        Me.DisplayGuide(Guideds)
    End Sub

    ''' <summary>
    ''' 課税区分から、課税区分名称を取得します
    ''' </summary>
    ''' <param name="KazeiKbn">課税区分</param>
    ''' <returns>課税区分に対応する課税区分名称。見つからなかった場合、nullを返します</returns>
    ''' <remarks></remarks>
    Public Function GetKazeiKbnName(ByVal KazeiKbn As Integer) As String
        Dim ret As String = Nothing    ' リターンコード

        ' -1 returns the fixed name without consulting m_GuideData, whatever GuideType is; for
        ' example GetKazeiKbnName(-1) gives "主勘定に従う", while a code missing from the list gives
        ' Nothing.
        If KazeiKbn = -1 Then
            ret = "主勘定に従う"
            Return ret
        End If

        ' Linear search of the filtered list only, so a code that exists in the master but is
        ' excluded by the current filter also yields Nothing; m_GuideData must not be Nothing
        ' here.
        For Each s As ZaiFwKazeiKbnData In m_GuideData

            If KazeiKbn = s.KazeiKbn Then
                ret = s.Name
                Exit For
            End If
        Next

        Return ret
    End Function

    ''' <summary>
    ''' 課税区分から行を取得します
    ''' </summary>
    ''' <param name="KazeiKbn">課税区分</param>
    ''' <returns>該当する行が見つかった場合、その行をKazeiKbnRowとして返します。見つからなかった場合はnullを返します</returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow(ByVal KazeiKbn As Integer) As ZaiFwKazeiKbnData
        Dim ret As ZaiFwKazeiKbnData = Nothing    ' リターンコード

        If KazeiKbn = -1 Then
            ' A new synthetic record is built on every call, with both validity flags and both
            ' identification flags at "0" and blank display names.
            ret = New ZaiFwKazeiKbnData
            ret.KazeiKbn = -1
            ret.KazeiYukoKbn = "0"
            ret.SeikyuYukoKbn = "0"
            ret.Name = "主勘定に従う"
            ret.HyojiName1 = ""
            ret.HyojiName2 = ""
            ret.ShikibetsuKbn1 = "0"
            ret.ShikibetsuKbn2 = "0"

            Return ret
        End If

        ' The counter follows the loop position so the match can be returned by index from
        ' m_GuideData; if nothing matches, the result stays Nothing.
        Dim i As Integer = 0

        For Each s As ZaiFwKazeiKbnData In m_GuideData
            If KazeiKbn = s.KazeiKbn Then
                ret = m_GuideData(i)
                Exit For
            End If
            i = i + 1
        Next

        Return ret
    End Function

    ''' <summary>
    ''' 【原本】会計別課税区分テーブルの指定された会社・会計の課税区分が手入力可能か否かを返します。
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="zaiFwIsTekiyoGenponKazeiKbnErrorInputData">入力データ</param>
    ''' <returns>True：手入力可能/False：手入力不可能</returns>
    ''' <remarks></remarks>
    Public Function IsTekiyoGenponKazeiKbnError(ByVal userContext As UserContextData, _
                                                ByVal zaiFwIsTekiyoGenponKazeiKbnErrorInputData As ZaiFwIsTekiyoGenponKazeiKbnErrorInputData) As Integer
        Dim result As Integer

        '【原本】消費税区分テーブルロジッククラス
        Dim logic As ZaiFwShohizeiKbnGenponLogicGW = New ZaiFwShohizeiKbnGenponLogicGW

        ' The check is delegated entirely to the consumption-tax gateway and uses neither this
        ' form's loaded master nor its filters.
        result = logic.IsTekiyoGenponKazeiKbnError(userContext, zaiFwIsTekiyoGenponKazeiKbnErrorInputData)

        Return result
    End Function

    ''' <summary>
    ''' 課税区分を条件に該当データを抽出します
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="kazeiKbnGenponDs">課税区分(原本)データセット</param>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <returns>課税区分(原本)データ</returns>
    ''' <remarks></remarks>
    Public Function GetKazeiKbnGenponInfo(ByVal userContext As UserContextData, ByVal kazeiKbnGenponDs As ZaiKazeiKbnGenponData, _
                                              ByVal kazeiKbn As Integer, ByVal shoriKbn As String) As ZaiFwKazeiKbnGenponData

        '消費税区分(原本)ロジッククラス
        Dim logic As ZaiFwShohizeiKbnGenponLogicGW = New ZaiFwShohizeiKbnGenponLogicGW
        ' The form's invalid-code setting is passed along, so this lookup applies the same setting
        ' as the guide list, but it searches the caller's dataset rather than Kazeids.
        Dim dataLine As ZaiFwKazeiKbnGenponData = logic.GetKazeiKbnGenponInfo(userContext, kazeiKbnGenponDs, kazeiKbn, shoriKbn, m_IsInvalidKazeiKbnUse)


        Return dataLine
    End Function

End Class
