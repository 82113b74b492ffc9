' Shows a selectable list of summary accounts (合計科目) loaded through ZaiFwGokeiKamokuLogicGW,
' optionally narrowed to department-use rows or P-classified rows. InitializeGuide takes
' UserContext from ParentForm, loads the data in GetDBtoGuideData and sets the title and two
' columns. MakeGuideDs then filters and sorts GokeiView and copies it into the Guideds set that
' DisplayGuide hands to the base guide. The two flag setters rerun MakeGuideDs, and the lookup
' functions reuse the view's current RowFilter, so a code hidden from the list also fails to
' resolve.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Public Class frmZaiFwGokeiKamokuGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

    '*******************************************************************************************
    '機能：合計科目一覧を表示するガイドフォーム
    '*******************************************************************************************    
#Region "宣言"
    Private m_IsPLKamokuOnlyFlg As Boolean = False   'PL科目のみ表示するかのフラグ
    ''' <summary>
    ''' When True, MakeGuideDs keeps only rows with BumonShiyoKbn = True.
    ''' </summary>
    Private m_IsUseBumonOnlyFlg As Boolean = False
    Private Gokeids As ZaiGokeiKamokuData '合計科目データ
    ''' <summary>
    ''' Default view of the loaded table; its RowFilter is shared by the displayed list and by all
    ''' three lookup functions.
    ''' </summary>
    Private GokeiView As DataView
    Private Guideds As DataSet  'コントロールのデータソース
#End Region
#Region "プロパティ"

    ''' <summary>使用科目のみ表示するか取得または設定します</summary>
    <Category("Jalnorex"), DefaultValue(False), Description("使用科目のみ表示するか取得または設定します")> _
    Public Property IsPLKamokuOnlyFlg() As Boolean
        Get
            Return m_IsPLKamokuOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' Only a real change rebuilds the list; before GetDBtoGuideData has run, MakeGuideDs
            ' returns at once and the stored value is applied on the later load.
            If Not m_IsPLKamokuOnlyFlg = Value Then
                m_IsPLKamokuOnlyFlg = Value
                Call MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>部門使用科目のみ表示するか取得または設定します</summary>
    <Category("Jalnorex"), DefaultValue(False), Description("部門使用科目のみ表示するか取得または設定します")>
    Public Property IsUseBumonOnlyFlg() As Boolean
        Get
            Return m_IsUseBumonOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            ' Same rule as IsPLKamokuOnlyFlg: an unchanged value does nothing, a new one rebuilds
            ' Guideds.
            If Not m_IsUseBumonOnlyFlg = Value Then
                m_IsUseBumonOnlyFlg = Value
                Call MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    <Category("Jalnorex"), DefaultValue(""), Description("ガイド内のデータセットを取得または設定します")> _
    Public Overloads Property GuideData() As ZaiGokeiKamokuData
        Get
            Return Gokeids
        End Get
        Set(ByVal value As ZaiGokeiKamokuData)
            ' Nothing is ignored and the current data stays in place.
            If value Is Nothing Then Exit Property
            Dim savefilter As String
            Dim savesort As String

            '初回以外はビューの設定を保存
            If Not GokeiView Is Nothing Then
                savefilter = GokeiView.RowFilter
                savesort = GokeiView.Sort
            End If

            Gokeids = value
            ' The first table's default view replaces GokeiView, so later filters and lookups work
            ' on the new data.
            GokeiView = CType(Gokeids.Tables(0), DataTable).DefaultView

            '初回以外はビューの設定を復元
            GokeiView.RowFilter = savefilter
            GokeiView.Sort = savesort

        End Set
    End Property

#End Region

#Region "ガイドデータ作成処理"
    '****************************************************************
    'Name：InitializeGuide
    '機能：ガイドを初期化する
    'Param:In　なし
    '****************************************************************
    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        ' ParentForm must already be set; the context copied here is what GetDBtoGuideData passes
        ' to the gateway.
        MyBase.UserContext = ParentForm.UserContext
        Gokeids = New ZaiGokeiKamokuData
        Call GetDBtoGuideData()
        '以下必須の設定

        'ガイドのタイトル
        GuideTitle = "合計科目"
        'コードの対応カラムインデックス
        DataIndexTargetCode = 0
        '名称の対応カラムインデックス
        DataIndexTargetName = 1
        'ガイドのカラムのフォーマットと表示順
        Dim fmts(1) As GuideColumnFormat
        ' Two formats (upper bound 1), code then name, matching the Code and Name columns that
        ' MakeGuideDs builds and the indexes 0 and 1 set above.
        ColumnFormats = fmts
        ColumnFormats(0).Name = "コード"
        ColumnFormats(0).ColumnWidth = 40
        ColumnFormats(0).Visible = True
        ColumnFormats(1).Name = "合計科目名称"
        ColumnFormats(1).ColumnWidth = 203
        ColumnFormats(1).Visible = True

    End Sub

    '****************************************************************
    'Name：GetDBtoGuideData
    '機能：DBからデータを取得する
    'Param:In　なし
    '****************************************************************
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        Dim clsLoGW As New ZaiFwGokeiKamokuLogicGW
        Gokeids = clsLoGW.GetGokeiKamoku(UserContext)
        ' Rows are marked unchanged before the view is taken; MakeGuideDs then applies the current
        ' flags, so flags set before loading take effect here.
        Gokeids.AcceptChanges()
        GokeiView = Gokeids.M_ZaiGokeiKamoku.DefaultView
        Call MakeGuideDs()
    End Sub

    '****************************************************************
    'Name：MakeGuideDs
    '機能：表示するガイドソースを生成する
    'Param:In　なし
    '****************************************************************
    Private Sub MakeGuideDs()

        ' Before loading GokeiView is Nothing, and in the designer no data is read, so both cases
        ' leave Guideds as it is.
        If GokeiView Is Nothing Then Exit Sub
        If Me.DesignMode = True Then Exit Sub

        ' Example filters: with both flags 'BumonShiyoKbn = True AND BSPLKbn = 'P''; with only the
        ' department flag the trailing ' AND ' (5 characters) is cut to give 'BumonShiyoKbn =
        ' True'; with neither the filter is empty and every row shows.
        Dim wSQL As New System.Text.StringBuilder
        If m_IsUseBumonOnlyFlg = True Then
            wSQL.Append("BumonShiyoKbn = True AND ")
        End If
        If IsPLKamokuOnlyFlg Then
            wSQL.Append("BSPLKbn = 'P'")
        End If
        Dim wStr As String = wSQL.ToString
        If wStr.EndsWith(" AND ") Then
            wStr = wStr.Remove((wStr.Length - 5), 5)
        End If
        GokeiView.RowFilter = wStr
        GokeiView.Sort = "GokeiCode"


        ' A fresh set is built on each call; GokeiCode and HyojiName are copied in view order,
        ' sorted by GokeiCode, into Code and Name, the columns the base guide reads by index.
        Guideds = New DataSet("Guideds")
        Guideds.CaseSensitive = True
        With Guideds
            .Tables.Add("GuideInfo")
            .Tables(0).Columns.Add(New DataColumn("Code", GetType(String)))
            .Tables(0).Columns.Add(New DataColumn("Name", GetType(String)))
            Dim curRow As DataRowView
            Dim dr As DataRow
            For Each curRow In GokeiView
                dr = .Tables(0).NewRow
                dr("Code") = curRow.Item("GokeiCode")
                dr("Name") = curRow.Item("HyojiName")
                .Tables(0).Rows.Add(dr)
            Next
            .AcceptChanges()
        End With


    End Sub
#End Region

#Region "ガイド表示処理"
    '****************************************************************
    'Name：DisplayGuide
    '機能：ガイドを表示する
    'Param:In　なし
    '****************************************************************
    Public Overloads Sub DisplayGuide()
        ' Passes the set from the last MakeGuideDs run, so GetDBtoGuideData must have run for it
        ' to hold rows.
        MyBase.DisplayGuide(Guideds)
    End Sub

#End Region

#Region "ガイド選択処理"

    '****************************************************************
    'Name:GetKamokuNaibuID
    '機能:合計科目コードから合計科目内部IＤを返す
    'Param:In 合計科目コード
    'Return 合計科目内部ＩＤ。見つからなかった場合は-1
    '****************************************************************
    Public Function GetKamokuNaibuID(ByVal GokeiCode As Integer) As Integer
        ' Select runs on the table, not the view, so the current flag filter is prepended to make
        ' codes hidden from the list give -1 as well; with the PL flag and code 10 the condition
        ' is 'BSPLKbn = 'P' AND GokeiCode = 10'. Zero or several matches also give -1.
        Dim wWhere As String = "GokeiCode = " & GokeiCode
        Dim returnVal As Integer = -1

        If Not GokeiView.RowFilter = "" Then
            wWhere = GokeiView.RowFilter & " AND " & wWhere
        End If
        Dim foundRows() As DataRow = Gokeids.M_ZaiGokeiKamoku.Select(wWhere)
        If foundRows.Length = 1 Then
            returnVal = NInt(foundRows(0)("GokeiNaibuID"))
        End If
        Return returnVal
    End Function

    '****************************************************************
    'Name:GetKamokuName
    '機能:合計科目内部IＤから科目名を返す
    'Param:In 合計科目内部ID
    'Return 科目名。見つからなかった場合はNothing
    '****************************************************************
    Public Function GetKamokuName(ByVal GokeiNaibuID As Integer) As String
        ' Same lookup as GetKamokuNaibuID but keyed by GokeiNaibuID, returning HyojiName through
        ' NStr; a row outside the current filter gives Nothing.
        Dim wWhere As String = "GokeiNaibuID = " & GokeiNaibuID
        Dim returnVal As String = Nothing

        If Not GokeiView.RowFilter = "" Then
            wWhere = GokeiView.RowFilter & " AND " & wWhere
        End If
        Dim foundRows() As DataRow = Gokeids.M_ZaiGokeiKamoku.Select(wWhere)
        If foundRows.Length = 1 Then
            returnVal = NStr(foundRows(0)("HyojiName"))
        End If
        Return returnVal
    End Function

    '****************************************************************
    'Name:GetSelectRow
    '機能:合計科目内部IＤからＤｅｔａｉｌ行を返す
    'Param:In 合計科目内部ID
    'Return M_ZaiGokeiKamokuDeta行。見つからなかった場合はNothing
    '****************************************************************
    Public Function GetSelectRow(ByVal GokeiNaibuID As Integer) As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
        ' Returns the table's own row, so changes the caller makes to it are made in Gokeids.
        Dim wWhere As String = "GokeiNaibuID = " & GokeiNaibuID
        Dim returnVal As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = Nothing

        If Not GokeiView.RowFilter = "" Then
            wWhere = GokeiView.RowFilter & " AND " & wWhere
        End If
        Dim foundRows() As DataRow = Gokeids.M_ZaiGokeiKamoku.Select(wWhere)
        If foundRows.Length = 1 Then
            returnVal = CType(foundRows(0), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow)
        End If
        Return returnVal
    End Function

#End Region

End Class
