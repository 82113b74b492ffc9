' Lays out a section report from the daily balance rows of the customize data passed in through
' OutputInfo, with one group per column number. ReportStart takes that data, sets the data source
' and colours, and counts the date rows. DataInitialize binds the code and name fields either to
' the account columns or to the sub-account columns. FetchData caches each record's row type,
' column number and internal IDs, which the group header and detail Format handlers then read to
' pick formats, fills and rule weights. m_RowCount carries the row's position in the date cycle
' from one detail row to the next.
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports System
Imports System.Drawing.Color


Public Class ZaiHjHibetsuShukei3OutputEditSub2
    Inherits ZaiFwAREditBase
#Region "定数定義"
    ''' <summary>行区分種別：日別</summary>
    Const HibetsuLine As Integer = 1
    ''' <summary>行区分種別：合計</summary>
    Const GokeiLine As Integer = 2

    ''' <summary>1ページの最大行数</summary>
    Const MaxLine As Integer = 32

#End Region

#Region "作成情報構造体"
    ''' <summary>
    ''' Set once in ReportStart; the later handlers read its OutputKamokuKbn and datasets.
    ''' </summary>
    Private m_CustomInfo As ZaiHjHibetsuShukeiOutputResultData
#End Region


#Region "フィールド値"
    ''' <summary>行区分</summary>
    Private m_GyoKbn As Integer
    ''' <summary>列番号</summary>
    Private m_RetsuNumber As Integer

    ''' <summary>データカウンタ</summary>
    Private m_Cnt As Integer = 0

#End Region

    ''' <summary>
    ''' Category colour palette for this category, from which the total row's "b1" fill is taken.
    ''' </summary>
    Private colorList() As ZaiCategoryColorData

#Region "共通項目"
    ''' <summary>
    ''' Number of date rows, which is the length of the cycle that m_RowCount steps through.
    ''' </summary>
    Private m_RowMax As Integer
    ''' <summary>
    ''' Position of the current detail row within the date cycle; it starts at 1 and wraps back to 1
    ''' after m_RowMax.
    ''' </summary>
    Private m_RowCount As Integer = 1

    ''' <summary>
    ''' Kept as Object as read from the field and converted with NInt only when Detail_Format1
    ''' compares it with zero.
    ''' </summary>
    Private m_KamokuNaibuID As Object
    Private m_HojoNaibuID As Object

#End Region

    Public Sub New()
        InitializeComponent()

        Category = ZaiFwConst.Category.Hj

    End Sub

    ''' <summary>
    ''' レポートスタート
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiHjHibetsuShukei3OutputEditSub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Try
            'カスタム情報
            m_CustomInfo = DirectCast(Me.OutputInfo.Customize, ZaiHjHibetsuShukeiOutputResultData)
            Me.DataSource = m_CustomInfo.HibetsuZandakaDs.C_ZaiHibetsuZandaka.Rows
            '配色の取得
            colorList = GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.Hj))
            '日付データ件数
            m_RowMax = m_CustomInfo.HidukeDs.C_ZaiHiduke.Rows.Count

            ' Guarded so the justification setup for GroupHeader1 runs only while no justify field
            ' count has been set.
            If Me.JustifyFieldCount = 0 Then
                Me.JustifyFieldCount = 1
                Me.JustifyLength = 16
                JustifyFieldInit(Me.GroupHeader1)
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' データイニシャライズ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiHjHibetsuShukei3OutputEditSub2_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Try
            'フィールドをバインドする
            If m_CustomInfo.OutputKamokuKbn = 0 Then
                'コード情報
                KamokuCode.DataField = "KamokuCode"
                '名称情報
                KamokuName.DataField = "KamokuHyojiName"
            Else
                'コード情報
                KamokuCode.DataField = "HojoCode"
                '名称情報
                KamokuName.DataField = "HojoHyojiName"

            End If


            KariHassei.DataField = "KarikataHasseiGaku"
            KashiHassei.DataField = "KashikataHasseiGaku"
            Zandaka.DataField = "Zandaka"

            ' Grouping on RetsuNumber starts a new group header each time the column number
            ' changes between consecutive rows.
            GroupHeader1.DataField = "RetsuNumber"

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' データ取得時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="eArgs">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub ZaiHjHibetsuShukei3OutputEditSub2_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Try
            ' FetchData runs before the Format events for its record, so the Format handlers see
            ' these cached values.
            m_GyoKbn = Fields("GyoKbn").Value
            m_RetsuNumber = Fields("RetsuNumber").Value
            m_KamokuNaibuID = Fields("KamokuNaibuID").Value
            m_HojoNaibuID = Fields("HojoNaibuID").Value


            m_Cnt = m_Cnt + 1

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' グループヘッダ書式
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        Try
            Me.GroupHeaderFormat(sender, e)
            ' The group header is formatted first through the base class, and then the name is
            ' justified.
            JustifyFull(KamokuName, True, 5, 0, 0)

            '奇数列、偶数列での罫線の太さの切り替え
            Dim fourRetsu = (m_RetsuNumber Mod 4)
            If fourRetsu = 0 Then
                ' Every fourth column gets the heavier rule. For example, RetsuNumber 8 Mod 4 = 0
                ' gives Second, while 6 Mod 4 = 2 gives First.
                SetLineWeight(Line5_c1, LineWeight.Second)
            Else
                SetLineWeight(Line5_c1, LineWeight.First)
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 明細部(書式)
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub Detail_Format1(sender As Object, e As EventArgs) Handles Detail.Format
        Try

            KariHassei.OutputFormat = GetOutputFormat("#,###")
            KashiHassei.OutputFormat = GetOutputFormat("#,###")

            ' A row with no account (or sub-account) ID and a DBNull name gets the pattern with no
            ' forced zero digit; any other row uses "#,##0" so that a zero balance is still
            ' printed.
            If m_CustomInfo.OutputKamokuKbn = 0 AndAlso NInt(m_KamokuNaibuID) = 0 AndAlso KamokuName.Value Is System.DBNull.Value Then
                Zandaka.OutputFormat = GetOutputFormat("#,###")
            ElseIf m_CustomInfo.OutputKamokuKbn = 1 AndAlso NInt(m_HojoNaibuID) = 0 AndAlso KamokuName.Value Is System.DBNull.Value Then
                Zandaka.OutputFormat = GetOutputFormat("#,###")
            Else
                Zandaka.OutputFormat = GetOutputFormat("#,##0")
            End If

            KariHassei.Value = KariHassei.Value
            KashiHassei.Value = KashiHassei.Value
            Zandaka.Value = Zandaka.Value

            '合計行の場合
            If m_GyoKbn = GokeiLine Then
                ' A total row shows its bottom rule at the heavy weight and takes the palette's
                ' "b1" fill.
                Line50_c1.Visible = True
                Shape_b1.BackColor = GetColor(colorList, "b1")
                SetLineWeight(Line50_c1, LineWeight.Second)
                m_Cnt = 0
            Else
                ' The daily row just before the end of the cycle gets a heavy bottom rule. With
                ' m_RowMax = 31, this is the row formatted while m_RowCount is 30.
                If m_GyoKbn = HibetsuLine AndAlso (m_RowMax - 1) = m_RowCount Then
                    Shape_b1.BackColor = System.Drawing.Color.Empty
                    SetLineWeight(Line50_c1, LineWeight.Second)
                Else
                    Shape_b1.BackColor = System.Drawing.Color.Empty
                    SetLineWeight(Line50_c1, LineWeight.First)
                End If
            End If

            '奇数列、偶数列での罫線の太さの切り替え
            Dim fourRetsu = (m_RetsuNumber Mod 4)
            If fourRetsu = 0 Then
                ' This is the same every-fourth-column weighting as the header's Line5_c1, so the
                ' header and detail rules of a column stay aligned.
                SetLineWeight(Line9_c1, LineWeight.Second)
            Else
                SetLineWeight(Line9_c1, LineWeight.First)
            End If

            ' The counter advances once per formatted detail row. With m_RowMax = 31 it runs 1 to
            ' 31 and then returns to 1 for the next column.
            m_RowCount = m_RowCount + 1
            If m_RowCount = m_RowMax + 1 Then
                m_RowCount = 1
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
