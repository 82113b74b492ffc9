' Lays out one sub-report of daily totals, one column per record group, showing either account or
' sub-account figures. ReportStart loads the customization object, binds the daily balance table
' as data source and counts the date rows. DataInitialize chooses the bound fields from that
' object, so it depends on ReportStart having run first. FetchData caches each record's column
' number, row kind and internal IDs, which the GroupHeader1 and Detail Format handlers read to
' pick number formats, line weights, shading and a row counter that cycles once per date-table
' length.
#Region "インポート"

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

#End Region

Partial Public Class ZaiHjHibetsuShukei2OutputEditSub2
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

#Region "定数・変数"

    ''' <summary>
    ''' カスタム情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CustomInfo As ZaiHjHibetsuShukeiOutputResultData

    '明細の1システム行の中の桁数
    Private m_RetsuNumber As Integer

    '行区分
    Private m_GyoKbn As Integer

    'カウント
    Private m_Cnt As Integer = 0

    'カラー一覧
    Private m_ColorList() As ZaiCategoryColorData

    '行数
    Private m_RowMax As Integer

    '表示している行数
    Private m_RowCount As Integer = 1

    '科目内部ＩＤ
    Private m_KamokuNaibuID As Object

    '補助内部ＩＤ
    Private m_HojoNaibuID As Object

#End Region

#Region "初期化"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.New()

        Me.InitializeComponent()

        ' Marks the report as the daily-report category; ReportStart looks up its colors with the
        ' same category.
        Me.Category = ZaiFwConst.Category.日報

    End Sub

    ''' <summary>
    ''' データ初期化時のイベント実装。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiHjHibetsuShukei2OutputEditSub2_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Try
            ' 0 binds the account code and name, any other value binds the sub-account ones;
            ' Detail_Format tests the same flag for 0 and 1 only.
            If m_CustomInfo.OutputKamokuKbn = 0 Then
                KamokuCode.DataField = "KamokuCode"
                KamokuName.DataField = "KamokuHyojiName"
            Else
                KamokuCode.DataField = "HojoCode"
                KamokuName.DataField = "HojoHyojiName"
            End If

            Hassei.DataField = "HasseiGaku"
            Zandaka.DataField = "Zandaka"

            ' A new group header starts whenever RetsuNumber changes between consecutive records.
            GroupHeader1.DataField = "RetsuNumber"

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' レポート開始時のイベント実装。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub ZaiHjHibetsuShukei2OutputEditSub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Try
            ' CType throws if Customize holds another type; the data source, the color lookup and
            ' m_RowMax (the date table's row count) all come from this object.
            Me.m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiHjHibetsuShukeiOutputResultData)

            '-- データソース
            Me.DataSource = Me.m_CustomInfo.HibetsuZandakaDs.C_ZaiHibetsuZandaka

            ' Justify settings are applied only while none exist, so GroupHeader1 is not
            ' initialized a second time.
            If Me.JustifyFieldCount = 0 Then
                'グループごとの行数設定
                Me.JustifyFieldCount = 1
                Me.JustifyLength = 16
                Me.JustifyFieldInit(Me.GroupHeader1)
            End If

            'カラー一覧取得
            m_ColorList = Me.GetCategoryColorList(Me.GetCategoryColor(ZaiFwConst.Category.日報))

            '明細情報作成
            m_RowMax = Me.m_CustomInfo.HidukeDs.C_ZaiHiduke.Rows.Count

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' データ取得時のイベント実装。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    Private Sub ZaiHjHibetsuShukei2OutputEditSub2_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Try
            ' Cached here because the Format handlers, which run after FetchData, read these
            ' members rather than the Fields collection.
            m_RetsuNumber = CType(Me.Fields("RetsuNumber").Value, Integer)

            m_GyoKbn = CType(Me.Fields("GyoKbn").Value, Integer)

            m_KamokuNaibuID = Me.Fields("KamokuNaibuID").Value
            m_HojoNaibuID = Me.Fields("HojoNaibuID").Value

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' グループヘッダーフォーマット
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader1.Format
        Try
            MyBase.GroupHeaderFormat(sender, e)

            Me.JustifyFull(Me.KamokuName, True, 5, 0, 0)

            ' Every sixth column gets a semibold divider: RetsuNumber 6 or 12 (and 0) qualify, 5
            ' or 7 do not.
            If m_RetsuNumber Mod 6 = 0 Then
                Me.SetLineWeight(Me.Line4_c1, FwkConst.LineWeight.Semibold)
            Else
                Me.SetLineWeight(Me.Line4_c1, FwkConst.LineWeight.Normal)
            End If


        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            Me.Hassei.OutputFormat = Me.GetOutputFormat("#,###")

            ' "#,###" prints zero as blank and is used for Zandaka only when the internal ID for
            ' the chosen level reads as 0 and the name is DBNull; every other row uses "#,##0",
            ' which prints 0.
            If Me.m_CustomInfo.OutputKamokuKbn = 0 AndAlso NullReplace.NInt(m_KamokuNaibuID) = 0 AndAlso Me.KamokuName.Value Is DBNull.Value Then
                Me.Zandaka.OutputFormat = Me.GetOutputFormat("#,###")
            ElseIf Me.m_CustomInfo.OutputKamokuKbn = 1 AndAlso NullReplace.NInt(m_HojoNaibuID) = 0 AndAlso Me.KamokuName.Value Is DBNull.Value Then
                Me.Zandaka.OutputFormat = Me.GetOutputFormat("#,###")
            Else
                Me.Zandaka.OutputFormat = Me.GetOutputFormat("#,##0")
            End If

            Me.Hassei.Value = Me.Hassei.Value
            Me.Zandaka.Value = Me.Zandaka.Value

            If Me.m_RetsuNumber Mod 6 = 0 Then
                Me.SetLineWeight(Me.Line6_c1, FwkConst.LineWeight.Semibold)
            Else
                Me.SetLineWeight(Me.Line6_c1, FwkConst.LineWeight.Normal)
            End If


            ' Total rows shade Shape_b1 and restart m_Cnt; the row reached when m_Cnt is 31 hides
            ' Line50_c1 and keeps whatever shading Shape_b1 had.
            If Me.m_GyoKbn = ZaiFwConst.GyoKubun.Gokei Then
                Me.Line50_c1.Visible = True
                Me.Shape_b1.BackColor = Me.GetColor(Me.m_ColorList, "b1")
                Me.SetLineWeight(Me.Line50_c1, FwkConst.LineWeight.Semibold)

                m_Cnt = 0
                '空行の表示
            ElseIf Me.m_GyoKbn = ZaiFwConst.GyoKubun.Meisai AndAlso m_RowMax - 1 = m_RowCount Then
                Me.Line50_c1.Visible = True
                Me.SetLineWeight(Me.Line50_c1, FwkConst.LineWeight.Semibold)
            ElseIf m_Cnt = 31 Then
                Me.Line50_c1.Visible = False

                m_Cnt = m_Cnt + 1

            Else
                Me.Line50_c1.Visible = True
                Me.Shape_b1.BackColor = Nothing
                Me.SetLineWeight(Me.Line50_c1, FwkConst.LineWeight.Normal)

                m_Cnt = m_Cnt + 1
            End If

            '表示している行数に１を足す
            m_RowCount = m_RowCount + 1

            '表示している行数が行数を超えたら１に戻す
            If m_RowCount = m_RowMax + 1 Then
                ' m_RowCount cycles 1 to m_RowMax: with m_RowMax = 5 it runs 1, 2, 3, 4, 5 and
                ' then returns to 1, so each cycle covers as many records as the date table has
                ' rows.
                m_RowCount = 1
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

#End Region

End Class
