' Shows a popup guide of journal-entry counts per month for the selected fiscal period, with a
' grand-total row at the bottom. InitializeGuide takes the user context from the parent form and
' calls GetDBtoGuideData. That method reuses, or lazily fills, the month and count data held by a
' parent that implements IZaiFwBaseDataInterface, and otherwise fetches private data through the
' service gateways. MakeGuideDs then turns that list into the GuideInfo table. DisplayGuide binds
' the table, colours each row and sets number editors, so it needs MakeGuideDs to have run first;
' the Disposed handler releases only the objects this form owns.
Option Strict On
Option Explicit On
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports GrapeCity.Win.ElTabelle.Editors

''' <summary>
''' 仕訳枚数ガイド
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
''' </history>
Public Class frmZaiFwShiwakeGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

#Region " メンバー変数宣言 "
    ''' <summary>
    ''' 仕訳枚数データ
    ''' </summary>
    ''' <remarks></remarks>
    Private Shiwakeds As List(Of ZaiShiwakeMaisuData)

    ''' <summary>
    ''' 親フォームと共有している仕訳枚数データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SharedShiwakeds As List(Of ZaiShiwakeMaisuData)

    ''' <summary>
    ''' メインデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private Guideds As DataSet

    ''' <summary>
    ''' 期区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KiKbn As KiKbn = KiKbn.Toki

    ''' <summary>
    ''' 削除枚数を表示する場合True、表示しない場合はFalse
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShowDeleteCount As Boolean = False

    ''' <summary>
    ''' 返却データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_GuideData As DataSet

    ''' <summary>
    ''' 月数増加データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TsukisuExpansionData As ZaiFwTsukisuExpansionData

    ''' <summary>
    ''' 仕訳開始月未満を表示する場合True、表示しない場合はFalse
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShiwakeStartCheck As Boolean = False

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' 翌期・当期・当期未満を設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("翌期・当期・当期未満を設定します")> _
    <Category("Jalnorex")> _
    <DefaultValue(GetType(ZaiFwConst.KiKbn), "Toki")> _
    Public Property KiKbn() As ZaiFwConst.KiKbn
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal value As ZaiFwConst.KiKbn)
            ' Rebuilds the table only when the period actually changes, and does not repaint the
            ' grid. Before any data is loaded, MakeGuideDs returns at once, so the new value is
            ' simply kept for the first build.
            If Me.m_KiKbn <> value Then
                Me.m_KiKbn = value
                Call Me.MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 仕訳開始月未満を表示または非表示にします。
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("仕訳開始月未満を表示または非表示にします")> _
    <Category("Jalnorex")> _
    <DefaultValue(False)> _
    Public Property ShiwakeStartCheck() As Boolean
        Get
            Return Me.m_ShiwakeStartCheck
        End Get
        Set(ByVal value As Boolean)
            ' Does not rebuild the table, so the new value takes effect only at the next
            ' MakeGuideDs call, such as a KiKbn change or a reload through GetDBtoGuideData.
            Me.m_ShiwakeStartCheck = value
        End Set
    End Property

    ''' <summary>
    ''' 削除枚数を表示または非表示にします
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("削除枚数を表示または非表示にします")> _
    <Category("Jalnorex")> _
    <DefaultValue(False)> _
    Public Property ShowDeleteCount() As Boolean
        Get
            Return Me.m_ShowDeleteCount
        End Get
        Set(ByVal value As Boolean)
            ' Read only by DisplayGuide, which copies it into the visibility of column 3; changing
            ' it after display has no effect until DisplayGuide runs again.
            Me.m_ShowDeleteCount = value
        End Set
    End Property


    ''' <summary>
    ''' データセットを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("データセットを取得または設定します")> _
    <Category("Jalnorex")> _
    <DefaultValue("")> _
    Public Overloads Property GuideData() As ZaiShiwakeMaisuData()
        Get
            ' A missing list and an empty list both give Nothing, so callers cannot tell them
            ' apart. Otherwise a new array over the same element objects is returned.
            If Me.Shiwakeds Is Nothing OrElse Me.Shiwakeds.Count = 0 Then
                Return Nothing
            Else
                Return Me.Shiwakeds.ToArray
            End If
        End Get
        Set(ByVal value() As ZaiShiwakeMaisuData)
            If value IsNot Nothing Then
                ' Wrapping the array in a new list means it is no longer the parent's shared list,
                ' so the Disposed handler will clear it. MakeGuideDs is not called, so the table
                ' stays as it was until the next rebuild.
                Me.Shiwakeds = New List(Of ZaiShiwakeMaisuData)(value)
            Else
                Me.Shiwakeds = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' 月数増加データを取得します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public ReadOnly Property TsukisuExpansionData() As ZaiFwTsukisuExpansionData
        Get
            ' After GetDBtoGuideData this is this form's own object, not the parent's, and the
            ' Disposed handler disposes it.
            Return Me.m_TsukisuExpansionData
        End Get
    End Property

#End Region

#Region " コンストラクタ "


#End Region

#Region " メソッド "
#Region " ガイド初期化処理 "
    ''' <summary>
    ''' ガイド初期化処理
    ''' </summary>
    ''' <remarks>
    ''' デフォルトのガイド初期化処理
    ''' </remarks>
    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        If Me.DesignMode Then
            Return
        End If
        ' The user context must be set before GetDBtoGuideData, because every gateway call there
        ' passes it.
        Me.UserContext = Me.ParentForm.UserContext
        ' DBからガイドに表示するデータを取得
        Call Me.GetDBtoGuideData()
        Me.GuideTitle = "仕訳枚数"
        Me.isHeaderSort = False
        Me.isPrefixSearch = False
        ' Index 4 is the Code column and index 0 the Name column, matching the column order built
        ' in MakeGuideDs.
        Me.DataIndexTargetCode = 4
        Me.DataIndexTargetName = 0
        ' Upper bound 6 gives seven formats, one per GuideInfo column, in the same order as the
        ' table.
        Me.ColumnFormats = New Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuideColumnFormat(6) {}
        Me.ColumnFormats(0).Name = "年/月"
        Me.ColumnFormats(0).ColumnWidth = 40
        Me.ColumnFormats(0).Visible = True
        Me.ColumnFormats(1).Name = "月次仕訳枚数"
        Me.ColumnFormats(1).ColumnWidth = 80
        Me.ColumnFormats(1).Visible = True
        Me.ColumnFormats(2).Name = "月次決算仕訳枚数"
        Me.ColumnFormats(2).ColumnWidth = 110
        Me.ColumnFormats(2).Visible = True
        Me.ColumnFormats(3).Name = "削除枚数"
        Me.ColumnFormats(3).ColumnWidth = 80
        ' This hidden default is overwritten by DisplayGuide from ShowDeleteCount.
        Me.ColumnFormats(3).Visible = False
        Me.ColumnFormats(4).Name = "コード"
        Me.ColumnFormats(4).ColumnWidth = 0
        Me.ColumnFormats(4).Visible = True
        Me.ColumnFormats(5).Name = "確定月状態"
        Me.ColumnFormats(5).ColumnWidth = 0
        Me.ColumnFormats(5).Visible = False
        Me.ColumnFormats(6).Name = "Enabled制御"
        Me.ColumnFormats(6).ColumnWidth = 0
        Me.ColumnFormats(6).Visible = False
    End Sub


#End Region

#Region " DBからガイドに表示するデータを取得 "
    ''' <summary>
    ''' DBからガイドに表示するデータを取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        If Me.DesignMode Then
            Return
        End If
        If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
            ' The first guide opened on this parent loads the month data into the parent's base
            ' data, and later guides reuse it instead of calling the gateway again.
            If CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.ITsukisuExpansionData Is Nothing Then
                CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.ITsukisuExpansionData = New ServiceGateway.ZaiFwTsukisuCalcLogicGW().GetTsukiInfoEx(Me.UserContext, 1)
            End If
            ' Working on a copy lets this form dispose its own object on close without disposing
            ' the instance the parent keeps.
            Me.m_TsukisuExpansionData = CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.ITsukisuExpansionData.Copy
            If CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IShiwakeMaisuData Is Nothing Then
                ' The counts are fetched for the month data just copied, and the list is stored on
                ' the parent so it is shared as well.
                CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IShiwakeMaisuData = New List(Of ZaiShiwakeMaisuData)(New ServiceGateway.ZaiFwShiwakeLogicGW().GetShiwakeMaisuCount(Me.UserContext, Me.m_TsukisuExpansionData))
            End If
            Me.Shiwakeds = CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IShiwakeMaisuData
            ' Remembers that this list belongs to the parent, so the Disposed handler leaves its
            ' contents alone.
            Me.m_SharedShiwakeds = Me.Shiwakeds
        Else
            ' Without a shared parent, the data is fetched privately on every call and nothing is
            ' cached.
            Me.m_TsukisuExpansionData = New ServiceGateway.ZaiFwTsukisuCalcLogicGW().GetTsukiInfoEx(Me.UserContext, 1)
            Me.Shiwakeds = New List(Of ZaiShiwakeMaisuData)(New ServiceGateway.ZaiFwShiwakeLogicGW().GetShiwakeMaisuCount(Me.UserContext, Me.m_TsukisuExpansionData))
        End If

        Call Me.MakeGuideDs()
    End Sub

    ''' <summary>
    ''' ガイドに表示するデータ（DataSet）を作成する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub MakeGuideDs()
        Dim dr As DataRow
        Dim i As Integer
        ' These hold running totals of entry, monthly-closing and deleted counts, taken from
        ' enabled months only.
        Dim sp As Integer = 0
        Dim gp As Integer = 0
        Dim dp As Integer = 0

        If Me.DesignMode Then
            Return
        End If

        ' With no list loaded, the previous table, or Nothing, stays in place.
        If Me.Shiwakeds Is Nothing Then
            Return
        End If

        ' Each call replaces the table with a fresh DataSet built from the current list and
        ' period.
        Me.Guideds = New DataSet("Shiwakeds")
        Me.Guideds.CaseSensitive = True

        Me.Guideds.Tables.Add("GuideInfo")

        ' The column order must match the ColumnFormats indices and the grid columns 1 to 3 that
        ' DisplayGuide gives number editors.
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("Name", GetType(System.String)))
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("ShiwakeCount", GetType(System.String)))
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("GetujiKessanShiwakeCount", GetType(System.String)))
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("SakujoCount", GetType(System.String)))
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("Code", GetType(System.String)))
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("KakuteiTsukiStatus", GetType(System.Boolean)))
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("Enabled", GetType(System.Boolean)))

        For i = 0 To Me.Shiwakeds.Count - 1
            If Me.Shiwakeds(i).KiKbn = Me.m_KiKbn Then
                dr = Me.Guideds.Tables("GuideInfo").NewRow

                ' A month is disabled when YukoKbn is false. When ShiwakeStartCheck is on, a month
                ' is also disabled when ShiwakeInputUmu is false. Example: YukoKbn True and
                ' ShiwakeInputUmu False is enabled only while the check is off.
                dr("Enabled") = True
                If NBool(Me.Shiwakeds(i).YukoKbn) = False Then
                    dr("Enabled") = False
                Else
                    If Me.m_ShiwakeStartCheck Then
                        If NBool(Me.Shiwakeds(i).ShiwakeInputUmu) = False Then
                            dr("Enabled") = False
                        End If
                    End If
                End If

                ' Disabled months keep blank name, code and counts and are left out of the totals.
                ' The row is still added, so grid row i stays aligned with table row i in
                ' DisplayGuide.
                If NBool(dr("Enabled")) Then
                    dr("Code") = Me.Shiwakeds(i).Tsuki
                    dr("Name") = Me.Shiwakeds(i).NenGetsu
                    dr("ShiwakeCount") = Me.Shiwakeds(i).ShiwakeCount
                    dr("GetujiKessanShiwakeCount") = Me.Shiwakeds(i).GetujiKessanShiwakeCount
                    dr("SakujoCount") = Me.Shiwakeds(i).DeleteCount

                    ' Example: enabled months with 120 and 80 entries give 200, and a disabled
                    ' month's 50 is ignored.
                    sp += Me.Shiwakeds(i).ShiwakeCount
                    gp += Me.Shiwakeds(i).GetujiKessanShiwakeCount
                    dp += Me.Shiwakeds(i).DeleteCount
                End If
                dr("KakuteiTsukiStatus") = Me.Shiwakeds(i).KakuteiTsukiStatus
                Me.Guideds.Tables("GuideInfo").Rows.Add(dr)
            End If
        Next

        ' The total row is always appended last, with no month code. It is enabled and not a
        ' confirmed month, so DisplayGuide paints it transparent.
        dr = Me.Guideds.Tables("GuideInfo").NewRow
        dr("Name") = "総枚数"
        dr("ShiwakeCount") = sp
        dr("GetujiKessanShiwakeCount") = gp
        dr("SakujoCount") = dp
        dr("Code") = ""
        dr("KakuteiTsukiStatus") = False
        dr("Enabled") = True
        Me.Guideds.Tables("GuideInfo").Rows.Add(dr)

        ' Marks every built row as unchanged.
        Me.Guideds.AcceptChanges()
    End Sub
#End Region

#Region " ガイド内容表示処理 "
    ''' <summary>
    ''' ガイド内容表示処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Overloads Sub DisplayGuide()
        Dim i As Integer
        Dim dr As DataRow
        Dim ne As NumberEditor

        ' Set before binding so the grid picks up whether the deleted-count column is shown.
        Me.ColumnFormats(3).Visible = Me.ShowDeleteCount

        Me.DisplayGuide(Me.Guideds)

        ' When the grid does not exist after binding, there is nothing to style.
        If Me.DgdGuide Is Nothing Then
            Return
        End If

        ' Turning off repainting while each row is coloured avoids repeated redraws; it is turned
        ' back on at the end.
        Me.DgdGuide.Redraw = False

        ' Relies on grid row i matching table row i, which holds because every row of the period,
        ' plus the total row, is added in list order.
        For i = 0 To Me.Guideds.Tables("GuideInfo").Rows.Count - 1
            dr = CType(Me.Guideds.Tables("GuideInfo").Rows(i), DataRow)
            ' Disabled takes priority over a confirmed month: gray first, then thistle, otherwise
            ' transparent.
            If NBool(dr("Enabled")) = False Then
                Me.DgdGuide.Rows(i).BackColor = Color.LightGray
            ElseIf NBool(dr("KakuteiTsukiStatus")) Then
                Me.DgdGuide.Rows(i).BackColor = Color.Thistle
            Else
                Me.DgdGuide.Rows(i).BackColor = Color.Transparent
            End If
        Next

        Me.DgdGuide.Columns(0).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center

        ' One editor is shared by the three count columns, accepting 0 to 99999999999 and showing
        ' comma-grouped digits.
        ne = New NumberEditor
        ne.MaxValue = 99999999999D
        ne.MinValue = 0
        ne.Separator = ","c
        ne.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.[Auto]
        ne.Format = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        ne.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.DgdGuide.Columns(1).Editor = ne
        Me.DgdGuide.Columns(2).Editor = ne
        Me.DgdGuide.Columns(3).Editor = ne

        Me.DgdGuide.Redraw = True
    End Sub

#End Region

#Region " 選択された行データを取得 "
    ''' <summary>
    ''' 選択された行データを返す
    ''' </summary>
    ''' <param name="KiKbn">期区分</param>
    ''' <param name="Tsukisu">月数</param>
    ''' <returns>選択された行データ</returns>
    ''' <remarks>
    ''' 選択された行データを返す
    ''' </remarks>
    Public Function GetSelectRow(ByVal KiKbn As ZaiFwConst.KiKbn, ByVal Tsukisu As String) As ZaiShiwakeMaisuData
        Dim tr As ZaiShiwakeMaisuData = Nothing
        Dim fr As Integer = -1
        Dim i As Integer

        ' A linear search over every period, not only the displayed one, matching on Tsukisu
        ' rather than the Tsuki value used as the row code. It needs the list to be loaded and
        ' gives Nothing when no entry matches.
        For i = 0 To Me.Shiwakeds.Count - 1
            If Me.Shiwakeds(i).KiKbn = KiKbn And Me.Shiwakeds(i).Tsukisu = Tsukisu Then
                fr = i
                Exit For
            End If
        Next

        If fr <> -1 Then
            tr = Me.Shiwakeds(fr)
        End If

        Return tr
    End Function
#End Region

#Region " フォームが閉じたときの処理 "
    ''' <summary>
    ''' フォームが閉じたときの処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントの属性を格納しているオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwShiwakeGuide_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        Try
            ' A list shared with the parent is only released, not cleared, because clearing it
            ' would empty the parent's data for it and for other guides.
            If Me.Shiwakeds IsNot Nothing AndAlso Me.Shiwakeds IsNot Me.m_SharedShiwakeds Then
                Me.Shiwakeds.Clear()
            End If
            Me.Shiwakeds = Nothing
            Me.m_SharedShiwakeds = Nothing
            If Me.Guideds IsNot Nothing Then
                Me.Guideds.Dispose()
            End If
            Me.Guideds = Nothing
            If Me.m_GuideData IsNot Nothing Then
                Me.m_GuideData.Dispose()
            End If
            Me.m_GuideData = Nothing
            ' This object is always a copy or a private gateway result, so disposing it does not
            ' affect the parent's month data.
            If Me.m_TsukisuExpansionData IsNot Nothing Then
                Me.m_TsukisuExpansionData.Dispose()
            End If
            Me.m_TsukisuExpansionData = Nothing
        Catch ex As Exception
            ' Disposed中のエラーは無視する
        End Try
    End Sub
#End Region

#End Region

End Class
