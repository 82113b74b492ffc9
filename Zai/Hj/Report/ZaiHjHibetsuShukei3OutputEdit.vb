''' <summary>
''' Prints a report whose page count is derived from how many daily balance rows fit alongside the
''' date rows. ReportStart reads the customization data from OutputInfo.Customize, sets MaxPages and
''' prepares the justification settings once. The page header then fills title, fiscal-period,
''' submission-date and unit fields from the first fixed-data row and the user context. The group
''' header and detail sections each attach a new subreport that receives the same user context and
''' data. Because every handler reads m_CustomInfo, ReportStart must run before any section is
''' formatted.
''' </summary>
Public Class ZaiHjHibetsuShukei3OutputEdit

#Region "変数宣言"

    ''' <summary>
    ''' Set only in ReportStart; the format handlers read it without a null check.
    ''' </summary>
    Dim m_CustomInfo As Jalnorex.Ixvorio.Zai.Hj.Data.ZaiHjHibetsuShukeiOutputResultData

#End Region

    Public Sub New()
        MyBase.New()

        'この呼び出しはデザイナで必要です。
        InitializeComponent()

        Category = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Category.FshReport

    End Sub

    Private Sub ZaiHjHibetsuShukei3OutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        Try
            '拡張項目の取得
            m_CustomInfo = CType(MyBase.OutputInfo.Customize,
                Jalnorex.Ixvorio.Zai.Hj.Data.ZaiHjHibetsuShukeiOutputResultData)

            Dim lWkCount As Integer
            Dim lWkDsCount As Integer
            '１ページ目の日付項目は14項目とる↓
            lWkCount = (m_CustomInfo.HidukeDs.C_ZaiHiduke.Count * 14)
            lWkDsCount = m_CustomInfo.HibetsuZandakaDs.C_ZaiHibetsuZandaka.Count
            Dim lWPrintPageCount As Decimal
            lWPrintPageCount = 0
            ' Ceiling division: 84 rows / 42 gives exactly 2 pages, while 100 rows gives 100 Mod
            ' 42 = 16, so RoundDown(2.38) + 1 = 3 pages.
            If (lWkDsCount Mod lWkCount) = 0 Then
                lWPrintPageCount = New Decimal(lWkDsCount / lWkCount)
            Else
                lWPrintPageCount = (Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(New Decimal(lWkDsCount / lWkCount), 0) + 1)
            End If
            Me.MaxPages = CType(lWPrintPageCount, Int64)


            '1回の設定ファイルセットにつき1度だけ実行する処理
            If Me.JustifyFieldCount = 0 Then
                '均等割り付けを行う項目数と文字数を設定する(ここでは項目数は"1"、文字数は"16")
                Me.JustifyFieldCount = 1
                Me.JustifyLength = 16
                '均等割り付けを行う項目のオリジナルの表示幅を保存する
                '(これにより、出力毎に正確に文字を割り付けが行われる)
                Me.JustifyFieldInit(Me.PageHeader)
            End If
        Catch ex As System.Exception

            ' A bare Throw rethrows the exception with its original stack trace.
            Throw
        End Try

    End Sub


    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Try
            '共通処理１
            MyBase.PageHeaderFormat(sender, e)

            Me.KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
            Me.KomonsakiName.Value = Me.UserContext.Komonsaki.Name

            ' Kubun 1 takes the subject name from the first balance row, so that dataset must not
            ' be empty; any other value blanks the bracketed title and shows the other pair of
            ' title lines.
            Select Case m_CustomInfo.OutputKamokuKbn

                Case = 1
                    Kakko1_c1.Value = "【"
                    ShoTitle_c1.Value = m_CustomInfo.HibetsuZandakaDs.C_ZaiHibetsuZandaka(0).KamokuHyojiName
                    Me.JustifyFull(ShoTitle_c1, True, 5, 0, 0)
                    Kakko2_c1.Value = "】"
                    Me.TitleLine1_c1.Visible = False
                    Me.TitleLine2_c1.Visible = False
                    Me.TitleLine3_c1.Visible = True
                    Me.TitleLine4_c1.Visible = True
                Case Else
                    Kakko1_c1.Value = ""
                    ShoTitle_c1.Value = ""
                    Kakko2_c1.Value = ""
                    Me.TitleLine1_c1.Visible = True
                    Me.TitleLine2_c1.Visible = True
                    Me.TitleLine3_c1.Visible = False
                    Me.TitleLine4_c1.Visible = False

            End Select

            ' Only the first fixed-data row is used for every header field.
            With m_CustomInfo.HibetsuShukeiKoteiDs.C_ZaiHibetsuShukeiKotei(0)

                Me.Title_c1.Value = .Title
                '自事業年度・至事業年度
                Me.FromJigyoNendoGGG.Value = .FromJigyoNendoGengo
                Me.FromJigyoNendoYY.Value = .FromJigyoNendoYear
                Me.FromJigyoNendoMM.Value = .FromJigyoNendoMonth
                Me.FromJigyoNendoDD.Value = .FromJigyoNendoDay
                Me.ToJigyoNendoGGG.Value = .ToJigyoNendoGengo
                Me.ToJigyoNendoYY.Value = .ToJigyoNendoYear
                Me.ToJigyoNendoMM.Value = .ToJigyoNendoMonth
                Me.ToJigyoNendoDD.Value = .ToJigyoNendoDay

                '提出年月
                Me.TeishutsuGengo.Value = .OutputGengo
                Me.TeishutsuNen.Value = .OutputNen
                Me.TeishutsuTsuki.Value = .OutputTsuki

                '月数
                Me.Tsukisu.Value = .Tsukisu

                ' Exactly one label is hidden: the months label when Tsukisu is empty, otherwise
                ' the closing label.
                If .Tsukisu = String.Empty Then
                    lblKagetsu_c1.Visible = False
                Else
                    lblKessan_c1.Visible = False
                End If

                '単位
                Me.Tanni.Value = .Tanni

            End With

            'ページ番号
            Me.Page.Value = Me.PageNumber

            '元年処理
            ChangeGannen(Me.FromJigyoNendoYY)
            ' These calls come after the year fields are filled, because ChangeGannen tests the
            ' text that was just set.
            ChangeGannen(Me.ToJigyoNendoYY)
            ChangeGannen(Me.TeishutsuNen)


        Catch ex As System.Exception

            Throw
        End Try
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Try

            ' A new subreport is built on every format pass, sharing the parent's user context and
            ' data object.
            Dim objSubReport As New ZaiHjHibetsuShukeiOutputEditHeaderSub
            objSubReport.UserContext = Me.UserContext
            objSubReport.OutputInfo.Customize = m_CustomInfo
            objSubReport.Script = ""
            Me.SubReport.Report = objSubReport

        Catch ex As System.Exception

            Throw
        End Try

    End Sub

    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Try
            Dim objSubReport1 As New ZaiHjHibetsuShukei3OutputEditSub
            objSubReport1.UserContext = Me.UserContext
            objSubReport1.OutputInfo.Customize = m_CustomInfo
            objSubReport1.Script = ""
            Me.SubReport1.Report = objSubReport1

        Catch ex As System.Exception

            Throw
        End Try

    End Sub

    '元年処理
    Private Sub ChangeGannen(ByVal ctrl As GrapeCity.ActiveReports.SectionReportModel.TextBox)

        ' Only the exact text "1" is replaced, so a padded value such as "01" stays unchanged.
        If ctrl.Text = "1" Then
            ctrl.Text = "元"
        End If

    End Sub

End Class
