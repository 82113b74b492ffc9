' Builds a numbered pick list for a guide form from the DataSet exposed by GuideData, and maps a
' typed number back to its source row. _sourceData starts as an empty DataSet, so rows come only
' from what has been put into it before InitializeGuide runs. InitializeGuide sets the title,
' size, position key and ten column formats, then copies up to 99 source rows into Guideds with a
' 1-based No column. DisplayGuide hands Guideds to the base class, highlights the No column and
' adds hint labels to the guide form. GetSelectRow turns a No back into a source row, relying on
' rows being copied in source order.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw

''' <summary>
''' 科目候補用ガイドフォーム
''' </summary>
''' <remarks></remarks>
Public Class frmZaiFwKamokuCandidatesGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

    ''' <summary>
    ''' Set only by InitializeGuide. makeGuideDs does nothing while it is False, so an earlier
    ''' GetDBtoGuideData call leaves Guideds unchanged.
    ''' </summary>
    Private isInitialize As Boolean = False
    ''' <summary>
    ''' Source rows, starting as a DataSet with no tables, which makeGuideDs treats as zero rows.
    ''' GuideData returns this same object.
    ''' </summary>
    Private _sourceData As DataSet = New DataSet
    ''' <summary>
    ''' Display copy built by makeGuideDs: one GuideInfo table with a No column plus nine copied
    ''' columns.
    ''' </summary>
    Private Guideds As DataSet
    '20090106 新規追加 ここから
#Region "プロパティをオーバーライド"
    Private _IsUseGuideFormPositionConfig As Boolean
    <Description("ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します"), _
        Category("Jalnorex"), DefaultValue(True)> _
    Public Overloads Property IsUseGuideFormPositionConfig() As Boolean
        Get
            Return Me._IsUseGuideFormPositionConfig
        End Get
        Set(ByVal value As Boolean)
            Me._IsUseGuideFormPositionConfig = value
        End Set
    End Property

    ''' <summary>
    ''' データセットの終了処理
    ''' </summary>
    ''' <remarks>科目候補用グリッドに設定するDataSetの終了処理を行なう。</remarks>
    Private Sub frmZaiFwKamokuCandidatesGuide_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops both DataSet references on disposal; any exception raised here is caught and
        ' ignored.
        Try
            Me._sourceData = Nothing
            Me.Guideds = Nothing
        Catch ex As Exception

        End Try
    End Sub
#End Region
    '20090106 新規追加 ここまで

    Public Sub New()
        MyBase.New()
        ' Starts True, matching the DefaultValue attribute, so DisplayGuide skips the direct
        ' SetGuidePosition call unless a caller sets this to False.
        Me.IsUseGuideFormPositionConfig = True
    End Sub

    Public ReadOnly Property GuideData() As System.Data.DataSet
        Get
            Return _sourceData
        End Get
    End Property

    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        ' This must be set before GetDBtoGuideData below, or makeGuideDs returns without building
        ' Guideds.
        isInitialize = True
        ' UserContext comes from ParentForm, so the control must already sit on a form; if
        ' ParentForm is Nothing, this line raises NullReferenceException.
        Me.UserContext = Me.ParentForm.UserContext
        Me.GuidePositionID = "frmZaiFwKamokuCandidatesGuide"

        '表示データ作成
        GetDBtoGuideData()
        'ガイド名
        Me.GuideTitle = "科目候補"
        Me.isHeaderSort = False
        Me.GuideSize = New System.Drawing.Size(664, 400)
        With Me
            Me.DataIndexTargetCode = 0
            Me.DataIndexTargetName = 0
        End With

        ' Ten formats (indexes 0 to 9), one per GuideInfo column in the same order: No, then code
        ' and name pairs for Kamoku, Hojo and Bumon, then ZeiritsuName, KazeiKbn2 and SeikyuName.
        ReDim ColumnFormats(9)
        ColumnFormats(0).Name = "No"
        ColumnFormats(0).ColumnWidth = 22
        ColumnFormats(0).Visible = True
        ColumnFormats(1).Name = "ｺｰﾄﾞ"
        ColumnFormats(1).ColumnWidth = 36
        ColumnFormats(1).Visible = True
        ColumnFormats(2).Name = "勘定科目名称"
        ColumnFormats(2).ColumnWidth = 108
        ColumnFormats(2).Visible = True
        ColumnFormats(3).Name = "ｺｰﾄﾞ"
        ColumnFormats(3).ColumnWidth = 28
        ColumnFormats(3).Visible = True
        ColumnFormats(4).Name = "補助科目名称"
        ColumnFormats(4).ColumnWidth = 108
        ColumnFormats(4).Visible = True
        ColumnFormats(5).Name = "ｺｰﾄﾞ"
        ColumnFormats(5).ColumnWidth = 28
        ColumnFormats(5).Visible = True
        ColumnFormats(6).Name = "部門名称"
        ColumnFormats(6).ColumnWidth = 132
        ColumnFormats(6).Visible = True
        ColumnFormats(7).Name = "税率"
        ColumnFormats(7).ColumnWidth = 60
        ColumnFormats(7).Visible = True
        ColumnFormats(8).Name = "課税"
        ColumnFormats(8).ColumnWidth = 36
        ColumnFormats(8).Visible = True
        ColumnFormats(9).Name = "請求"
        ColumnFormats(9).ColumnWidth = 36
        ColumnFormats(9).Visible = True
    End Sub

    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        If Me.DesignMode = True Then Return
        makeGuideDs()
    End Sub

    Private Sub makeGuideDs()
        If Me.DesignMode = True Then Exit Sub

        If isInitialize = False Then Exit Sub

        '表示用にセット
        Guideds = New System.Data.DataSet("KamokuCandidatesDs")
        '大文字・小文字を区別する指定として、プロパティCaseSensitiveにTrueを指定する
        Guideds.CaseSensitive = True
        Guideds.Tables.Add("GuideInfo")
        ' Columns created without a type hold strings; only No is an Integer.
        Guideds.Tables(0).Columns.Add(New DataColumn("No", GetType(Integer)))
        Guideds.Tables(0).Columns.Add(New DataColumn("KamokuCode"))
        Guideds.Tables(0).Columns.Add(New DataColumn("KamokuName"))
        Guideds.Tables(0).Columns.Add(New DataColumn("HojoCode"))
        Guideds.Tables(0).Columns.Add(New DataColumn("HojoName"))
        Guideds.Tables(0).Columns.Add(New DataColumn("BumonCode"))
        Guideds.Tables(0).Columns.Add(New DataColumn("BumonName"))
        Guideds.Tables(0).Columns.Add(New DataColumn("ZeiritsuName"))
        Guideds.Tables(0).Columns.Add(New DataColumn("KazeiKbn2"))
        Guideds.Tables(0).Columns.Add(New DataColumn("SeikyuName"))

        Dim row As DataRow
        Dim cnt As Integer = 1
        If _sourceData IsNot Nothing AndAlso _sourceData.Tables.Count <> 0 Then
            ' Every source row must have all nine named columns, or Item raises ArgumentException.
            ' Rows are copied in source order, so No n always comes from source row n-1, which
            ' GetSelectRow relies on.
            For Each rowData As DataRow In _sourceData.Tables(0).Rows
                row = Guideds.Tables(0).NewRow()
                row.Item("No") = cnt
                row.Item("KamokuCode") = rowData.Item("KamokuCode")
                row.Item("KamokuName") = rowData.Item("KamokuName")
                row.Item("HojoCode") = rowData.Item("HojoCode")
                row.Item("HojoName") = rowData.Item("HojoName")
                row.Item("BumonCode") = rowData.Item("BumonCode")
                row.Item("BumonName") = rowData.Item("BumonName")
                row.Item("ZeiritsuName") = rowData.Item("ZeiritsuName")
                row.Item("KazeiKbn2") = rowData.Item("KazeiKbn2")
                row.Item("SeikyuName") = rowData.Item("SeikyuName")
                Guideds.Tables(0).Rows.Add(row)

                cnt += 1
                ' cnt is the next No. After row 99 is added, cnt becomes 100 and the loop ends, so
                ' at most 99 rows are shown even when the source holds more.
                If cnt > 99 Then Exit For
            Next
        End If
        ' AcceptChanges leaves every added row in the Unchanged state.
        Guideds.AcceptChanges()
    End Sub

    Public Overloads Sub DisplayGuide()
        DisplayGuide(Guideds)
        ' When the position config is not used, the position is set directly, provided a guide
        ' form exists.
        If Me.IsUseGuideFormPositionConfig = False Then
            If m_GuideForm Is Nothing = False Then
                m_GuideForm.SetGuidePosition()
            End If
        End If

        If m_GuideForm Is Nothing = False Then
            ' Column 0 is the No column, so its header and cells are highlighted as the value to
            ' type.
            Me.DgdGuide.ColumnHeaders(0).BackColor = Color.DarkOrange
            Me.DgdGuide.Columns(0).BackColor = Color.BlanchedAlmond
            '20090120 グレード分けグレード「Ｆ」W-グリッド【１】のガイドに行数表示する START
            With m_GuideForm.Controls
                ' Each call adds a new label at (5, 5) telling the user to type the No or
                ' double-click a row. Bottom and Left anchoring keeps its distance to those edges
                ' when the form resizes.
                Dim label0 As New JalnorexLabel
                label0.AutoSize = True
                label0.Location = New Point(5, 5)
                label0.Text = "選択する場合は、ガイド左側に表示された「No」を入力するか、該当行でダブルクリックしてください。"
                label0.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
                .Add(label0)
            End With
            '20090120 グレード分けグレード「Ｆ」W-グリッド【１】のガイドに行数表示する END

            Dim label1 As JalnorexLabel
            ' Only the first JalnorexLinkLabel gets the hint, placed 20 pixels above it.
            For Each ctrl As Control In m_GuideForm.Controls
                ' If the guide form holds no JalnorexLinkLabel, no F4 hint is added.
                If TypeOf ctrl Is JalnorexLinkLabel Then
                    With m_GuideForm.Controls
                        label1 = New JalnorexLabel
                        label1.AutoSize = True
                        label1.Location = New Point(ctrl.Location.X, ctrl.Location.Y - 20)
                        label1.Text = "※このガイドにない場合は[F4]押下で勘定科目ガイドを表示してください。"
                        label1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
                        .Add(label1)
                    End With
                    Exit For
                End If
            Next
        End If
    End Sub

    Public Function GetSelectRow(ByVal number As Integer) As System.Data.DataRow
        ' number is the 1-based No shown in the guide. Valid values run from 1 to the source row
        ' count; anything else, or a source with no tables, returns Nothing. Example: number 3
        ' returns source row index 2. The upper bound is the source row count, not the 99 rows
        ' shown.
        If _sourceData IsNot Nothing AndAlso _sourceData.Tables.Count <> 0 AndAlso number > 0 AndAlso number <= _sourceData.Tables(0).Rows.Count Then
            Return _sourceData.Tables(0).Rows(number - 1)
        Else
            Return Nothing
        End If
    End Function
End Class
