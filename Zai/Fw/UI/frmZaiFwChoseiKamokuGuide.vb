' Presents adjustment subject master rows as a two-column code and name pick list, limited to rows
' whose ChoseiInputKbn equals the form's ChoseiInputKbn property. InitializeGuide takes the user
' context from the parent form and loads the master through the gateway into Choseids. MakeGuideDs
' then filters ChoseiView and copies its rows into a fresh Guideds set, which DisplayGuide hands
' to the base class. Changing ChoseiInputKbn runs MakeGuideDs again, so the list follows it. The
' lookup functions search the master table but add the view's current RowFilter, so they find only
' rows the guide would show.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' --------------------------------------------------------------------------------
''' <summary>
''' 調整科目のガイドフォームです
''' </summary>
''' <remarks>
''' </remarks>
''' --------------------------------------------------------------------------------
Public Class frmZaiFwChoseiKamokuGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

#Region "プロパティ"
    '調整入力区分プロパティ
    Private m_ChoseiInputKbn As String

    '----------------------------------------------------------
    ' 説明:   調整入力区分プロパティ 
    ' 引数:   
    '           ChoseiInputKbn:調整入力区分
    ' 戻り値: なし
    ' 解説:   調整入力区分プロパティ 
    '----------------------------------------------------------
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Description("調整入力区分を取得または設定します")> _
    Public Property ChoseiInputKbn() As String
        Get
            Return m_ChoseiInputKbn
        End Get
        Set(ByVal Value As String)
            ' Setting the same value again does nothing. A new value refilters ChoseiView and
            ' rebuilds Guideds. Before any data is loaded, the value is only stored, because
            ' MakeGuideDs exits while ChoseiView is Nothing.
            If m_ChoseiInputKbn = Value Then Exit Property
            m_ChoseiInputKbn = Value
            Call MakeGuideDs()
        End Set
    End Property
#End Region

#Region "変数定義"
    '調整科目データセットオブジェクト
    Private Choseids As ZaiCFChoseiKamokuData
    '調整科目ビューオブジェクト
    Private ChoseiView As DataView
    '画面表示専用データセットオブジェクト
    Private Guideds As DataSet
#End Region

#Region "プロパティ(GuideData)の定義"
    '----------------------------------------------------------
    ' 説明:   調整科目ガイドデータセットプロパティ
    ' 引数:   なし
    ' 戻り値: 調整科目ガイドDataSet
    ' 解説:   調整科目ガイドデータセットを取得または設定します
    '----------------------------------------------------------
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Description("ガイド内のデータセットを取得または設定します")> _
    Public Property GuideData() As ZaiCFChoseiKamokuData
        Get
            Return Choseids
        End Get
        Set(ByVal Value As ZaiCFChoseiKamokuData)
            ' A Nothing value is ignored and the current data stays in place.
            If Value Is Nothing Then Exit Property

            'フィルタ
            Dim filterStr As String
            Dim sortStr As String
            ' The old view's filter and sort are captured so the new table's default view behaves
            ' the same; on the first assignment both stay Nothing.
            If Not (ChoseiView Is Nothing) Then
                filterStr = ChoseiView.RowFilter
                sortStr = ChoseiView.Sort
            End If

            '調整科目マスタ退避
            Choseids = Value
            ChoseiView = Choseids.Tables(0).DefaultView

            '復元
            ChoseiView.RowFilter = filterStr
            ' Only the view is replaced here; Guideds keeps its earlier rows until MakeGuideDs
            ' runs again.
            ChoseiView.Sort = sortStr
        End Set
    End Property
#End Region

#Region "初期処理 (InitializeGuide)"
    '----------------------------------------------------------
    ' 説明:    初期表示処理 
    ' 引数:   
    ' 戻り値: なし
    ' 解説:   フォームのガイドを初期表示する処理です
    ' 備考:   
    '----------------------------------------------------------
    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        ' UserContext must be set before GetDBtoGuideData, because the gateway query receives it.
        UserContext = ParentForm.UserContext

        '調整科目マスタデータセット
        Choseids = New ZaiCFChoseiKamokuData

        'データベースから検索処理呼び出し
        Call GetDBtoGuideData()

        'ガイドのタイトルを指定、データセットの列名を指定
        '共通処理
        '調整科目名称は二項目に対応
        GuideTitle = "調整科目"
        ' Indexes 0 and 1 match the Code and Name columns that MakeGuideDs creates in that order.
        DataIndexTargetCode = 0
        DataIndexTargetName = 1

        '--------------------
        'ガイド一覧の各列の設定
        '--------------------
        ReDim ColumnFormats(1)

        '列1
        ColumnFormats(0).Name = "コード"
        ColumnFormats(0).ColumnWidth = 40
        ColumnFormats(0).Visible = True
        '列2
        ColumnFormats(1).Name = "調整科目名称"
        ColumnFormats(1).ColumnWidth = 203
        ColumnFormats(1).Visible = True
    End Sub
#End Region

#Region "ガイドデータ取得 (GetDBtoGuideData)"
    '----------------------------------------------------------
    ' 説明:    ガイド用データ取得 
    ' 引数:    なし
    ' 戻り値: なし
    ' 解説: 　 新しいガイドデータセットを取得 
    '          調整科目マスタデータセットを取得
    ' 備考:   
    '----------------------------------------------------------
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        '押下されたガイド名に応じたデータセットを取得する
        Dim gw As New ZaiFwChoseiKamokuLogicGW

        ' The gateway result replaces the empty set created in InitializeGuide.
        Choseids = gw.GetChoseiKamoku2(UserContext)
        ' AcceptChanges marks the loaded rows Unchanged, so only later edits count as pending
        ' changes.
        Choseids.AcceptChanges()

        ChoseiView = Choseids.M_ZaiCFChoseiKamoku.DefaultView

        '表示用データセットを生成する
        Call MakeGuideDs()
    End Sub
#End Region

#Region "ガイドデータセット生成 (MakeGuideDs)"
    '----------------------------------------------------------
    ' 説明:    データセット生成
    ' 引数:   なし 
    ' 戻り値: なし
    ' 解説:   現在の調整科目マスタのデータを共通項目のCode,Nameに読み替え　
    '           新しいガイドデータセットに格納
    ' 備考:   
    '----------------------------------------------------------
    Private Sub MakeGuideDs()
        ' Nothing is built before data is loaded or while the form is in the designer, and Guideds
        ' stays as it was.
        If ChoseiView Is Nothing Then Exit Sub
        If Me.DesignMode = True Then Exit Sub

        '念のためフィルターを掛ける
        ChoseiView.RowFilter = "ChoseiInputKbn = '" + EscapeQ(ChoseiInputKbn, False) + "'"

        ' The RowFilter set just above replaces any filter that GuideData restored, and a new set
        ' is built on each call, so no rows from an earlier filter remain.
        Guideds = New DataSet("Guideds")
        Guideds.Tables.Add("GuideInfo")
        Guideds.CaseSensitive = True

        '列名にCodeとNameをもつ列を新たに生成する
        Guideds.Tables(0).Columns.Add(New DataColumn("Code", GetType(System.String)))
        Guideds.Tables(0).Columns.Add(New DataColumn("Name", GetType(System.String)))

        '上記で生成したテーブルに値を格納する

        Dim row As DataRow
        ' Rows are copied in view order, so only rows passing the filter appear, sorted by any
        ' Sort that GuideData restored.
        For Each rowView As DataRowView In ChoseiView
            row = Guideds.Tables(0).NewRow
            row("Code") = rowView("ChoseiKamokuCode")
            '調整科目名称
            row("Name") = rowView("ChoseiKamokuName")
            Guideds.Tables(0).Rows.Add(row)
        Next

        ' AcceptChanges leaves the copied rows Unchanged rather than Added.
        Guideds.AcceptChanges()
    End Sub
#End Region

#Region "ガイド表示処理 (DisplayGuide)"
    '----------------------------------------------------------
    ' 説明:   ガイド表示
    ' 引数:   なし 
    ' 戻り値: なし
    ' 解説:   ドラッグ可能なガイドテーブルを表示する
    ' 備考:   
    '----------------------------------------------------------
    Public Overloads Sub DisplayGuide()
        ' Guideds is still Nothing here if MakeGuideDs has not yet built it.
        Call DisplayGuide(Guideds)
    End Sub
#End Region

#Region "調整科目名称提供 (GetChoseiKamokuName)"
    '----------------------------------------------------------
    ' 説明:    調整科目内部ID提供 
    ' 引数:    調整科目コード
    ' 戻り値: 調整科目内部ID
    ' 解説:   MainDSから目的の調整科目内部IDの提供
    ' 備考:   
    '----------------------------------------------------------
    Public Function GetChoseiKamokuNaibuID(ByVal ChoseiKamokuCode As String) As Integer
        ' Returns -1 unless exactly one row matches; ChoseiView must already be set by
        ' GetDBtoGuideData or GuideData.
        Dim ChoseiKamokuNaibuID As Integer = -1
        Dim filterStr As String
        filterStr = "ChoseiKamokuCode = '" + EscapeQ(ChoseiKamokuCode, False) + "'"
        ' Prefixing the view's RowFilter limits Select to rows the guide shows; Select runs on the
        ' table, so the view's Sort has no effect.
        If Not ChoseiView.RowFilter = "" Then
            filterStr = ChoseiView.RowFilter + " AND " + filterStr
        End If
        Dim drs As DataRow() = Choseids.M_ZaiCFChoseiKamoku.Select(filterStr)
        If drs.Length = 1 Then
            ChoseiKamokuNaibuID = NInt(drs(0)("ChoseiKamokuNaibuID"))
        End If
        Return ChoseiKamokuNaibuID
    End Function

    '----------------------------------------------------------
    ' 説明:    マスタ名称提供 
    ' 引数:    調整科目内部ID
    ' 戻り値: 調整科目名称
    ' 解説:   MainDSから目的の調整科目名称の提供
    ' 備考:   
    '----------------------------------------------------------
    Public Function GetChoseiKamokuName(ByVal ChoseiKamokuNaibuID As Integer) As String
        Dim ChoseiKamokuName As String = Nothing
        Dim filterStr As String
        ' Example: with view filter X and ID 5, the final filter is X AND ChoseiKamokuNaibuID = 5;
        ' the numeric ID is not quoted.
        filterStr = "ChoseiKamokuNaibuID = " & ChoseiKamokuNaibuID
        If Not ChoseiView.RowFilter = "" Then
            filterStr = ChoseiView.RowFilter + " AND " + filterStr
        End If
        Dim drs As DataRow() = Choseids.M_ZaiCFChoseiKamoku.Select(filterStr)
        ' A unique match is required; otherwise Nothing is returned.
        If drs.Length = 1 Then
            ChoseiKamokuName = NStr(drs(0)("ChoseiKamokuName"))
        End If
        Return ChoseiKamokuName
    End Function
#End Region

#Region "行取得 (GetSelectRow)"
    '----------------------------------------------------------
    ' 説明:   行取得
    ' 引数：ChoseiKamokuNaibuID   ：調整科目内部ID 
    ' 戻り値: ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow
    ' 解説:   選択された行を取得する
    ' 備考:   
    '----------------------------------------------------------
    Public Function GetSelectRow(ByVal ChoseiKamokuNaibuID As Integer) _
                        As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow
        ' Returns the typed row from the master table, not from Guideds, or Nothing when the ID is
        ' not unique among the visible rows.
        Dim RetData As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow = Nothing
        Dim filterStr As String
        filterStr = "ChoseiKamokuNaibuID = " & ChoseiKamokuNaibuID
        If Not ChoseiView.RowFilter = "" Then
            filterStr = ChoseiView.RowFilter + " AND " + filterStr
        End If
        Dim drs As DataRow() = Choseids.M_ZaiCFChoseiKamoku.Select(filterStr)
        If drs.Length = 1 Then
            RetData = DirectCast(drs(0), ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow)
        End If
        Return RetData
    End Function
#End Region
End Class
