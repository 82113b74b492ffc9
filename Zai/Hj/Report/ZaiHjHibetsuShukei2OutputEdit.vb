' An ActiveReports section report that lays out day-by-day totals from the data set handed in
' through OutputInfo.Customize. ReportStart runs first: it stores that data in m_CustomInfo, works
' out MaxPages from the row counts and sets up justification once. The page header then fills the
' title, period, submission date and unit from the first fixed-data row, and picks one of two
' title layouts by OutputKamokuKbn. The group header and the detail each attach a new subreport
' and hand it the same user context and the same custom data object.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports GrapeCity.ActiveReports

Public Class ZaiHjHibetsuShukei2OutputEdit
    Inherits ZaiFwAREditBase

    ''' <summary>
    ''' 独自帳票情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CustomInfo As New ZaiHjHibetsuShukeiOutputResultData()

    '----------------------------------------------------------------------------------
    ' 機能      : コンストラクタ
    '----------------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        Me.Category = Fw.Data.ZaiFwConst.Category.HjReport

    End Sub

    Private Sub ZaiHjHibetsuShukei2OutputEdit_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Try
            'カスタム情報取得
            m_CustomInfo = DirectCast(OutputInfo.Customize, ZaiHjHibetsuShukeiOutputResultData)

            '総ページ数を算出するにはデータソースを参照する必要がある。

            ' データソースから総件数を取得
            Dim KingakuRows As Integer
            ' One page holds six balance rows per date row. For example, 5 dates give 30. A zero
            ' date count makes CntIki zero, and the Integer Mod below then raises
            ' DivideByZeroException, which the Catch rethrows.
            Dim CntIki As Integer = m_CustomInfo.HidukeDs.C_ZaiHiduke.Count * 6
            KingakuRows = m_CustomInfo.HibetsuZandakaDs.C_ZaiHibetsuZandaka.Count

            Dim dblFigure As Decimal = 0
            '総ページ数算出
            If (KingakuRows Mod CntIki) = 0 Then
                dblFigure = CDec(KingakuRows / CntIki)
            Else
                dblFigure = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(CDec(KingakuRows / CntIki), 0) + 1
            End If

            MaxPages = Convert.ToInt64(dblFigure)

            ' A nonzero count means the justification fields are already set up, so a second
            ' ReportStart does not set them up again.
            If JustifyFieldCount = 0 Then
                JustifyFieldCount = 1
                JustifyLength = 16
                Call JustifyFieldInit(PageHeader)
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    ' 機能      : フォーマットイベント
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Try
            ' The base formatting runs before these fields are filled, so the values set below are
            ' what end up in the header.
            MyBase.PageHeaderFormat(sender, e)

            KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
            KomonsakiName.Value = UserContext.Komonsaki.Name

            ' A value of 1 takes the subject name from the first balance row and needs at least
            ' one balance row. Any value other than 0 or 1 leaves the brackets, title and lines as
            ' they were.
            If m_CustomInfo.OutputKamokuKbn = 1 Then
                Kakko1_c1.Value = "【"
                Kakko2_c1.Value = "】"
                ShoTitle_c1.Value = m_CustomInfo.HibetsuZandakaDs.C_ZaiHibetsuZandaka(0).KamokuHyojiName
                TitleLine1_c1.Visible = False
                TitleLine2_c1.Visible = False
                TitleLine3_c1.Visible = True
                TitleLine4_c1.Visible = True
            ElseIf m_CustomInfo.OutputKamokuKbn = 0 Then
                Kakko1_c1.Value = ""
                Kakko2_c1.Value = ""
                ShoTitle_c1.Value = ""
                TitleLine1_c1.Visible = True
                TitleLine2_c1.Visible = True
                TitleLine3_c1.Visible = False
                TitleLine4_c1.Visible = False
            End If
            '小タイトルの両端揃え
            '(0, 0)の場合はデフォルトのフィールド幅、開始位置を使用
            JustifyFull(ShoTitle_c1, True, 5, 0, 0)

            Dim vRow As CZaiHibetsuShukeiKoteiData.C_ZaiHibetsuShukeiKoteiRow
            ' Only the first fixed-data row is read. An empty table makes this index fail, and the
            ' failure is rethrown.
            vRow = m_CustomInfo.HibetsuShukeiKoteiDs.C_ZaiHibetsuShukeiKotei(0)


            Title_c1.Value = vRow.Title
            'タイトル見出し
            FromJigyoNendoGGG.Value = vRow.FromJigyoNendoGengo
            FromJigyoNendoYY.Value = vRow.FromJigyoNendoYear
            FromJigyoNendoMM.Value = vRow.FromJigyoNendoMonth
            FromJigyoNendoDD.Value = vRow.FromJigyoNendoDay
            ToJigyoNendoGGG.Value = vRow.ToJigyoNendoGengo
            ToJigyoNendoYY.Value = vRow.ToJigyoNendoYear
            ToJigyoNendoMM.Value = vRow.ToJigyoNendoMonth
            ToJigyoNendoDD.Value = vRow.ToJigyoNendoDay
            TeishutsuGengo.Value = vRow.OutputGengo
            TeishutsuNen.Value = vRow.OutputNen
            TeishutsuTsuki.Value = vRow.OutputTsuki
            Tsukisu.Value = vRow.Tsukisu
            '決算月の場合
            If vRow.Tsukisu = String.Empty Then
                ' Exactly one of the two labels is visible: the months label when Tsukisu has
                ' text, and the settlement label when it is empty.
                lblKagetsu_c1.Visible = False
                lblKessan_c1.Visible = True
            Else
                lblKagetsu_c1.Visible = True
                lblKessan_c1.Visible = False
            End If

            Tanni.Value = vRow.Tanni
            Page.Value = PageNumber

            vRow = Nothing
            '年度表示変換
            ChangeGannen(FromJigyoNendoYY)
            ChangeGannen(ToJigyoNendoYY)
            ChangeGannen(TeishutsuNen)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    ' 機能      : フォーマットイベント
    Private Sub GroupHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Try
            ' A fresh subreport is built on every format of the group header, and it shares the
            ' same m_CustomInfo object rather than a copy.
            Dim sr As New ZaiHjHibetsuShukeiOutputEditHeaderSub

            'サブレポートにフィールド値を渡す
            '取得した情報をサブレポートへ設定
            sr.UserContext = Me.UserContext
            sr.OutputInfo.Customize = m_CustomInfo
            sr.Script = ""
            Me.SubReport.Report = sr

        Catch ex As Exception
            Throw
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    ' 機能      : フォーマットイベント
    Private Sub Detail_Format1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            ' A new detail subreport is built on every detail format and given the same custom
            ' data as the header subreport.
            Dim sr As New ZaiHjHibetsuShukei2OutputEditSub

            'サブレポートにフィールド値を渡す
            '取得した情報をサブレポートへ設定
            sr.UserContext = Me.UserContext
            sr.OutputInfo.Customize = m_CustomInfo
            sr.Script = ""
            Me.SubReport1.Report = sr

        Catch ex As Exception
            Throw
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    ' 機能      : 年度表示を元年へ変換する。
    Private Sub ChangeGannen(ByVal ctrl As GrapeCity.ActiveReports.SectionReportModel.TextBox)

        ' Only text exactly equal to "1" is replaced; "01" or " 1" stays as it is.
        If ctrl.Text = "1" Then
            ctrl.Text = "元"
        End If
    End Sub
End Class
