' Lays out the profit disposition statement as an ActiveReports section report. ReportStart binds
' the rows of the customize data to the detail controls and picks a row spacing from how much of
' the page the rows would fill. ReportHeader_Format fills the title, source name, fiscal period
' and unit. For each row, FetchData copies the row's fields into members, and Detail_Format then
' reads them to choose a label style, flip negative amounts and show the underlines, so FetchData
' must run before that row's Detail.Format.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Public Class ZaiKsKessanshoHokokuRiekikinShobunOutputEditSub
    Inherits ZaiFwAREditBase

    ''' <summary>
    ''' Assigned in ReportStart and read again when the report header is formatted.
    ''' </summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData
    ''' <summary>
    ''' These five members hold only the current row, overwritten in FetchData and consumed in
    ''' Detail_Format.
    ''' </summary>
    Private KasenKbnC As String      ' 下線区分_中央
    Private KasenKbnR As String      ' 下線区分_右
    Private KomokuID As Integer                          ' 項目ID
    Private ItemName As String      ' 項目名称
    Private Kingaku As Decimal      ' 金額

    Private Const MainReportPageHeaderHeight = 0.197F      ' ﾍｯﾀﾞー部
    Private Const MainReportPageFooterHeight = 0.197F     ' フッター部
    Private Const GyoKanLv1 = 0.44F
    Private Const GyoKanLv2 = 0.29F
    Private Const GyoKanLv3 = 0.219F
    Private Const GyoKanLv4 = 0.21F
    Private Const KintouWaritukeFontSize As Single = 5
    Private Const TaniFormat As String = "（単位：{0}）"
    Private Const KomonsakiNameByte As Byte = 34

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Try
            '================================================================================
            '   初期化
            '================================================================================

            ' 90_全体対応検証システム導入①_19.01（横展開）
            ' 01_横展開　No.16
            'ヘッダー、明細部の両端割付の宣言
            Me.JustifyFieldCount = 1
            ' The count and length are assigned again before each JustifyFieldInit call, so the
            ' header gets 1 and 22 and the detail section gets 1 and 40.
            Me.JustifyLength = 22
            Me.JustifyFieldInit(Me.ReportHeader)
            Me.JustifyFieldCount = 1
            Me.JustifyLength = 40
            Me.JustifyFieldInit(Me.Detail)

            ' カスタマイズ項目設定
            m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiKsKessanshoResultData)

            ' データソースの設定
            Me.DataSource = m_CustomInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun()

            ' The row count drives the spacing choice, so it must come from the same table that
            ' was just set as the data source.
            Dim DataKensu As Integer = _
            m_CustomInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun().Count

            ' GetGyoKan reads the design-time Detail height, so it has to run before
            ' SetSectionHeightAndArrangement changes that section.
            Dim GyoKan As Single = Me.GetGyoKan(DataKensu)
            Me.SetSectionHeightAndArrangement(Me.Detail, GyoKan)

            '--------------------------------------------------------------------------------
            '   データソースとコントロールのデータバインド
            '   ※ReportStartイベントだと、ページヘッダーのフィールドが設定されていないエラーになる。
            '--------------------------------------------------------------------------------

            Dim detailControl As GrapeCity.ActiveReports.SectionReportModel.ARControl

            '--------------------------------------------------------------------------------
            '   Detail部の行データ
            '--------------------------------------------------------------------------------
            detailControl = ctype(Me.LineItemName, GrapeCity.ActiveReports.SectionReportModel.ARControl)
            ' All three label controls bind the same field, and Detail_Format shows only one of
            ' them per row.
            detailControl.DataField = "LineItemName"

            detailControl = ctype(Me.LineItemNameLeft, GrapeCity.ActiveReports.SectionReportModel.ARControl)
            detailControl.DataField = "LineItemName"

            detailControl = ctype(Me.LineItemNameKinto, GrapeCity.ActiveReports.SectionReportModel.ARControl)
            detailControl.DataField = "LineItemName"

            detailControl = ctype(Me.Kingaku1, GrapeCity.ActiveReports.SectionReportModel.ARControl)
            detailControl.DataField = "Kingaku1"

            detailControl = ctype(Me.Kingaku2, GrapeCity.ActiveReports.SectionReportModel.ARControl)
            detailControl.DataField = "Kingaku2"

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
        MyBase.ReportHeaderFormat(sender, e)
        '--------------------------------------------------------------------------------
        '   TextBoxコントロールの設定
        '--------------------------------------------------------------------------------
        Me.Title.Text = m_CustomInfo.RiekikinShobunTitle
        ' The title is spread to both ends using font size 5.
        JustifyFull(Me.Title, False, KintouWaritukeFontSize, 0, 0)

        ' 作成元
        Me.KomonsakiName.Text = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

        ' 事業年度開始
        Me.FromJigyoNendo.Text = "自 " + ChangeGannen(m_CustomInfo.FromNendo)

        ' 事業年度終了
        Me.ToJigyoNendo.Text = "至 " + ChangeGannen(m_CustomInfo.ToNendo)

        ' 単位
        Me.Tani.Text = String.Format(TaniFormat, m_CustomInfo.Tanni)


    End Sub

    Private Sub ZaiKsKessanshoKanjoRiekikinShobunOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' 項目ID
        KomokuID = NullReplace.NInt(Me.Fields("KomokuID").Value)
        ' 項目名称
        ItemName = NullReplace.NStr(Me.Fields("LineItemName").Value)
        ' 金額
        Kingaku = NullReplace.NDec(Me.Fields("Kingaku2").Value)
        ' 下線区分_中央
        KasenKbnC = NullReplace.NStr(Me.Fields("KasenKbnC").Value)
        ' 下線区分_右
        KasenKbnR = NullReplace.NStr(Me.Fields("KasenKbnR").Value)
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Each row starts with the plain label shown, because the same controls are reused for
        ' every detail row and would otherwise keep the previous row's visibility.
        MyBase.DetailFormat(sender, e)

        Dim EncodingWin31j As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")
        Me.LineItemNameLeft.Visible = False
        Me.LineItemNameKinto.Visible = False
        Me.LineItemName.Visible = True
        ' 共通費
        If KomokuID = 1000 OrElse KomokuID = 6000 Then
            Me.LineItemNameLeft.Visible = True
            Me.LineItemNameKinto.Visible = False
            Me.LineItemName.Visible = False
            ' 欠損金額
        ElseIf KomokuID = 1001 OrElse KomokuID = 5000 Then
            ' Shift_JIS counts a full-width character as two bytes, so a name of 8 full-width
            ' characters (16 bytes) gets the justified label, while 9 characters (18 bytes) keep
            ' the plain label.
            If Not EncodingWin31j.GetByteCount(ItemName) > 16 Then
                Me.LineItemNameLeft.Visible = False
                Me.LineItemNameKinto.Visible = True
                Me.LineItemName.Visible = False
                JustifyFull(Me.LineItemNameKinto, False, KintouWaritukeFontSize, 0, 0)
            End If
            ' Kingaku holds the fetched Kingaku2 value, so a negative amount such as -500 is
            ' printed as 500 for these items.
            If Kingaku < 0 Then
                Me.Kingaku2.Value = NullReplace.NDec(Me.Kingaku2.Value) * -1
            End If
        End If

        'Lines
        SetLine(Me.LineUnderCenter, Me.LineUnderCenter2, KasenKbnC)
        SetLine(Me.LineUnderRight, Me.LineUnderRight2, KasenKbnR)
    End Sub

    Private Sub SetLine(ByVal target As GrapeCity.ActiveReports.SectionReportModel.Line, ByVal target2 As GrapeCity.ActiveReports.SectionReportModel.Line, ByVal kasenKbn As String)
        ' "0" hides both lines, "1" shows only the first, and "2" shows both. Any other value
        ' leaves both lines as they were.
        Select Case kasenKbn
            Case "0"
                target.Visible = False
                target2.Visible = False
            Case "1"
                target.Visible = True
                target2.Visible = False
            Case "2"
                target.Visible = True
                target2.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Returns one of four fixed spacings from how much of the space below the report header the
    ''' rows would fill. For example, with 5.0 free below the header and 10 rows of 0.2, the rows
    ''' take 2.0, which is 40% and gets 0.44. At 3.0 (60%) it gets 0.29, and past 70% it gets 0.219.
    ''' When the rows exceed the page, it returns 0.21.
    ''' </summary>
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single
        Dim GyoKan As Single = 0  ' 行間を段階に分けて表す
        Dim PaperHeight As Single = 0
        ' The generator instance is created only to read its page settings.
        Dim Generator As New ZaiKsKessanshoOutputEdit
        Dim PageMaxHeight As Single
        Dim DetailMaxHeight As Single
        Dim ReportHeaderHeight As Single
        Dim Height As Single

        ' The paper width of the generator's page settings is used as the height available.
        PaperHeight = Generator.PageSettings.PaperWidth

        PageMaxHeight = PaperHeight - MainReportPageHeaderHeight - MainReportPageFooterHeight _
                        - Generator.PageSettings.Margins.Top - Generator.PageSettings.Margins.Bottom

        ' A small allowance is added to each row, so that rows exactly filling the page count as
        ' overflowing.
        DetailMaxHeight = Me.Detail.Height + 0.0001F

        ReportHeaderHeight = Me.ReportHeader.Height

        ' ヘッダー部の高さを加算
        Height = ReportHeaderHeight + (DetailMaxHeight * dataKensu)

        If PageMaxHeight >= Height Then

            ' Both sides leave out the header height, so the ratio compares only the rows with the
            ' space left for them.
            If (Height - ReportHeaderHeight) <= ((PageMaxHeight - ReportHeaderHeight) * 0.45) Then
                GyoKan = GyoKanLv1

            ElseIf (Height - ReportHeaderHeight) <= ((PageMaxHeight - ReportHeaderHeight) * 0.7) Then
                GyoKan = GyoKanLv2

            Else
                GyoKan = GyoKanLv3

            End If

        Else
            GyoKan = GyoKanLv4

        End If

        Return GyoKan

    End Function

    Private Function ChangeGannen(ByVal text As String) As String

        ' Only a space followed by "1年" becomes "元年". Any other year number passes through
        ' unchanged.
        text = text.Replace(" 1年", "元年")

        Return text

    End Function

End Class
