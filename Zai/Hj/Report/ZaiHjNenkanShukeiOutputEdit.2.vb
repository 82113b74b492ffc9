' Lays out a yearly summary report through ActiveReports section-report events. ReportStart takes
' the result data out of the output info, binds the detail table and records its row total.
' DataInitialize maps each detail control to a column of that table. The page header fills its
' fields from one header row. Each detail row is counted so a rule line can be thickened at the
' row total, and the report footer copies in one precomputed totals row. All handlers share the
' cast result data, the row total and the row counter, so ReportStart must run before any section
' formats.
Option Strict On
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Hj.Data


Partial Public Class ZaiHjNenkanShukeiOutputEdit
    Inherits ZaiFwAREditBase

#Region "プロパティ変数"

    '明細行最大数
    '明細行カウント

#End Region

#Region "レポート参照設定"
    ''' <summary>
    ''' Raised once before any section is formatted; m_CustomInfo and m_MeisaiRowMax, which every
    ''' later handler reads, are only set here.
    ''' </summary>
    Private Sub ZaiHjNenkanShukeiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Try
            ' DirectCast throws InvalidCastException if Customize holds any other type; a Nothing
            ' Customize passes through as Nothing, and the next line then fails with a
            ' NullReferenceException.
            m_CustomInfo = DirectCast(Me.OutputInfo.Customize, ZaiHjNenkanShukeiOutputResultData)
            ' Each row of this table drives one pass of the Detail section, and the DataField
            ' bindings made in DataInitialize read their values from it.
            Me.DataSource = m_CustomInfo.NenkanShukeiMeisaiDs.C_ZaiNenkanShukeiMeisai
            ' The row total is kept so Detail_Format1 can tell when the counter has reached it; an
            ' empty table gives 0.
            m_MeisaiRowMax = m_CustomInfo.NenkanShukeiMeisaiDs.C_ZaiNenkanShukeiMeisai.Rows.Count
        Catch ex As Exception
            ' Throw with no operand rethrows the caught exception with its original stack trace,
            ' so the report engine sees the real failure; every handler here uses the same
            ' pattern.
            Throw
        End Try

    End Sub

    '発生額
    Private Sub ZaiHjNenkanShukeiOutputEdit_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' DataInitialize fires after ReportStart has set DataSource and before detail rows are
        ' fetched, so the bindings below are in place for the first row.
        Try
            'Format
            HasseiGaku1.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku2.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku3.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku4.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku5.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku6.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku7.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku8.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku9.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku10.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku11.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku12.OutputFormat = Me.GetOutputFormat("#,###")
            HibetsuGokei.OutputFormat = Me.GetOutputFormat("#,###")

            ' These DataField strings are column names of the table bound in ReportStart, so
            ' renaming a column there means changing the matching string here.
            Day.DataField = "Day"

            ' HasseiGaku1 to HasseiGaku12 take Shukei1 to Shukei12 in the same order, giving
            ' twelve value columns side by side in each row, and HibetsuGokei below takes the
            ' row's Gokei column.
            HasseiGaku1.DataField = "Shukei1"
            HasseiGaku2.DataField = "Shukei2"
            HasseiGaku3.DataField = "Shukei3"
            HasseiGaku4.DataField = "Shukei4"
            HasseiGaku5.DataField = "Shukei5"
            HasseiGaku6.DataField = "Shukei6"
            HasseiGaku7.DataField = "Shukei7"
            HasseiGaku8.DataField = "Shukei8"
            HasseiGaku9.DataField = "Shukei9"
            HasseiGaku10.DataField = "Shukei10"
            HasseiGaku11.DataField = "Shukei11"
            HasseiGaku12.DataField = "Shukei12"
            HibetsuGokei.DataField = "Gokei"


        Catch ex As Exception
            Throw
        End Try
    End Sub

    'ページヘッダー
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Try
            ' Only the first header row is used, and an empty header table makes this index fail.
            ' Because the page header formats on every page, the same row fills every page.
            With m_CustomInfo.NenkanShukeiHeaderDs.C_ZaiNenkanShukeiHeader(0)
                Me.KomonsakiID.Value = .KomonsakiID
                Me.KomonsakiName.Value = .KomonsakiName
                Me.Title_c1.Value = .Title
                Me.FromJigyoNendoGGG.Value = .FromJigyoNendoGengo
                Me.FromJigyoNendoYY.Value = .FromJigyoNendoYear
                Me.FromJigyoNendoMM.Value = .FromJigyoNendoMonth
                Me.FromJigyoNendoDD.Value = .FromJigyoNendoDay
                Me.ToJigyoNendoGGG.Value = .ToJigyoNendoGengo
                Me.ToJigyoNendoYY.Value = .ToJigyoNendoYear
                Me.ToJigyoNendoMM.Value = .ToJigyoNendoMonth
                Me.ToJigyoNendoDD.Value = .ToJigyoNendoDay
                Me.TeishutsuGengo.Value = .OutputGengo
                Me.TeishutsuNen.Value = .OutputNen
                Me.TeishutsuTsuki.Value = .OutputTsuki
                Me.Tsukisu.Value = .OutputTsukisu
                ' Tsukisu receives its value before this test, so the test only decides which
                ' labels are hidden. A null count hides the Konki label, the count and the Kagetsu
                ' label, and otherwise only the Kessan label is hidden, so each branch removes one
                ' wording.
                If .NOutputTsukisu Is DBNull.Value Then
                    Me.lblKonki_c1.Visible = False
                    Me.Tsukisu.Visible = False
                    Me.lblKagetsu_c1.Visible = False
                Else
                    Me.lblKessan_c1.Visible = False
                End If
                Me.Tanni.Value = .Tanni


                '26年度分
                If .IsEra1Null Then
                    Me.Era1.Visible = False
                Else
                    Me.Era1.Value = .Era1
                End If
                If .NNen1 Is DBNull.Value Then
                    Me.Nen1.Visible = False
                    Me.lbl1Y_c3.Visible = False
                Else
                    Me.Nen1.Value = .Nen1
                End If
                If .NTsuki1 Is DBNull.Value Then
                    Me.Tsuki1.Visible = False
                    Me.lbl1M_c3.Visible = False
                Else
                    Me.Tsuki1.Value = .Tsuki1
                End If
                '27年度分
                If .IsEra2Null Then
                    Me.Era2.Visible = False
                Else
                    Me.Era2.Value = .Era2
                End If
                If .NNen2 Is DBNull.Value Then
                    Me.Nen2.Visible = False
                    Me.lbl2Y_c3.Visible = False
                Else
                    Me.Nen2.Value = .Nen2
                End If
                If .NTsuki2 Is DBNull.Value Then
                    Me.Tsuki2.Visible = False
                    Me.lbl2M_c3.Visible = False
                Else
                    Me.Tsuki2.Value = .Tsuki2
                End If
                '28年度分
                If .IsEra3Null Then
                    Me.Era3.Visible = False
                Else
                    Me.Era3.Value = .Era3
                End If
                If .NNen3 Is DBNull.Value Then
                    Me.Nen3.Visible = False
                    Me.lbl3Y_c3.Visible = False
                Else
                    Me.Nen3.Value = .Nen3
                End If
                If .NTsuki3 Is DBNull.Value Then
                    Me.Tsuki3.Visible = False
                    Me.lbl3M_c3.Visible = False
                Else
                    Me.Tsuki3.Value = .Tsuki3
                End If
                '29年度分
                If .IsEra4Null Then
                    Me.Era4.Visible = False
                Else
                    Me.Era4.Value = .Era4
                End If
                If .NNen4 Is DBNull.Value Then
                    Me.Nen4.Visible = False
                    Me.lbl4Y_c3.Visible = False
                Else
                    Me.Nen4.Value = .Nen4
                End If
                If .NTsuki4 Is DBNull.Value Then
                    Me.Tsuki4.Visible = False
                    Me.lbl4M_c3.Visible = False
                Else
                    Me.Tsuki4.Value = .Tsuki4
                End If
                '30年度分
                If .IsEra5Null Then
                    Me.Era5.Visible = False
                Else
                    Me.Era5.Value = .Era5
                End If
                If .NNen5 Is DBNull.Value Then
                    Me.Nen5.Visible = False
                    Me.lbl5Y_c3.Visible = False
                Else
                    Me.Nen5.Value = .Nen5
                End If
                If .NTsuki5 Is DBNull.Value Then
                    Me.Tsuki5.Visible = False
                    Me.lbl5M_c3.Visible = False
                Else
                    Me.Tsuki5.Value = .Tsuki5
                End If
                '令和元年度分
                If .IsEra6Null Then
                    Me.Era6.Visible = False
                Else
                    Me.Era6.Value = .Era6
                End If
                If .NNen6 Is DBNull.Value Then
                    Me.Nen6.Visible = False
                    Me.lbl6Y_c3.Visible = False
                Else
                    Me.Nen6.Value = .Nen6
                End If
                If .NTsuki6 Is DBNull.Value Then
                    Me.Tsuki6.Visible = False
                    Me.lbl6M_c3.Visible = False
                Else
                    Me.Tsuki6.Value = .Tsuki6
                End If
                '令和2年度分
                If .IsEra7Null Then
                    Me.Era7.Visible = False
                Else
                    Me.Era7.Value = .Era7
                End If
                If .NNen7 Is DBNull.Value Then
                    Me.Nen7.Visible = False
                    Me.lbl7Y_c3.Visible = False
                Else
                    Me.Nen7.Value = .Nen7
                End If
                If .NTsuki7 Is DBNull.Value Then
                    Me.Tsuki7.Visible = False
                    Me.lbl7M_c3.Visible = False
                Else
                    Me.Tsuki7.Value = .Tsuki7
                End If
                '令和3年度分
                If .IsEra8Null Then
                    Me.Era8.Visible = False
                Else
                    Me.Era8.Value = .Era8
                End If
                If .NNen8 Is DBNull.Value Then
                    Me.Nen8.Visible = False
                    Me.lbl8Y_c3.Visible = False
                Else
                    Me.Nen8.Value = .Nen8
                End If
                If .NTsuki8 Is DBNull.Value Then
                    Me.Tsuki8.Visible = False
                    Me.lbl8M_c3.Visible = False
                Else
                    Me.Tsuki8.Value = .Tsuki8
                End If
                '令和4年度分
                If .IsEra9Null Then
                    Me.Era9.Visible = False
                Else
                    Me.Era9.Value = .Era9
                End If
                If .NNen9 Is DBNull.Value Then
                    Me.Nen9.Visible = False
                    Me.lbl9Y_c3.Visible = False
                Else
                    Me.Nen9.Value = .Nen9
                End If
                If .NTsuki9 Is DBNull.Value Then
                    Me.Tsuki9.Visible = False
                    Me.lbl9M_c3.Visible = False
                Else
                    Me.Tsuki9.Value = .Tsuki9
                End If
                '令和5年度分
                If .IsEra10Null Then
                    Me.Era10.Visible = False
                Else
                    Me.Era10.Value = .Era10
                End If
                If .NNen10 Is DBNull.Value Then
                    Me.Nen10.Visible = False
                    Me.lbl10Y_c3.Visible = False
                Else
                    Me.Nen10.Value = .Nen10
                End If
                If .NTsuki10 Is DBNull.Value Then
                    Me.Tsuki10.Visible = False
                    Me.lbl10M_c3.Visible = False
                Else
                    Me.Tsuki10.Value = .Tsuki10
                End If
                '令和6年度分
                If .IsEra11Null Then
                    Me.Era11.Visible = False
                Else
                    Me.Era11.Value = .Era11
                End If
                If .NNen11 Is DBNull.Value Then
                    Me.Nen11.Visible = False
                    Me.lbl11Y_c3.Visible = False
                Else
                    Me.Nen11.Value = .Nen11
                End If
                If .NTsuki11 Is DBNull.Value Then
                    Me.Tsuki11.Visible = False
                    Me.lbl11M_c3.Visible = False
                Else
                    Me.Tsuki11.Value = .Tsuki11
                End If
                '令和7年度分
                If .IsEra12Null Then
                    Me.Era12.Visible = False
                Else
                    Me.Era12.Value = .Era12
                End If
                If .NNen12 Is DBNull.Value Then
                    Me.Nen12.Visible = False
                    Me.lbl12Y_c3.Visible = False
                Else
                    Me.Nen12.Value = .Nen12
                End If
                If .NTsuki12 Is DBNull.Value Then
                    Me.Tsuki12.Visible = False
                    Me.lbl12M_c3.Visible = False
                Else
                    Me.Tsuki12.Value = .Tsuki12
                End If

            End With

            '元年表示
            ChangeGannen(Me.FromJigyoNendoYY)
            ' Together with the call above, every year field of the header goes through
            ' ChangeGannen. These calls come after the With block because ChangeGannen inspects
            ' the controls only after their values have been assigned. Month and day fields are
            ' never converted.
            ChangeGannen(Me.ToJigyoNendoYY)
            ChangeGannen(Me.TeishutsuNen)
            ChangeGannen(Me.Nen1)
            ChangeGannen(Me.Nen2)
            ChangeGannen(Me.Nen3)
            ChangeGannen(Me.Nen4)
            ChangeGannen(Me.Nen5)
            ChangeGannen(Me.Nen6)
            ChangeGannen(Me.Nen7)
            ChangeGannen(Me.Nen8)
            ChangeGannen(Me.Nen9)
            ChangeGannen(Me.Nen10)
            ChangeGannen(Me.Nen11)
            ChangeGannen(Me.Nen12)

        Catch ex As Exception
            Throw
        End Try
    End Sub

    'Detail_Format
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The same formats set in DataInitialize are applied again on every detail row before it
        ' renders.
        Try
            'Format
            HasseiGaku1.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku2.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku3.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku4.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku5.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku6.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku7.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku8.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku9.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku10.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku11.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGaku12.OutputFormat = Me.GetOutputFormat("#,###")
            HibetsuGokei.OutputFormat = Me.GetOutputFormat("#,###")

            ' The test reads the counter before this row's increment, and Line10_c1 gets the
            ' Level2 weight when the counter equals the total taken in ReportStart. For example,
            ' with 3 rows, the heavier line goes on the row formatted while the counter reads 3.
            ' Moving the increment above this test would put it one row earlier.
            If Me.m_MeisaiRowMax = Me.m_MeisaRowCount Then  '明細行カウント=明細行最大数
                Me.SetLineWeight(Me.Line10_c1, FwkConst.LineWeight.Level2)
            End If

            ' Every formatted detail row is counted, including the one that has just received the
            ' heavier line.
            m_MeisaRowCount += 1

        Catch ex As Exception
            Throw
        End Try
    End Sub

    '合計
    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        Try
            ' The footer totals use the same number format as the detail values so the columns
            ' line up in style.
            HasseiGokei1.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei2.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei3.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei4.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei5.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei6.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei7.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei8.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei9.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei10.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei11.OutputFormat = Me.GetOutputFormat("#,###")
            HasseiGokei12.OutputFormat = Me.GetOutputFormat("#,###")

            SoGokei.OutputFormat = Me.GetOutputFormat("#,###")


            ' The footer reads the first row of a separate totals dataset that has the same table
            ' type as the detail rows. Totals are copied in directly rather than summed from the
            ' detail rows, so they show whatever that row holds, and an empty totals table makes
            ' this index fail.
            With m_CustomInfo.NenkanShukeiGokeiDs.C_ZaiNenkanShukeiMeisai(0)
                HasseiGokei1.Value = .Shukei1
                HasseiGokei2.Value = .Shukei2
                HasseiGokei3.Value = .Shukei3
                HasseiGokei4.Value = .Shukei4
                HasseiGokei5.Value = .Shukei5
                HasseiGokei6.Value = .Shukei6
                HasseiGokei7.Value = .Shukei7
                HasseiGokei8.Value = .Shukei8
                HasseiGokei9.Value = .Shukei9
                HasseiGokei10.Value = .Shukei10
                HasseiGokei11.Value = .Shukei11
                HasseiGokei12.Value = .Shukei12
                SoGokei.Value = .Gokei
            End With


        Catch ex As Exception
            Throw
        End Try
    End Sub

    '元号年表示
    Private Sub ChangeGannen(ByVal ctrl As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        ' Only the exact text "1" is replaced. A value such as "01" or " 1" is left unchanged. For
        ' example, a Nen field showing 1 becomes 元, the way the first year of a Japanese era is
        ' written (元年). Hidden controls whose value was never set are passed in as well, but they
        ' change only if their text is exactly "1".
        If ctrl.Text = "1" Then
            ctrl.Text = "元"
        End If
    End Sub

#End Region

End Class
