' Provides an account-code lookup guide. GetDBtoGuideData loads the full account table through the
' service gateway into kamokuds. MakeGuideDs filters that table's view according to the flag
' properties and copies the visible rows into the five-column Guideds set, which DisplayGuide
' hands to the base class. The lookup functions search kamokuds under the same view filter. The
' search functions and the tab-button handlers act on the guide form that DisplayGuide captures.
' InitializeGuide must run first, because it sets UserContext and loads the data; DisplayGuide
' must run before any search, because the searches use myGuideForm.
Imports System.ComponentModel
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
'''    勘定科目ガイド管理
''' </summary>
''' <remarks></remarks>
Public Class frmZaiFwGenponKamokuGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

    ''' <summary>
    ''' Defaults give an initial filter of ShiyoKbn = '1' with every other condition off; each flag
    ''' is read only by MakeGuideDs.
    ''' </summary>
    Private m_IsUseKamokuOnlyFlg As Boolean = True
    Private m_IsUseHojoOnlyFlg As Boolean = False
    Private m_IsUseBumonOnlyFlg As Boolean = False
    Private m_IsPLKamokuOnlyFlg As Boolean = False
    Private m_IsKoteihiOnlyFlg As Boolean = False
    ''' <summary>
    ''' Passed to the gateway on every reload, so 0 is what gets fetched until the property is set.
    ''' </summary>
    Private m_KamokuTaikeiNaibuID As Integer = 0

    ''' <summary>
    ''' Declared WithEvents so the Click_* handlers below attach once DisplayGuide assigns it;
    ''' TAB_Change, SelectHeader and SelectFurigana all dereference it, so they need DisplayGuide to
    ''' have run first.
    ''' </summary>
    Private WithEvents myGuideForm As frmZaiFwKamokuGuideForm
    ''' <summary>
    ''' Created in the constructor, so MakeGuideDs and MakeFilter have a gateway even before
    ''' InitializeGuide runs.
    ''' </summary>
    Private GW As ServiceGateway.ZaiFwGenponKanjoKamokuLogicGW

    ''' <summary>
    ''' Overwritten by every element-range fetch; it only holds the result of the latest call.
    ''' </summary>
    Private yosoData As ZaiYosoShikibetsuData
    ''' <summary>
    ''' Whole fetched account table; the Get* lookups run Select on this table, not on the view.
    ''' </summary>
    Private kamokuds As ZaiKanjoKamokuGenponData
    ''' <summary>
    ''' Default view of kamokuds table 0; its RowFilter is the condition string built by
    ''' MakeGuideDs, and every Get* lookup reuses it so lookups see the same rows as the guide.
    ''' </summary>
    Private KamokuView As DataView
    ''' <summary>
    ''' Rebuilt from nothing on every MakeGuideDs call and passed to the base DisplayGuide.
    ''' </summary>
    Private Guideds As DataSet

    ''' <summary>
    ''' 使用科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value>
    ''' Trueで使用科目のみ表示する
    ''' Falseで使用科目以外も表示する
    ''' </value>
    ''' <returns>使用科目のみ表示するか</returns>
    ''' <remarks>データベースから再取得します</remarks>
    <DefaultValue(True), Category("Jalnorex"), Description("使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseKamokuOnlyFlg() As Boolean
        Get
            Return m_IsUseKamokuOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' Only a real change reruns MakeGuideDs, which refilters the already loaded view;
            ' before any load KamokuView is Nothing and MakeGuideDs returns at once.
            If m_IsUseKamokuOnlyFlg <> Value Then
                m_IsUseKamokuOnlyFlg = Value
                MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>
    ''' 補助使用科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value>
    ''' Trueで補助科目使用科目のみ表示する
    ''' Falseで補助科目使用科目以外も表示する
    ''' </value>
    ''' <returns>補助使用科目のみ表示するか</returns>
    ''' <remarks>データベースから再取得します</remarks>
    <DefaultValue(False), Category("Jalnorex"), Description("補助使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseHojoOnlyFlg() As Boolean
        Get
            Return m_IsUseHojoOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' As with the other flags, an unchanged value skips the rebuild of Guideds.
            If m_IsUseHojoOnlyFlg <> Value Then
                m_IsUseHojoOnlyFlg = Value
                MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>
    ''' 部門使用科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value>
    ''' Trueで部門使用科目のみ表示する
    ''' Falseで部門使用科目以外も表示する
    ''' </value>
    ''' <returns>部門使用科目のみ表示するか</returns>
    ''' <remarks>データベースから再取得します</remarks>
    <DefaultValue(False), Category("Jalnorex"), Description("部門使用科目のみ表示するか取得または設定します")> _
    Public Property IsUseBumonOnlyFlg() As Boolean
        Get
            Return m_IsUseBumonOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' The new value takes effect through the BumonShiyoKbn = True clause in MakeGuideDs.
            If m_IsUseBumonOnlyFlg <> Value Then
                m_IsUseBumonOnlyFlg = Value
                MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 損益科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value>
    ''' Trueで損益科目のみ表示する
    ''' Falseで損益科目以外も表示する
    ''' </value>
    ''' <returns>損益科目のみ表示するか</returns>
    ''' <remarks>データベースから再取得します</remarks>
    <DefaultValue(False), Category("Jalnorex"), Description("損益科目のみ表示するか取得または設定します")> _
    Public Property IsPLKamokuOnlyFlg() As Boolean
        Get
            Return m_IsPLKamokuOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' The new value takes effect through the BSPLKbn = 'P' clause in MakeGuideDs.
            If m_IsPLKamokuOnlyFlg <> Value Then
                m_IsPLKamokuOnlyFlg = Value
                MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>
    ''' 固定費比率対象科目のみ表示を取得または設定します
    ''' </summary>
    ''' <value>
    ''' 固定費比較対象科目のみ表示します
    ''' </value>
    ''' <returns>固定費比率対象科目かどうか</returns>
    ''' <remarks>固定費比率で参照する要素範囲(売上原価:RangeUriagegenka 販管費:RangeHankanhi 生産原価:RangeSeizogenka その他損益調整計上:RangeSonnekiChosei)</remarks>
    <Category("Jalnorex"), DefaultValue(False), Description("固定費比率対象科目のみ表示を取得または設定します")> _
    Public Property IsKoteihiOnlyFlg() As Boolean
        Get
            Return m_IsKoteihiOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' Turning this on makes each rebuild call the gateway once for each of four range
            ' names.
            If m_IsKoteihiOnlyFlg <> Value Then
                m_IsKoteihiOnlyFlg = Value
                MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>
    ''' 科目体系内部IDを取得または設定します
    ''' </summary>
    ''' <value>表示する科目体系内部ID</value>
    ''' <returns>科目体系内部ID</returns>
    ''' <remarks>データベースから再取得します</remarks>
    <Category("Jalnorex"), DefaultValue(0), Description("科目体系内部IDを取得または設定します")> _
    Public Property KamokuTaikeiNaibuID() As Integer
        Get
            Return m_KamokuTaikeiNaibuID
        End Get
        Set(ByVal Value As Integer)
            ' Unlike the flags, this reloads from the gateway; before InitializeGuide kamokuds is
            ' Nothing, so only the field is stored, and InitializeGuide's load picks it up later.
            If m_KamokuTaikeiNaibuID <> Value Then
                m_KamokuTaikeiNaibuID = Value
                If kamokuds Is Nothing Then Exit Property
                GetDBtoGuideData()
            End If
        End Set
    End Property
    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <value>勘定科目データクラス</value>
    ''' <returns><see cref="ZaiKanjoKamokuGenponData">勘定科目データクラス</see></returns>
    ''' <remarks>現在表示中のビュー情報は引き継がれます</remarks>
    <Category("Jalnorex"), DefaultValue(""), Description("ガイド内のデータセットを取得または設定します")> _
    Public Overloads Property GuideData() As ZaiKanjoKamokuGenponData
        Get
            Return kamokuds
        End Get
        Set(ByVal Value As ZaiKanjoKamokuGenponData)
            ' Nothing is ignored and the current data stays.
            If Value Is Nothing Then Exit Property

            Dim rowFilter As String
            Dim sort As String
            ' The previous view's filter and sort are carried over to the new table's default
            ' view. Guideds is not rebuilt here; it keeps the rows built from the earlier data
            ' until MakeGuideDs runs again.
            If KamokuView IsNot Nothing Then
                rowFilter = KamokuView.RowFilter
                sort = KamokuView.Sort

            End If
            kamokuds = Value
            KamokuView = kamokuds.Tables(0).DefaultView
            KamokuView.RowFilter = rowFilter
            KamokuView.Sort = sort
        End Set
    End Property
    ''' <summary>
    ''' ガイドの初期化を行います
    ''' </summary>
    ''' <remarks>
    ''' DBから科目コード一覧を取得してガイドを組み立てます。<BR/>
    ''' ガイド用のフォームをセットします。<BR/>
    ''' ガイド用データセットを条件にそったものにいったん絞り込んでおきます
    ''' </remarks>
    Public Overloads Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        ' UserContext must come from the parent form before GetDBtoGuideData, because the gateway
        ' call uses it.
        UserContext = ParentForm.UserContext

        'ColumnFormats()の初期化
        'あらかじめDBからひっぱっておく
        kamokuds = New ZaiKanjoKamokuGenponData
        GetDBtoGuideData()

        '個別の設定
        GuideTitle = "勘定科目"   'タイトル
        ' Both indices refer to Guideds columns: 0 is Code and 2 is Name.
        DataIndexTargetCode = 0   '絞込時にコード比較をする行番号
        DataIndexTargetName = 2   '絞込時に漢字比較をする行番号
        'データセット設定
        '表示列の設定
        Dim Columns(4) As Framework.UI.JalnorexGuide2.GuideColumnFormat
        ' Columns(4) has five elements, one per Guideds column in the same order: Code, Hojo,
        ' Name, Furigana, YosoKbn.
        ColumnFormats = Columns
        ColumnFormats(0).Name = "コード"
        ColumnFormats(0).ColumnWidth = 40
        ColumnFormats(0).Visible = True
        ' Unnamed narrow column showing the "*" that MakeGuideDs writes for rows with HojoShiyoKbn
        ' set.
        ColumnFormats(1).Name = ""
        ColumnFormats(1).ColumnWidth = 10
        ColumnFormats(1).Visible = True
        ColumnFormats(2).Name = "勘定科目名称"
        ColumnFormats(2).ColumnWidth = 193
        ColumnFormats(2).Visible = True
        ColumnFormats(3).Name = "フリガナ"
        ColumnFormats(3).ColumnWidth = 100
        ColumnFormats(3).Visible = True
        ' Kept but hidden, so the YosoKbn LIKE filters built by MakeFilter still have a column to
        ' match against.
        ColumnFormats(4).Name = "要素区分"
        ColumnFormats(4).ColumnWidth = 10
        ColumnFormats(4).Visible = False
        IsBigGuide = False    'ダイアログのサイズ(大)
        'FORMSの設定
        GuideFormType = Me.GetType().Assembly.GetType("Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuideForm")

    End Sub
    ''' <summary>
    ''' Fetches the table for the current m_KamokuTaikeiNaibuID and calls AcceptChanges so every row
    ''' is Unchanged. It rebinds KamokuView to the new table's default view, which starts without
    ''' the old filter or sort, then MakeGuideDs reapplies both from the flags.
    ''' </summary>
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        Dim ZaiFwGenponKanjoKamokuGW As New ServiceGateway.ZaiFwGenponKanjoKamokuLogicGW
        kamokuds = ZaiFwGenponKanjoKamokuGW.GetGenponKanjoKamoku(UserContext, m_KamokuTaikeiNaibuID)
        kamokuds.AcceptChanges()
        KamokuView = kamokuds.Tables(0).DefaultView       'ビュー
        MakeGuideDs()
    End Sub
    Public Overloads Sub DisplayGuide()
        ' Shows whatever Guideds the latest MakeGuideDs built, then keeps the base's form instance
        ' so the WithEvents handlers and the search methods reach its grid and buttons.
        DisplayGuide(Guideds)

        myGuideForm = m_GuideForm
    End Sub
    ''' <summary>
    ''' Builds one RowFilter from the flags, sorts by code, then copies the visible rows into a new
    ''' Guideds table, so Guideds always reflects the flags at the time of the last call.
    ''' </summary>
    Private Sub MakeGuideDs()
        If KamokuView Is Nothing Then Exit Sub

        ' Skipped in the designer, so setting a flag in the property grid makes no gateway call.
        If Me.DesignMode Then Exit Sub

        '勘定科目
        Dim FilterStr As String
        ' Every simple clause ends in " AND " and the last one is trimmed below. For example, the
        ' KamokuOnly and PL flags give "ShiyoKbn = '1' AND BSPLKbn = 'P' AND ", trimmed to
        ' "ShiyoKbn = '1' AND BSPLKbn = 'P'"; with every flag off the filter is empty and all rows
        ' show.
        Dim sbRowFilter As New StringBuilder
        If m_IsUseKamokuOnlyFlg Then
            sbRowFilter.Append("ShiyoKbn = '1' AND ")
        End If
        If m_IsUseHojoOnlyFlg Then
            sbRowFilter.Append("HojoShiyoKbn = True AND ")
        End If
        If m_IsUseBumonOnlyFlg Then
            sbRowFilter.Append("BumonShiyoKbn = True AND ")
        End If
        If m_IsPLKamokuOnlyFlg Then
            sbRowFilter.Append("BSPLKbn = 'P' AND ")
        End If
        ' Builds one OR group of prefix matches over all four ranges and appends it last, with no
        ' trailing AND. If the ranges return X and Y, the group is " ( YosoKbn LIKE 'X%' OR
        ' YosoKbn LIKE 'Y%' ) ".
        If m_IsKoteihiOnlyFlg Then  '固定費比率用の絞込
            Dim YosoList As String()
            YosoList = New String(3) {"RangeUriagegenka", "RangeHankanhi", "RangeSeizogenka", "RangeSonnekiChosei"}
            Dim YosoFilter As String = " ( "
            For Each y As String In YosoList
                yosoData = GW.GetYosoShikibetsuData(UserContext, y)
                For Each yrow As DataRow In yosoData.M_ZaiYosoShikibetsu.Rows
                    Dim YosoKbn As String = NStr(yrow("YosoKbn"))
                    ' Empty codes are skipped; if none remain, the group is " (  ) " and is left
                    ' out, so the other conditions stand alone.
                    If Not YosoKbn.Equals("") Then
                        YosoFilter = YosoFilter & "YosoKbn LIKE '" & YosoKbn & "%' OR "
                    End If
                Next
            Next
            If YosoFilter.EndsWith(" OR ") Then
                YosoFilter = YosoFilter.Remove(YosoFilter.Length - 4, 4)
            End If
            YosoFilter = YosoFilter & " ) "
            If Not YosoFilter.Equals(" (  ) ") Then
                sbRowFilter.Append(YosoFilter)
            End If
        End If
        FilterStr = sbRowFilter.ToString
        If FilterStr.EndsWith(" AND ") Then
            FilterStr = FilterStr.Remove(FilterStr.Length - 5, 5)
        End If
        'データセット設定
        KamokuView.RowFilter = FilterStr       'ビュー

        'ガイド作成用データセット作成
        KamokuView.Sort = "KamokuCodeChar"
        Guideds = New DataSet("Guideds")
        ' Makes string comparisons in filters and selects on this DataSet case-sensitive.
        Guideds.CaseSensitive = True
        Guideds.Tables.Add("GuideInfo")
        Guideds.Tables(0).Columns.Add(New DataColumn("Code", GetType(String)))
        Guideds.Tables(0).Columns.Add(New DataColumn("Hojo", GetType(String)))
        Guideds.Tables(0).Columns.Add(New DataColumn("Name", GetType(String)))
        Guideds.Tables(0).Columns.Add(New DataColumn("Furigana", GetType(String)))
        Guideds.Tables(0).Columns.Add(New DataColumn("YosoKbn", GetType(String)))
        ' One guide row per row visible through the filtered, sorted view.
        For Each r As DataRowView In KamokuView
            Dim row As DataRow
            row = Guideds.Tables(0).NewRow
            row.Item("Code") = NStr(r.Item("KamokuCode"))
            If NBool(r.Item("HojoShiyoKbn")) Then
                row.Item("Hojo") = "*"
            Else
                row.Item("Hojo") = ""
            End If
            row.Item("Name") = NStr(r.Item("HyojiName"))
            row.Item("Furigana") = NStr(r.Item("Furigana"))
            row.Item("YosoKbn") = NStr(r.Item("YosoKbn"))
            Guideds.Tables(0).Rows.Add(row)
        Next
        ' Leaves every new guide row Unchanged.
        Guideds.AcceptChanges()
    End Sub
    ''' <summary>
    ''' 科目コードから科目内部IDを取得します
    ''' </summary>
    ''' <param name="KamokuCode">科目コード</param>
    ''' <returns>科目内部ID</returns>
    ''' <remarks></remarks>
    Public Function GetKamokuNaibuID(ByVal KamokuCode As Integer) As Integer
        ' -1 is returned when no row, or more than one row, matches.
        Dim KamokuNaibuID As Integer = -1
        Dim RowFilter As String
        RowFilter = "KamokuCode = " & KamokuCode
        ' Prefixing the view's filter limits the lookup to rows the guide shows. For example,
        ' "ShiyoKbn = '1'" and code 1234 give "ShiyoKbn = '1' AND KamokuCode = 1234".
        If KamokuView.RowFilter <> "" Then
            RowFilter = KamokuView.RowFilter & " AND " & RowFilter
        End If
        Dim selectedRows() As DataRow
        selectedRows = kamokuds.M_ZaiKanjoKamokuGenpon.Select(RowFilter)
        ' Exactly one match is required; duplicates count as not found.
        If selectedRows.Length = 1 Then
            KamokuNaibuID = NInt(selectedRows(0)("KamokuNaibuID"))
        End If
        Return KamokuNaibuID

    End Function
    Public Sub New()
        MyBase.New()
        GW = New ServiceGateway.ZaiFwGenponKanjoKamokuLogicGW
    End Sub
    ''' <summary>
    '''   科目内部IDから科目名を取得します
    ''' </summary>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <returns>科目名称</returns>
    ''' <remarks></remarks>
    Public Function GetKamokuName(ByVal KamokuNaibuID As Integer) As String
        ' Stays Nothing unless exactly one row passes the combined filter.
        Dim KamokuName As String = Nothing
        Dim RowFilter As String
        RowFilter = "KamokuNaibuID = " & KamokuNaibuID
        If KamokuView.RowFilter <> "" Then
            RowFilter = KamokuView.RowFilter & " AND " & RowFilter
        End If
        Dim selectedRows() As DataRow
        selectedRows = kamokuds.M_ZaiKanjoKamokuGenpon.Select(RowFilter)
        If selectedRows.Length = 1 Then
            KamokuName = NStr(selectedRows(0)("HyojiName"))
        End If
        Return KamokuName
    End Function

    ''' <summary>
    '''  科目内部IDから補助利用区分を取得します
    ''' </summary>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <returns>補助利用区分</returns>
    Public Function GetHojoUseKbn(ByVal KamokuNaibuID As Integer) As Boolean
        ' False both when there is no unique match and when the matched row's flag is off.
        Dim HojoUseKbn As Boolean = False

        Dim RowFilter As String
        RowFilter = "KamokuNaibuID = " & KamokuNaibuID
        If KamokuView.RowFilter <> "" Then
            RowFilter = KamokuView.RowFilter & " AND " & RowFilter
        End If
        Dim selectedRows() As DataRow
        selectedRows = kamokuds.M_ZaiKanjoKamokuGenpon.Select(RowFilter)
        If selectedRows.Length = 1 Then
            HojoUseKbn = NBool(selectedRows(0)("HojoShiyoKbn"))
        End If
        Return HojoUseKbn
    End Function
    ''' <summary>
    ''' 科目内部IDから選択行を取得します
    ''' </summary>
    ''' <param name="KamokuNaibuID">科目内部ID</param>
    ''' <returns>該当する科目の選択行</returns>
    ''' <remarks></remarks>
    Public Function GetSelectRow(ByVal KamokuNaibuID As Integer) As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
        ' Select returns the table's own row, so the caller gets the row held in kamokuds; it
        ' stays Nothing unless the match is unique.
        Dim Row As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow = Nothing

        Dim RowFilter As String
        RowFilter = "KamokuNaibuID = " & KamokuNaibuID
        If KamokuView.RowFilter <> "" Then
            RowFilter = KamokuView.RowFilter & " AND " & RowFilter
        End If
        Dim selectedRows() As DataRow
        selectedRows = kamokuds.M_ZaiKanjoKamokuGenpon.Select(RowFilter)
        If selectedRows.Length = 1 Then
            Row = selectedRows(0)
        End If
        Return Row
    End Function
    ''' <summary>
    ''' コードサーチ関数
    ''' </summary>
    ''' <param name="KamokuCode">サーチするコード</param>
    ''' <returns>該当データ有りTrueを返す</returns>
    ''' <remarks></remarks>
    Private Function SelectHeader(ByVal KamokuCode As Integer) As Boolean
        ' Scans the grid for the code; an exact match selects that row and calls SenderCellClick.
        ' Otherwise the row with the smallest code above the target becomes active. With rows
        ' 1100, 1200 and 1300 and a target of 1150, 1200 (difference 50) is chosen; 1300
        ' (difference 150) does not replace it.
        Dim RowID As Integer      'カーソル移動結果、該当データは何行目になったかを返す
        Dim Row As Integer        '比較原因となった行
        Dim ret As Boolean = False 'データ見つかったかフラグ
        Dim compres As Integer    '見つかった行と検索データの差分
        Dim bufcomp As Integer = Integer.MaxValue '差分格納用
        Dim InitialFilter As String = GuideView.RowFilter

        DgdGuide.Redraw = False
        ' Resets the tab buttons to the All state, because the filter set below replaces any tab
        ' filter.
        TAB_Change()
        GuideView.Sort = "Code"
        ' Replaces the view's current filter, tab filters included, for the duration of the scan.
        GuideView.RowFilter = "Code > 0 "

        For Row = 0 To DgdGuide.Rows.Count - 1
            RowID = NInt(DgdGuide.Item(0, Row).Value)
            If RowID = KamokuCode Then
                '完全一致の場合
                DgdGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, Row)
                SenderCellClick()
                ret = True
                Exit For
            ElseIf RowID > KamokuCode Then
                ' 部分一致データより大きい場合なので
                '今までの差分より小さい場合は記憶をクリアする
                compres = RowID - KamokuCode
                ' Only a strictly smaller difference moves the cursor, so the first and closest
                ' larger code wins.
                If bufcomp > compres Then
                    bufcomp = compres
                    DgdGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, Row)
                    DgdGuide.TopLeft = DgdGuide.ActivePosition
                    ret = True
                End If
            End If
        Next
        ' The earlier filter is restored only when nothing was found; after a hit, the view keeps
        ' the "Code > 0" filter and the Code sort.
        If Not ret Then
            GuideView.RowFilter = InitialFilter
        End If
        If DgdGuide IsNot Nothing Then
            DgdGuide.Redraw = True
        End If
        Return ret

    End Function
    ''' <summary>
    ''' フリガナ検索
    ''' 検索したい文字が入っている行へフォーカスを移動する
    ''' </summary>
    ''' <param name="FuriganaString">検索対象の文字</param>
    ''' <remarks>
    ''' 検索したい値が入っている行へ行を移動します<BR/>
    ''' 見つからなかった場合は画面に変化は発生しません<BR/>
    ''' </remarks>
    Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        Dim BufRowFilter As String = GuideView.RowFilter
        Dim ret As Boolean
        DgdGuide.Redraw = False
        TAB_Change()
        ' Prefix match on the reading column; the input goes through EscapeQ before it is put
        ' inside the quoted pattern.
        GuideView.RowFilter = "Furigana Like'" & Strings.EscapeQ(FuriganaString, True) & "*'"
        ' With no match the old filter comes back; with one match that row is selected and
        ' clicked; with several, the grid keeps only the matching rows and no row is picked.
        Select Case GuideView.Count
            Case 0
                '見つからなかった
                GuideView.RowFilter = BufRowFilter
                ret = False
            Case 1
                '見つかった
                DgdGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                SenderCellClick()
                ret = True
            Case Else
                '一つ以上あった
                ret = True
        End Select
        If DgdGuide IsNot Nothing Then
            DgdGuide.Redraw = True
        End If
        Return ret
    End Function
    ''' <summary>
    ''' ガイドの検索をします
    ''' </summary>
    ''' <param name="KamokuCode">検索内容</param>
    ''' <returns>検索結果有りならTrue</returns>
    ''' <remarks>
    ''' 検索内容がコード形式なら、科目コード検索(4桁以下)を行います。<BR/>
    ''' 科目コード検索で対象が見つからなかった場合、<BR/>またそれ以外の形式ならフリガナ検索を行います。
    ''' <BR/>フリガナの検索は前方一致で行います。
    ''' </remarks>
    Public Function SearchGuide(ByVal KamokuCode As String) As Boolean
        Dim ret As Boolean = False

        '数字と判断されるなら科目コードを探しに行く
        If IsNumeric(KamokuCode) And KamokuCode.Length < 5 Then
            ret = SelectHeader(NInt(KamokuCode))

            If ret = False Then
                ret = SelectFurigana(KamokuCode)
            End If
        Else
            ret = SelectFurigana(KamokuCode)
        End If
        Return ret

    End Function
    Private Sub myGuideForm_Click_All() Handles myGuideForm.Click_All
        ' Clears only the form's view filter; the flag conditions from MakeGuideDs are already
        ' fixed in the Guideds rows, so they still apply.
        myGuideForm.GuideView.RowFilter = ""
    End Sub

    Private Sub myGuideForm_Click_Shisan() Handles myGuideForm.Click_Shisan
        ' Each tab handler fetches its range's element codes through MakeFilter and filters the
        ' form's view with them.
        myGuideForm.GuideView.RowFilter = MakeFilter("RangeShisan")
    End Sub
    Private Sub myGuideForm_Click_Fusai() Handles myGuideForm.Click_Fusai
        myGuideForm.GuideView.RowFilter = MakeFilter("RangeFusai")
    End Sub
    Private Sub myGuideForm_Click_Junshisan() Handles myGuideForm.Click_Junshisan
        myGuideForm.GuideView.RowFilter = MakeFilter("RangeJunShisan")

    End Sub
    Private Sub myGuideForm_Click_Hiyo() Handles myGuideForm.Click_Hiyo
        myGuideForm.GuideView.RowFilter = MakeFilter("RangeHiyo2")
    End Sub
    Private Sub myGuideForm_Click_Shueki() Handles myGuideForm.Click_Shueki
        myGuideForm.GuideView.RowFilter = MakeFilter("RangeShueki")
    End Sub
    Private Sub myGuideForm_Click_Seizo() Handles myGuideForm.Click_Seizo
        myGuideForm.GuideView.RowFilter = MakeFilter("RangeSeizogenka")
    End Sub

    ''' <summary>
    ''' Builds the same OR group as the fixed-cost branch of MakeGuideDs, for one range. An empty
    ''' range returns "", which shows every row just as the All tab does.
    ''' </summary>
    Private Function MakeFilter(ByVal YosoRange As String) As String
        yosoData = GW.GetYosoShikibetsuData(UserContext, YosoRange)
        Dim YosoFilter As String = " ( "
        For Each yrow As DataRow In yosoData.M_ZaiYosoShikibetsu.Rows
            Dim YosoKbn As String = NStr(yrow("YosoKbn"))
            If Not YosoKbn.Equals("") Then
                YosoFilter = YosoFilter & "YosoKbn LIKE '" & YosoKbn & "%' OR "
            End If
        Next
        If YosoFilter.EndsWith(" OR ") Then
            YosoFilter = YosoFilter.Remove(YosoFilter.Length - 4, 4)
        End If
        YosoFilter = YosoFilter & " ) "
        If YosoFilter.Equals(" (  ) ") Then
            YosoFilter = ""
        End If
        Return YosoFilter
    End Function

    ''' <summary>
    ''' Puts the tab strip into the All state: btnAll and pic1 come to the front and btnAll is
    ''' highlighted while the other tab buttons turn Silver. It changes no filter itself; the
    ''' calling search sets the filter.
    ''' </summary>
    Private Sub TAB_Change()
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
End Class
