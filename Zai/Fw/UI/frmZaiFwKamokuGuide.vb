' Backs an account-item guide. It loads the account master and the element identification master,
' turns the enabled Only flags into a DataView row filter, and copies the visible rows into a
' five-column dataset that the base guide displays. InitializeGuide must run first, after the
' control sits on a parent form, because it takes the UserContext from that form, loads data
' through GetDBtoGuideData and sets the column layout. Until then, flag setters only store their
' value, since MakeGuideDs returns while KamokuView is Nothing. The lookup functions reuse the
' current view filter, so they only find accounts the guide would list, while DisplayGuide hooks
' the shown form's category buttons and the search functions move the grid's active cell by code
' or furigana.
Option Explicit On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 勘定科目ガイドクラス
''' </summary>
Public Class frmZaiFwKamokuGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

#Region "変数"

    ''' <summary>
    ''' サービスゲートウェイクラスをあらわします
    ''' </summary>
    Private GW As New ZaiFwKanjoKamokuLogicGW

    ''' <summary>
    ''' 要素識別マスタ
    ''' </summary>
    Private yosoShikibetsuData As ZaiYosoShikibetsuData

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' ガイドフォームを取得します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Private WithEvents myGuideForm As frmZaiFwKamokuGuideForm

    ''' <summary>
    ''' 使用科目のみ表示するかを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("使用科目のみ表示するか取得または設定します"), Category("Jalnorex"), DefaultValue(True)> _
    Public Property IsUseKamokuOnlyFlg() As Boolean
        Get
            Return m_IsUseKamokuOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            ' Every Only flag setter follows this pattern: the guide dataset is rebuilt only when
            ' the value actually changes, so assigning the same value again does nothing. Before
            ' GetDBtoGuideData has run, MakeGuideDs returns at once and the flag takes effect at
            ' the next load.
            If Not m_IsUseKamokuOnlyFlg = value Then
                m_IsUseKamokuOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property
#Region "オンリー値"

    ''' <summary>
    ''' 使用科目のみがセットされているかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsUseKamokuOnlyFlg As Boolean = True

    ''' <summary>
    ''' 補助使用科目のみがセットされているかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsUseHojoOnlyFlg As Boolean = False

    ''' <summary>
    ''' 部門使用科目のみセットされているかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsUseBumonOnlyFlg As Boolean = False


    ''' <summary>
    ''' プロジェクト使用科目のみセットされているかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsUseProjectOnlyFlg As Boolean = False


    ''' <summary>
    ''' 損益科目のみをセットされているかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsPLKamokuOnlyFlg As Boolean = False

    ''' <summary>
    ''' 固定費勘定科目のみセットされているかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsKoteihiOnlyFlg As Boolean = False

    ''' <summary>
    ''' 原価科目のみ表示するかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsGenkaKamokuOnlyFlg As Boolean = False

    ''' <summary>
    ''' 出納帳出力で使用する科目のみ表示するかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsSuitochoOnlyFlg As Boolean = False

    ''' <summary>
    ''' キャッシュフロー勘定科目のみ表示するかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsCashFlowFlg As Boolean = False

    ''' <summary>
    ''' 流動性預金のみ表示するかどうか
    ''' </summary>
    Private m_IsRyudoseiYokinOnlyFlg As Boolean = False

    ''' <summary>
    ''' 現金科目のみ表示するかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsGenkinOnlyFlg As Boolean = False
#End Region

    ''' <summary>
    ''' Viewを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Private kamokuds As ZaiKanjoKamokuData
    ''' <summary>
    ''' Default view of the first table of kamokuds. MakeGuideDs writes the combined flag condition
    ''' into its RowFilter, and GetKamokuNaibuID, GetKamokuName and the other lookups prepend that
    ''' same filter to their searches.
    ''' </summary>
    Private KamokuView As DataView

    ''' <summary>
    ''' ガイド表示用のデータセット
    ''' </summary>
    Private Guideds As DataSet

    ''' <summary>
    ''' 補助の使用する科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("補助使用科目のみ表示するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsUseHojoOnlyFlg() As Boolean
        Get
            Return m_IsUseHojoOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsUseHojoOnlyFlg = value Then
                m_IsUseHojoOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 部門使用する科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("部門使用科目のみ表示するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsUseBumonOnlyFlg() As Boolean
        Get
            Return m_IsUseBumonOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsUseBumonOnlyFlg = value Then
                m_IsUseBumonOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>
    ''' プロジェクト使用する科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("プロジェクト使用科目のみ表示するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsUseProjectOnlyFlg() As Boolean
        Get
            Return m_IsUseProjectOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsUseProjectOnlyFlg = value Then
                m_IsUseProjectOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 損益科目のみを表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("損益科目のみ表示するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsPLKamokuOnlyFlg() As Boolean
        Get
            Return m_IsPLKamokuOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsPLKamokuOnlyFlg = value Then
                m_IsPLKamokuOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率対象科目のみを取得または設定します
    ''' </summary>
    <Description("固定費比率対象科目のみ表示を取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsKoteihiOnlyFlg() As Boolean
        Get
            Return m_IsKoteihiOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsKoteihiOnlyFlg = value Then
                m_IsKoteihiOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 原価科目のみを表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("原価科目のみ表示するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsGenkaKamokuOnlyFlg() As Boolean
        Get
            Return m_IsGenkaKamokuOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsGenkaKamokuOnlyFlg = value Then
                m_IsGenkaKamokuOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 出納帳出力で使用する科目のみを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("出納帳出力で使用する科目のみに制限するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsSuitochoOnlyFlg() As Boolean
        Get
            Return m_IsSuitochoOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsSuitochoOnlyFlg = value Then
                m_IsSuitochoOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 流動性預金のみを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("流動性預金科目のみに制限するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsRyudoseiYokinOnlyFlg() As Boolean
        Get
            Return m_IsRyudoseiYokinOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsRyudoseiYokinOnlyFlg = value Then
                m_IsRyudoseiYokinOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 現金科目のみを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("現金科目のみに制限するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsGenkinOnlyFlg() As Boolean
        Get
            Return m_IsGenkinOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            If Not m_IsGenkinOnlyFlg = value Then
                m_IsGenkinOnlyFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("ガイド内のデータセットを取得または設定します"), Category("Jalnorex"), DefaultValueAttribute("")> _
                    Public Property GuideData() As ZaiKanjoKamokuData
        Get
            Return kamokuds
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)

            ' Designer-time and Nothing values are ignored, so the data already held stays in
            ' place.
            If Me.DesignMode Then
                Exit Property
            End If

            If value Is Nothing Then
                Exit Property
            End If

            ' The previous view's filter and sort are carried over to the new table's default
            ' view, so the flag conditions keep applying. The guide dataset itself is not rebuilt
            ' here; the rows shown change only at the next MakeGuideDs call.
            Dim OldFilter As String
            Dim OldSort As String

            If Not KamokuView Is Nothing Then
                OldFilter = KamokuView.RowFilter
                OldSort = KamokuView.Sort
            End If
            kamokuds = value
            KamokuView = kamokuds.Tables(0).DefaultView
            KamokuView.RowFilter = OldFilter
            KamokuView.Sort = OldSort

        End Set
    End Property

    ''' <summary>
    ''' キャッシュフロー勘定科目を取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("キャッシュフロー勘定科目を取得または設定します"), Category("Jalnorex"), DefaultValue(False)> _
    Public Property IsCashFlowFlg() As Boolean
        Get
            Return m_IsCashFlowFlg
        End Get
        Set(ByVal value As Boolean)
            ' Besides the filter rebuild shared with the other flags, this flag chooses the data
            ' source, but only GetDBtoGuideData reads it. Changing it here rebuilds the filter
            ' over the data already loaded, so GetDBtoGuideData has to run again for the cash-flow
            ' account list to be fetched.
            If Not m_IsCashFlowFlg = value Then
                m_IsCashFlowFlg = value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ガイドを表示する際に<see cref="FormPositionConfigBase"/>を使用するかを取得または設定します
    ''' </summary>
    ''' <value>
    ''' <c>True</c> の場合、<see cref="FormPositionConfigBase"/> を使用します。<c>False</c> の場合、前回表示位置、または規定の位置を使用します
    ''' </value>
    ''' <remarks></remarks>
    <Description("ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します"), DefaultValue(True)> _
    <Category("Jalnorex")> _
    Public Property IsUseGuideFormPositionConfig() As Boolean = True

#End Region

#Region "Public"

    ''' <summary>
    ''' ガイドを初期化します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        If DesignMode Then
            Return
        End If

        ' ParentForm must already be set and carry a UserContext, because every gateway call in
        ' GetDBtoGuideData passes it.
        Me.UserContext = Me.ParentForm.UserContext

        ' Loads both masters and builds the first guide dataset before the layout below is set.
        GetDBtoGuideData()

        Me.GuideTitle = "勘定科目"
        ' These are indexes into the guide dataset columns: 0 is Code and 2 is Name, matching the
        ' column order built in MakeGuideDs.
        Me.DataIndexTargetCode = 0
        Me.DataIndexTargetName = 2

        ' Bound 4 gives five formats, one per guide dataset column in the same order. The unnamed
        ' narrow column shows the asterisk for accounts that use sub-accounts, and YosoKbn stays
        ' hidden because only the category button filters read it.
        Dim cFormat(4) As JalnorexGuide2.GuideColumnFormat
        Me.ColumnFormats = cFormat
        Me.ColumnFormats(0).Name = "コード"
        Me.ColumnFormats(0).ColumnWidth = 40
        Me.ColumnFormats(0).Visible = True
        Me.ColumnFormats(1).Name = ""
        Me.ColumnFormats(1).ColumnWidth = 10
        Me.ColumnFormats(1).Visible = True
        Me.ColumnFormats(2).Name = "勘定科目名称"
        Me.ColumnFormats(2).ColumnWidth = 193
        Me.ColumnFormats(2).Visible = True
        Me.ColumnFormats(3).Name = "フリガナ"
        Me.ColumnFormats(3).ColumnWidth = 100
        Me.ColumnFormats(3).Visible = True
        Me.ColumnFormats(4).Name = "要素区分"
        Me.ColumnFormats(4).ColumnWidth = 10
        Me.ColumnFormats(4).Visible = False
        Me.IsBigGuide = False
        ' The form type is looked up by name, and DisplayGuide casts the created form to
        ' frmZaiFwKamokuGuideForm, so the two must name the same type.
        Me.GuideFormType = Me.GetType.Assembly.GetType("Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuideForm")
    End Sub

    ''' <summary>
    ''' 勘定科目データを取得します。<br/>
    ''' 既に取得されている場合、<see cref="IZaiFwBaseDataInterface.IZaiFwBaseData"/> から取得し、
    ''' <see cref="ZaiKanjoKamokuData.Copy"/> したものを使用します。
    ''' </summary>
    ''' <remarks>
    ''' 原則、IZaiFwBaseDataInterfaceを実装している事
    ''' </remarks>
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData

        ' At design time nothing is loaded and KamokuView stays Nothing, which keeps MakeGuideDs
        ' inert.
        If DesignMode Then Return

        ' Cash-flow accounts come straight from the gateway and bypass the parent form's cache.
        ' AcceptChanges marks the fetched rows as unchanged.
        If IsCashFlowFlg Then
            kamokuds = GW.GetCFKanjoKamoku(Me.UserContext)
            kamokuds.AcceptChanges()
        Else
            ' When the parent form exposes the shared master cache, the cache is filled on first
            ' use and this control works on a copy of it, so row edits such as SetHojoShiyoKbn
            ' stay local to this guide. Without the interface, each call goes to the gateway.
            If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
                If DirectCast(Me.ParentForm, IZaiFwBaseDataInterface) _
                .IZaiFwBaseData.IKanjoKamokuData Is Nothing Then
                    DirectCast(Me.ParentForm, IZaiFwBaseDataInterface) _
                                    .IZaiFwBaseData.IKanjoKamokuData = GW.GetKanjoKamoku(Me.UserContext)
                End If
                kamokuds = CType(DirectCast(Me.ParentForm, IZaiFwBaseDataInterface) _
                                                                        .IZaiFwBaseData.IKanjoKamokuData.Copy(), ZaiKanjoKamokuData)
            Else
                kamokuds = GW.GetKanjoKamoku(Me.UserContext)
            End If
        End If

        ' The element identification master is cached the same way. CreateYosoKbnFilter and
        ' MakeFilter read it, so it has to be loaded before MakeGuideDs builds any element-class
        ' condition.
        If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
            If DirectCast(Me.ParentForm, IZaiFwBaseDataInterface) _
            .IZaiFwBaseData.IYosoShikibetsuData Is Nothing Then
                DirectCast(Me.ParentForm, IZaiFwBaseDataInterface) _
                .IZaiFwBaseData.IYosoShikibetsuData = (New ZaiFwYosoShikibetsuLogicGW).SelectInfoYosoShikibetsuData(Me.UserContext)
            End If
            yosoShikibetsuData = CType(DirectCast(Me.ParentForm, IZaiFwBaseDataInterface) _
                                           .IZaiFwBaseData.IYosoShikibetsuData.Copy(), ZaiYosoShikibetsuData)
        Else
            yosoShikibetsuData = (New ZaiFwYosoShikibetsuLogicGW).SelectInfoYosoShikibetsuData(Me.UserContext)
        End If

        ' Setting KamokuView last is what lets MakeGuideDs proceed. A fresh default view starts
        ' without a filter, and MakeGuideDs then replaces that filter with the flag condition.
        KamokuView = kamokuds.Tables(0).DefaultView

        MakeGuideDs()

    End Sub

    ''' <summary>
    ''' ガイドフォームを表示します
    ''' </summary>
    ''' <remarks>
    ''' 専用の画面モードを管理する場合、実装時にオーバーロードして使用。
    ''' </remarks>
    Public Overloads Sub DisplayGuide()
        If DesignMode Then
            Return
        End If
        ' The base overload shows the form with the current guide dataset. The form object only
        ' exists after this call, which is why the event hookup follows it.
        DisplayGuide(Guideds)

        ' Assigning to the WithEvents field attaches the category button handlers below to this
        ' form instance.
        myGuideForm = CType(m_GuideForm, frmZaiFwKamokuGuideForm)

        ' When FormPositionConfig is not used, the form's own SetGuidePosition places the form.
        If Not IsUseGuideFormPositionConfig AndAlso m_GuideForm IsNot Nothing Then
            m_GuideForm.SetGuidePosition()
        End If
    End Sub
#Region "Friend"

    ''' <summary>
    ''' Guideビュー用のDataSet作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeGuideDs()

        ' Returns until GetDBtoGuideData or the GuideData setter has provided a view, which is why
        ' flag setters are harmless during construction.
        If IsNothing(KamokuView) Then
            Return
        End If

        If DesignMode Then
            Return
        End If

        Dim newRow As DataRow
        Dim stCondition As String
        Dim cRow As DataRowView
        Dim filterStringBuilder As New Text.StringBuilder

        ' Each enabled flag appends a condition ending with " AND ", so all enabled flags combine
        ' as a conjunction. The order of these blocks only affects the text of the filter.
        If m_IsUseKamokuOnlyFlg Then
            filterStringBuilder.Append("ShiyoKbn = '1' AND ")
        End If

        If m_IsUseHojoOnlyFlg Then
            filterStringBuilder.Append("HojoShiyoKbn = True AND ")
        End If

        If m_IsUseBumonOnlyFlg Then
            filterStringBuilder.Append("BumonShiyoKbn = True AND ")
        End If

        If m_IsUseProjectOnlyFlg Then
            filterStringBuilder.Append("ProjectShiyoKbn = True AND ")
        End If

        If m_IsPLKamokuOnlyFlg Then
            filterStringBuilder.Append("BSPLKbn = 'P' AND ")
        End If

        If m_IsKoteihiOnlyFlg Then

            ' The four element ranges are combined with OR inside one parenthesised group. If none
            ' of the ranges has rows in the element master, nothing is appended and the flag has
            ' no effect.
            filterStringBuilder.Append(CreateYosoKbnFilter( _
                     "RangeUriagegenka", _
                     "RangeHankanhi", _
                     "RangeSeizogenka", _
                     "RangeSonnekiChosei"))
        End If

        If m_IsGenkaKamokuOnlyFlg Then

            filterStringBuilder.Append(CreateYosoKbnFilter( _
                    "RangeTokiSeizoHiyo"))

        End If

        If m_IsSuitochoOnlyFlg Then

            filterStringBuilder.Append(CreateYosoKbnFilter( _
                    "RangeGenkinYokin", _
                    "RangeSuitochoEigyoSaiken", _
                    "RangeSuitochoRyudoFusai"))

        End If

        If m_IsRyudoseiYokinOnlyFlg Then
            filterStringBuilder.Append(CreateYosoKbnFilter("RangeRyudoseiYokin"))
        End If

        If m_IsGenkinOnlyFlg Then
            filterStringBuilder.Append(CreateYosoKbnFilter("RangeGenkin"))
        End If


        ' The trailing " AND " of the last condition is cut off. For example, with only the use
        ' flag and the profit-and-loss flag set, the text becomes "ShiyoKbn = '1' AND BSPLKbn =
        ' 'P'". With no flags set, the filter is empty and the view shows every row.
        stCondition = filterStringBuilder.ToString

        If stCondition.EndsWith(" AND ") Then
            stCondition = stCondition.Remove(stCondition.Length - 5, 5)
        End If

        KamokuView.RowFilter = stCondition
        ' Sorting by the character code decides the row order copied into the guide dataset.
        KamokuView.Sort = "KamokuCodeChar"

        ' A new dataset is built on each call, so the dataset handed to DisplayGuide reflects the
        ' flags and data at that moment.
        Guideds = New DataSet("Guideds")
        Guideds.CaseSensitive = True
        Guideds.Tables.Add("GuideInfo")

        Guideds.Tables(0).Columns.Add(New System.Data.DataColumn("Code", GetType(String)))
        Guideds.Tables(0).Columns.Add(New System.Data.DataColumn("Hojo", GetType(String)))
        Guideds.Tables(0).Columns.Add(New System.Data.DataColumn("Name", GetType(String)))
        Guideds.Tables(0).Columns.Add(New System.Data.DataColumn("Furigana", GetType(String)))
        Guideds.Tables(0).Columns.Add(New System.Data.DataColumn("YosoKbn", GetType(String)))

        ' Only rows passing the view filter are copied, in view sort order, and every value passes
        ' through NullReplace before being stored. The Hojo column gets an asterisk where
        ' HojoShiyoKbn reads true and an empty string otherwise.
        For Each cRow In KamokuView
            newRow = Guideds.Tables(0).NewRow
            newRow("Code") = NullReplace.NStr(cRow("KamokuCode"))
            If NullReplace.NBool(cRow("HojoShiyoKbn")) Then
                newRow("Hojo") = "*"
            Else
                newRow("Hojo") = ""
            End If
            newRow("Name") = NullReplace.NStr(cRow("HyojiName"))
            newRow("Furigana") = NullReplace.NStr(cRow("Furigana"))
            newRow("YosoKbn") = NullReplace.NStr(cRow("YosoKbn"))
            Guideds.Tables(0).Rows.Add(newRow)
        Next

        ' All rows are marked unchanged so the guide dataset starts with no pending changes.
        Guideds.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 指定された要素区分を対象とするフィルターを作成します
    ''' </summary>
    ''' <param name="yosoIDList">対象の要素識別ID</param>
    ''' <returns></returns>
    Private Function CreateYosoKbnFilter(ByVal ParamArray yosoIDList() As String) As String
        ' Returns an empty string when no IDs are given or no element rows match, so callers can
        ' append the result without checking it.
        Dim result As String = String.Empty

        If yosoIDList.Length <= 0 Then
            Return result
        End If

        Dim stmp As New Text.StringBuilder
        ' Each ID selects element master rows with KamokuKbn "0", ordered by YosoKbn, and each row
        ' contributes one prefix match. Terms from all IDs are joined by OR into a single list, so
        ' overlapping prefixes only repeat terms.
        For Each yosoID In yosoIDList
            Dim filteridList As List(Of ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow) = _
                    yosoShikibetsuData.M_ZaiYosoShikibetsu _
                        .Where(Function(x) x.KamokuKbn = "0" AndAlso x.YosoShikibetsuID = yosoID) _
                        .OrderBy(Function(x) x.YosoKbn) _
                        .ToList

            If filteridList.Count > 0 Then
                For i As Integer = 0 To filteridList.Count - 1

                    If stmp.Length > 0 Then stmp.Append(" OR ")
                    stmp.Append(String.Format("YosoKbn LIKE '{0}%'", filteridList(i).YosoKbn))

                Next
            End If
        Next


        ' For example, two matching rows with YosoKbn A and B give " ( YosoKbn LIKE 'A%' OR
        ' YosoKbn LIKE 'B%' ) AND ". MakeGuideDs either joins the trailing AND to the next
        ' condition or strips it.
        If stmp.Length > 0 Then
            result &= " ( "
            result &= stmp.ToString
            result &= " ) AND "
        End If

        Return result

    End Function

    ''' <summary>
    ''' 内部IDを取得します
    ''' </summary>
    ''' <param name="KamokuCode"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuNaibuID(ByVal KamokuCode As Integer) As Integer
        ' Returns -1 unless exactly one row matches, so an unknown code and duplicate matches both
        ' give -1.
        Dim Result As Integer = -1
        Dim SearchStr As String

        'SelectRowを求めます
        SearchStr = "KamokuCode = " & KamokuCode
        ' The current view filter is prepended so an account excluded by the Only flags is not
        ' found. For example, filter "ShiyoKbn = '1'" and code 100 give "ShiyoKbn = '1' AND
        ' KamokuCode = 100". KamokuView must already be set for this to run.
        If KamokuView.RowFilter <> "" Then
            SearchStr = KamokuView.RowFilter & " AND " & SearchStr
        End If
        Dim SelectRows() As DataRow = kamokuds.M_ZaiKanjoKamoku.Select(SearchStr)
        If SelectRows.Length = 1 Then
            Result = NullReplace.NInt(SelectRows(0)("KamokuNaibuID"))
        End If
        Return Result
    End Function

    ''' <summary>
    ''' 科目名を取得します
    ''' </summary>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuName(ByVal KamokuNaibuID As Integer) As String
        ' Nothing is returned when the filtered search, built as in GetKamokuNaibuID, does not
        ' yield exactly one row.
        Dim Result As String = Nothing
        Dim SearchStr As String

        'SelectRowを求めます
        SearchStr = "KamokuNaibuID = " & KamokuNaibuID
        If KamokuView.RowFilter <> "" Then
            SearchStr = KamokuView.RowFilter & " AND " & SearchStr
        End If
        Dim SelectRows() As DataRow = kamokuds.M_ZaiKanjoKamoku.Select(SearchStr)
        If SelectRows.Length = 1 Then
            Result = NullReplace.NStr(SelectRows(0)("HyojiName"))
        End If
        Return Result
    End Function

    ''' <summary>
    ''' 補助科目使用区分を取得します
    ''' </summary>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns>補助科目利用区分 trueなら利用 falseなら利用不可</returns>
    ''' <remarks></remarks>
    Public Function GetHojoUseKbn(ByVal KamokuNaibuID As Integer) As Boolean
        ' False is returned both for accounts that do not use sub-accounts and for accounts not
        ' found under the current filter.
        Dim Result As Boolean = False
        Dim SearchStr As String

        'SelectRowを求めます
        SearchStr = "KamokuNaibuID = " & KamokuNaibuID
        If KamokuView.RowFilter <> "" Then
            SearchStr = KamokuView.RowFilter & " AND " & SearchStr
        End If
        Dim SelectRows() As DataRow = kamokuds.M_ZaiKanjoKamoku.Select(SearchStr)
        If SelectRows.Length = 1 Then
            Result = NullReplace.NBool(SelectRows(0)("HojoShiyoKbn"))
        End If
        Return Result
    End Function

    ''' <summary>
    ''' 補助科目「軸あき」使用区分を取得します
    ''' </summary>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSpaceHojoShiyoKbn(ByVal KamokuNaibuID As Integer) As Boolean
        ' As in GetHojoUseKbn, a missing or filtered-out account reads as False, which cannot be
        ' told apart from a stored False.
        Dim Result As Boolean = False
        Dim SearchStr As String

        'SelectRowを求めます
        SearchStr = "KamokuNaibuID = " & KamokuNaibuID
        If KamokuView.RowFilter <> "" Then
            SearchStr = KamokuView.RowFilter & " AND " & SearchStr
        End If
        Dim SelectRows() As DataRow = kamokuds.M_ZaiKanjoKamoku.Select(SearchStr)
        If SelectRows.Length = 1 Then
            Result = NullReplace.NBool(SelectRows(0)("SpaceHojoShiyoKbn"))
        End If
        Return Result
    End Function

    ''' <summary>
    ''' 指定された科目内部IDに対応する<see cref="ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow"/> を取得します
    ''' </summary>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow(ByVal KamokuNaibuID As Integer) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' Returns the typed row taken from kamokuds, so changes made through it alter this
        ' control's data directly. Nothing is returned when no single row matches.
        Dim Result As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        Dim SearchStr As String

        'SelectRowを求めます
        SearchStr = "KamokuNaibuID = " & KamokuNaibuID
        If KamokuView.RowFilter <> "" Then
            SearchStr = KamokuView.RowFilter & " AND " & SearchStr
        End If
        Dim SelectRows() As DataRow = kamokuds.M_ZaiKanjoKamoku.Select(SearchStr)
        If SelectRows.Length = 1 Then
            Result = CType(SelectRows(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        End If
        Return Result
    End Function

    ''' <summary>
    ''' 補助科目使用区分を設定します
    ''' </summary>
    ''' <param name="kamokuNaibuID"></param>
    ''' <param name="HojoShiyoKbn"></param>
    ''' <remarks></remarks>
    Public Sub SetHojoShiyoKbn(ByVal kamokuNaibuID As Integer, ByVal HojoShiyoKbn As Boolean)
        Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' The lookup applies the current filter, so an account hidden by the Only flags is left
        ' unchanged.
        row = GetSelectRow(kamokuNaibuID)

        If Not row Is Nothing Then
            row.HojoShiyoKbn = HojoShiyoKbn
            ' Rebuilding refreshes the asterisk column. With IsUseHojoOnlyFlg set, clearing the
            ' value also drops the account from the guide dataset.
            MakeGuideDs()
        End If

    End Sub

#End Region

#Region "Private"

    ''' <summary>
    ''' さがしている科目コードの科目を探してそれをアクティブ(選択中)にする
    ''' </summary>
    ''' <param name="KamokuCode"></param>
    ''' <returns>さがしている科目コードの科目があった then true　なかった then false</returns>
    ''' <remarks></remarks>
    Private Function SelectHeader(ByVal KamokuCode As Integer) As Boolean
        Dim CCode As Integer
        Dim Result As Boolean = False
        ' Tracks the smallest positive difference between a grid code and the searched code.
        ' Starting at the largest integer means the first larger code always replaces it.
        Dim filterCode As Integer = Integer.MaxValue
        Dim OldFilter As String

        ' The previous filter is restored only when nothing is found. On success, the grid is left
        ' showing all rows with a positive code.
        OldFilter = GuideView.RowFilter
        DgdGuide.Redraw = False
        ' The category buttons are reset to the all view because the filter set next overrides any
        ' category filter.
        TAB_Change()
        GuideView.Sort = "Code"
        GuideView.RowFilter = "Code > 0 "

        ' For example, searching 105 over codes 100, 110 and 120: 100 is skipped, 110 gives a
        ' difference of 5 and becomes active and scrolled to the top, and 120 gives 15 and is
        ' ignored. Result is True although no exact code exists, and SenderCellClick is called
        ' only on an exact match.
        For i As Integer = 0 To DgdGuide.Rows.Count - 1

            ' Column 0 holds the code, and NInt turns it into an integer, so codes compare
            ' numerically even though the Code column is a string.
            CCode = NullReplace.NInt(DgdGuide.Item(0, i).Value)

            If CCode = KamokuCode Then
                DgdGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, i)
                SenderCellClick()
                Result = True
                Exit For
            ElseIf CCode > KamokuCode AndAlso (filterCode > CCode - KamokuCode) Then
                filterCode = CCode - KamokuCode
                DgdGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, i)
                DgdGuide.TopLeft = DgdGuide.ActivePosition
                Result = True
            End If

        Next
        If Not Result Then
            GuideView.RowFilter = OldFilter
        End If

        If Not DgdGuide Is Nothing Then
            DgdGuide.Redraw = True
        End If

        Return Result
    End Function

    ''' <summary>
    ''' さがしている科目の科目を探してアクティブ(選択中)にする
    ''' </summary>
    ''' <param name="FuriganaString"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        Dim OldFilter As String
        Dim Result As Boolean

        ' The previous filter is kept so it can be restored when no furigana matches.
        OldFilter = GuideView.RowFilter

        DgdGuide.Redraw = False
        TAB_Change()

        Try
            ' The escaped input becomes a prefix followed by a wildcard, so typing the start of a
            ' reading narrows the list.
            GuideView.RowFilter = "Furigana Like'" & Strings.EscapeQ(FuriganaString, True) & "*'"
        Catch ex As Exception
            Throw
        End Try

        ' Zero matches restore the old filter and return False. Exactly one match is activated and
        ' passed to SenderCellClick. Several matches stay listed without a selection and still
        ' return True.
        Select Case GuideView.Count
            Case 0
                GuideView.RowFilter = OldFilter
                Result = False
            Case 1
                DgdGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                SenderCellClick()
                Result = True
            Case Else
                Result = True
        End Select

        If Not DgdGuide Is Nothing Then
            DgdGuide.Redraw = True
        End If

        Return Result
    End Function

    ''' <summary>
    ''' 引数で指定された勘定項目をGuideFormから検索します
    ''' </summary>
    ''' <param name="KamokuCode">検索する勘定科目名またはコード</param>
    ''' <returns>指定された勘定科目が見つかった場合True、見つからない場合Falseを返します</returns>
    ''' <remarks>検索結果は下記の3パターンです<br/>
    ''' 1.勘定科目コードで引き数が数値の場合(Lengthが4以下)<br/>
    ''' 2.初めは勘定科目コードと同じだが数値でない場合<br/>
    ''' 3.フリガナのよる検索</remarks>
    Public Function SearchGuide(ByVal KamokuCode As String) As Boolean

        Dim Result As Boolean = False
        ' Input of up to four characters that IsNumeric accepts is tried as a code first, then as
        ' furigana if no code at or above it exists. For example, "123" searches by code, while
        ' "12345" or a kana string go straight to the furigana search.
        If IsNumeric(KamokuCode) And KamokuCode.Length < 5 Then
            Result = SelectHeader(NullReplace.NInt(KamokuCode))
            If Result = False Then
                Result = SelectFurigana(KamokuCode)
            End If
        Else
            Result = SelectFurigana(KamokuCode)
        End If
        Return Result

    End Function
#End Region

#Region "MyGuideForm"

    ''' <summary>
    ''' すべてのクリックときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myGuideForm_Click_All() Handles myGuideForm.Click_All

        ' An empty filter shows every row of the guide dataset and replaces any search or category
        ' filter.
        myGuideForm.GuideView.RowFilter = ""

    End Sub

    ''' <summary>
    ''' 資産のクリックときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myGuideForm_Click_Shisan() Handles myGuideForm.Click_Shisan

        ' Each category handler replaces the whole filter with its range's element-class prefixes,
        ' matched against the hidden YosoKbn column. The Only-flag conditions were already applied
        ' when the guide dataset was built, so they still hold.
        myGuideForm.GuideView.RowFilter = MakeFilter("RangeShisan")

    End Sub

    ''' <summary>
    ''' 負債のクリックときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myGuideForm_Click_Fusai() Handles myGuideForm.Click_Fusai

        myGuideForm.GuideView.RowFilter = MakeFilter("RangeFusai")

    End Sub

    ''' <summary>
    ''' 純資産のクリックときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myGuideForm_Click_Junshisan() Handles myGuideForm.Click_Junshisan

        myGuideForm.GuideView.RowFilter = MakeFilter("RangeJunShisan")

    End Sub

    ''' <summary>
    ''' 費用のクリックときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myGuideForm_Click_Hiyo() Handles myGuideForm.Click_Hiyo

        myGuideForm.GuideView.RowFilter = MakeFilter("RangeHiyo2")

    End Sub

    ''' <summary>
    ''' 収益のクリックときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myGuideForm_Click_Shueki() Handles myGuideForm.Click_Shueki

        myGuideForm.GuideView.RowFilter = MakeFilter("RangeShueki")

    End Sub

    ''' <summary>
    ''' 製造原価のクリックときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myGuideForm_Click_Seizo() Handles myGuideForm.Click_Seizo

        myGuideForm.GuideView.RowFilter = MakeFilter("RangeSeizogenka")

    End Sub

    ''' <summary>
    ''' GuideDsのビューのフィルターを作ります
    ''' </summary>
    ''' <param name="YosoRange"></param>
    ''' <remarks></remarks>
    Private Function MakeFilter(ByVal YosoRange As String) As String

        Dim cRow As DataRow
        Dim stCondition As String

        ' The selection is the same as in CreateYosoKbnFilter for one range, but rows with an
        ' empty YosoKbn are skipped, since an empty prefix would match every row.
        Dim miniYosoShikibetsuDt As List(Of ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow) = _
                yosoShikibetsuData.M_ZaiYosoShikibetsu _
                    .Where(Function(x) x.KamokuKbn = "0" AndAlso x.YosoShikibetsuID = YosoRange) _
                    .OrderBy(Function(x) x.YosoKbn) _
                    .ToList

        stCondition = " ( "
        For Each cRow In miniYosoShikibetsuDt
            Dim yosoKbn As String = NullReplace.NStr(cRow("YosoKbn"))
            If Not Object.Equals(yosoKbn, "") Then
                stCondition += "YosoKbn LIKE '" & yosoKbn & "%' OR "
            End If
        Next

        ' For example, prefixes A and B give " ( YosoKbn LIKE 'A%' OR YosoKbn LIKE 'B%' ) ". With
        ' no prefixes the text is " (  ) ", which becomes an empty filter, so the button then
        ' shows every row.
        If stCondition.EndsWith(" OR ") Then
            stCondition = stCondition.Remove(stCondition.Length - 4, 4)
        End If

        stCondition += " ) "

        If Object.Equals(stCondition, " (  ) ") Then
            stCondition = ""
        End If

        Return stCondition

    End Function

    ''' <summary>
    ''' フィルターを解除します。
    ''' </summary>

    Private Sub TAB_Change()

        ' Only button order and colours change here: the all button is brought forward and
        ' highlighted while the category buttons turn silver, and the caller replaces the filter
        ' itself. myGuideForm must be set, so DisplayGuide has to have run.
        myGuideForm.btnAll.BringToFront()
        myGuideForm.pic1.BringToFront()
        myGuideForm.btnAll.Appearance.BackColor2 = Color.WhiteSmoke
        myGuideForm.btnShisan.Appearance.BackColor2 = Color.Silver
        myGuideForm.btnFusai.Appearance.BackColor2 = Color.Silver
        myGuideForm.btnJunshisan.Appearance.BackColor2 = Color.Silver
        myGuideForm.btnHiyo.Appearance.BackColor2 = Color.Silver
        myGuideForm.btnShueki.Appearance.BackColor2 = Color.Silver
        myGuideForm.btnSeizo.Appearance.BackColor2 = Color.Silver

    End Sub

#End Region

    ''' <summary>
    ''' Disposing
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFwKamokuGuide_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Dropping the WithEvents reference detaches the category button handlers from the form.
        myGuideForm = Nothing

        ' The element master is a copy or a gateway result held by this control, so disposing it
        ' leaves the parent form's cache untouched.
        If Not yosoShikibetsuData Is Nothing Then
            yosoShikibetsuData.Dispose()
        End If
        yosoShikibetsuData = Nothing

        ' kamokuds may be an object handed in through GuideData, and it is disposed here as well.
        If Not kamokuds Is Nothing Then
            kamokuds.Dispose()
        End If
        kamokuds = Nothing
        KamokuView = Nothing

        ' The guide dataset built by the last MakeGuideDs call is released with the control.
        If Not Guideds Is Nothing Then
            Guideds.Dispose()
        End If
        Guideds = Nothing

        GW = Nothing

    End Sub


#End Region


End Class
