' Presents adjustment input category rows as a two-column code and name pick list, with lookups
' and previous and next navigation over them. InitializeGuide takes the user context from the
' parent form. GetDBtoGuideData loads the categories through the gateway into Choseids and sets
' ChoseiView. MakeGuideDs copies the view's rows into a fresh Guideds set that DisplayGuide hands
' to the base class, and it applies no filter of its own. Name and row lookups honour the view's
' current RowFilter, while GetPrevInputKbn and GetNextInputKbn clear that filter before walking
' the view in order.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' --------------------------------------------------------------------------------
''' <summary>
''' 調整入力データガイドフォームです
''' </summary>
''' <remarks>
''' </remarks>
''' --------------------------------------------------------------------------------
Public Class frmZaiFwChoseiNyuryokuGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

#Region "変数定義"
    '調整入力区分データセットオブジェクト
    Private Choseids As ZaiCFChoseiInputKbnNameData
    '調整入力区分ビューオブジェクト
    Private ChoseiView As DataView
    '画面表示専用データセットオブジェクト
    Private Guideds As DataSet
#End Region

#Region "プロパティ(GuideData)の定義"
    '----------------------------------------------------------
    ' 説明:   調整入力区分ガイドデータセットプロパティ
    ' 引数:   なし
    ' 戻り値: 調整入力区分ガイドDataSet
    ' 解説:   調整入力区分ガイドデータセットを取得または設定します
    '----------------------------------------------------------
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Description("ガイド内のデータセットを取得または設定します")> _
    Public Property GuideData() As ZaiCFChoseiInputKbnNameData
        Get
            Return Choseids
        End Get
        Set(ByVal Value As ZaiCFChoseiInputKbnNameData)
            ' A Nothing value is ignored and the current data stays in place.
            If Value Is Nothing Then Exit Property

            'フィルタ
            Dim filterStr As String
            Dim sortStr As String
            ' The old view's filter and sort carry over to the new table's default view; Guideds
            ' is not rebuilt here.
            If Not (ChoseiView Is Nothing) Then
                filterStr = ChoseiView.RowFilter
                sortStr = ChoseiView.Sort
            End If

            '調整入力区分マスタ退避
            Choseids = Value
            ChoseiView = Choseids.Tables(0).DefaultView

            '復元
            ChoseiView.RowFilter = filterStr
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

        '調整入力区分マスタデータセット
        Choseids = New ZaiCFChoseiInputKbnNameData

        'データベースから検索処理呼び出し
        Call GetDBtoGuideData()

        'ガイドのタイトルを指定、データセットの列名を指定
        '共通処理
        GuideTitle = "調整入力区分"
        ' Indexes 0 and 1 match the Code and Name columns that MakeGuideDs creates in that order.
        DataIndexTargetCode = 0
        DataIndexTargetName = 1

        '--------------------
        'ガイド一覧の各列の設定
        '--------------------
        ReDim ColumnFormats(1)

        '列1
        ColumnFormats(0).Name = "区分"
        ColumnFormats(0).ColumnWidth = 40
        ColumnFormats(0).Visible = True
        '列2
        ColumnFormats(1).Name = "調整入力区分名称"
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
    '          調整入力区分データセットを取得
    ' 備考:   
    '----------------------------------------------------------
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        '押下されたガイド名に応じたデータセットを取得する
        Dim gw As New ZaiFwChoseiNyuryokuLogicGW

        ' The gateway result replaces the empty set created in InitializeGuide, and AcceptChanges
        ' leaves its rows Unchanged.
        Choseids = gw.GetChoseiKubun(UserContext)
        Choseids.AcceptChanges()

        ChoseiView = Choseids.Tables(0).DefaultView

        '表示用データセットを生成する
        Call MakeGuideDs()
    End Sub
#End Region

#Region "ガイドデータセット生成 (MakeGuideDs)"
    '----------------------------------------------------------
    ' 説明:    データセット生成
    ' 引数:   なし 
    ' 戻り値: なし
    ' 解説:   現在の調整入力区分のデータを共通項目のCode,Nameに読み替え　
    '           新しいガイドデータセットに格納
    ' 備考:   
    '----------------------------------------------------------
    Private Sub MakeGuideDs()
        ' Nothing is built before data is loaded or while the form is in the designer.
        If ChoseiView Is Nothing Then Exit Sub
        If Me.DesignMode = True Then Exit Sub

        ' A new set is built on each call, holding exactly the rows visible through the view at
        ' that moment.
        Guideds = New DataSet("Choseids")
        Guideds.CaseSensitive = True
        Guideds.Tables.Add("GuideInfo")

        '列名にCodeとNameをもつ列を新たに生成する
        Guideds.Tables(0).Columns.Add(New DataColumn("Code", GetType(System.String)))
        Guideds.Tables(0).Columns.Add(New DataColumn("Name", GetType(System.String)))

        '上記で生成したテーブルに値を格納する

        Dim row As DataRow
        ' Rows are taken in view order, so any RowFilter or Sort restored through GuideData, or
        ' cleared by the navigation functions, shapes the list.
        For Each rowView As DataRowView In ChoseiView
            row = Guideds.Tables(0).NewRow
            row("Code") = rowView("ChoseiInputKbn")
            '調整入力区分名称
            row("Name") = rowView("ChoseiInputKbnName")
            Guideds.Tables(0).Rows.Add(row)
        Next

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

#Region "調整入力区分名称提供 (GetChoseiKbnName)"
    '----------------------------------------------------------
    ' 説明:    マスタ名称提供 
    ' 引数：ChoseiInputKbn   ：調整入力区分 
    ' 戻り値: 調整入力区分名称
    ' 解説:   MainDSから目的の調整入力区分名称の提供
    ' 備考:   
    '----------------------------------------------------------
    Public Function GetChoseiKbnName(ByVal ChoseiInputKbn As String) As String
        ' Returns Nothing unless exactly one row matches; the view's RowFilter is prepended, so a
        ' category hidden by it is not found.
        Dim ChoseiInputKbnName As String = Nothing
        Dim filterStr As String
        filterStr = "ChoseiInputKbn = '" & EscapeQ(ChoseiInputKbn, False) + "'"
        If Not ChoseiView.RowFilter = "" Then
            filterStr = ChoseiView.RowFilter + " AND " + filterStr
        End If
        Dim drs As DataRow() = Choseids.M_ZaiCFChoseiInputKbnName.Select(filterStr)
        If drs.Length = 1 Then
            ChoseiInputKbnName = NStr(drs(0)("ChoseiInputKbnName"))
        End If
        Return ChoseiInputKbnName
    End Function

    '----------------------------------------------------------
    ' 説明:   行取得
    ' 引数：ChoseiInputKbn   ：調整入力区分 
    ' 戻り値: ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
    ' 解説:   選択された行を取得する
    ' 備考:   
    '----------------------------------------------------------
    Public Function GetSelectRow(ByVal ChoseiInputKbn As String) _
                        As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
        ' Returns the typed row from the category table itself, or Nothing when the category is
        ' missing or not unique among visible rows.
        Dim RetData As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow = Nothing
        Dim filterStr As String
        filterStr = "ChoseiInputKbn = '" & EscapeQ(ChoseiInputKbn, False) + "'"
        If Not ChoseiView.RowFilter = "" Then
            filterStr = ChoseiView.RowFilter + " AND " + filterStr
        End If
        Dim drs As DataRow() = Choseids.M_ZaiCFChoseiInputKbnName.Select(filterStr)
        If drs.Length = 1 Then
            RetData = DirectCast(drs(0), ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow)
        End If
        Return RetData
    End Function

    '----------------------------------------------------------
    ' 説明:   前行取得
    ' 引数：ChoseiInputKbn   ：調整入力区分 
    ' 戻り値: ChoseiInputKbn
    ' 解説:   選択された行の前行のデータを取得する
    ' 備考:   
    '----------------------------------------------------------
    Public Function GetPrevInputKbn(ByVal ChoseiInputKbn As String) As String
        ' Returns the category just before the given one in view order, or Nothing when it is
        ' first or absent. Example: with order 1, 2, 3, input 2 gives 1 and input 1 gives Nothing.
        Dim Prevkbn As String = Nothing
        ' The cleared filter stays in place afterwards, so later lookups and MakeGuideDs calls see
        ' every row.
        ChoseiView.RowFilter = ""
        For i As Integer = 0 To ChoseiView.Count - 1
            ' The scan continues after a match, so with duplicates the last matching row decides,
            ' unless the first row matches and the loop stops at once.
            If ChoseiInputKbn = CType(ChoseiView.Item(i).Item("ChoseiInputKbn"), String) Then
                '先頭の場合にループを抜ける
                If i = 0 Then Exit For
                Prevkbn = CType(ChoseiView.Item(i - 1).Item("ChoseiInputKbn"), String)
            End If
        Next
        Return Prevkbn
    End Function

    '----------------------------------------------------------
    ' 説明:   後行取得
    ' 引数：ChoseiInputKbn   ：調整入力区分 
    ' 戻り値: ChoseiInputKbn
    ' 解説:   選択された行の後行のデータを取得する
    ' 備考:   
    '----------------------------------------------------------
    Public Function GetNextInputKbn(ByVal ChoseiInputKbn As String) As String
        ' Returns the category just after the given one in view order, or Nothing when it is last
        ' or absent. Example: with order 1, 2, 3, input 2 gives 3 and input 3 gives Nothing.
        Dim Nextkbn As String = Nothing
        ' Like GetPrevInputKbn, this clears the view's RowFilter for good, widening later lookups
        ' to the whole table.
        ChoseiView.RowFilter = ""
        For i As Integer = 0 To ChoseiView.Count - 1
            ' With duplicate values, the result comes from the last matching row that still has a
            ' row after it.
            If ChoseiInputKbn = CType(ChoseiView.Item(i).Item("ChoseiInputKbn"), String) Then
                '最後の場合にループを抜ける
                If i = ChoseiView.Count - 1 Then Exit For
                Nextkbn = CType(ChoseiView.Item(i + 1).Item("ChoseiInputKbn"), String)
            End If
        Next
        Return Nextkbn
    End Function
#End Region

End Class
