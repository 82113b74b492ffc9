' Prepares the print-settings form for this ledger output and keeps its controls in step with each
' other. On load it copies the report list, reads the "VerR03" option licence and sets the
' radio-button, report-name and duplex displays. It then takes the inner ID editor out of each of
' the ten account/sub-account rows, suffixes its name with the row number, and leaves only row 1
' enabled. Later events pass the chosen term to both month editors, keep the back-page-break
' checkbox matched to the auto-duplex option, and toggle SF2/SF3 while a month editor has focus.
' Closing is refused while m_PrintingFlag is set, and the copied report list is disposed when the
' form closes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI


Partial Public Class frmZaiGtHojoMotochoOutput
    Inherits frmZaiFwPrintShijiBase


    ''' <summary>
    ''' These stay Nothing until Load assigns them from the row composites. Because they are
    ''' WithEvents, each assignment binds any Handles clauses written against them to the new
    ''' instance.
    ''' </summary>
    Private WithEvents uclShoriKamokuCode1 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode2 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode3 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode4 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode5 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode6 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode7 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode8 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode9 As Fw.UI.ZaiFwKamokuIDTextEditor
    Private WithEvents uclShoriKamokuCode10 As Fw.UI.ZaiFwKamokuIDTextEditor

    ''' <summary>期区分</summary>
    Private ReadOnly Property KiKbn() As Fw.Data.ZaiFwConst.KiKbn
        Get
            ' If neither option is checked, the enum's Nothing is its zero value, so both month
            ' editors would then receive that default.
            If optOutputKbn0.Checked Then
                Return ZaiFwConst.KiKbn.Toki
            ElseIf optOutputKbn1.Checked Then
                Return ZaiFwConst.KiKbn.Kouki
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>取込開始年月</summary>
    Private ReadOnly Property FromTsuki As Integer
        Get
            ' The From pair and the To pair each read one editor in two forms: its DBValue, turned
            ' into an Integer by NullReplace.NInt, and its GetTsukisu result.
            Return NullReplace.NInt(Me.uclFromOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>取込開始年月</summary>
    Private ReadOnly Property FromTsukisu As Integer
        Get
            Return Me.uclFromOutputMonth.GetTsukisu()
        End Get
    End Property

    ''' <summary>取込終了年月</summary>
    Private ReadOnly Property ToTsuki As Integer
        Get
            Return NullReplace.NInt(Me.uclToOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>取込終了年月</summary>
    Private ReadOnly Property ToTsukisu As Integer
        Get
            Return Me.uclToOutputMonth.GetTsukisu()
        End Get
    End Property

    ''' <summary>
    ''' As the Default property, Me(i) also reaches row i. Only indexes 1 to 10 map to a row, so for
    ''' example Me(0) or Me(11) returns Nothing and any member access on it throws.
    ''' </summary>
    Friend Default ReadOnly Property UclKamokuHojoCode(ByVal i As Integer) As Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Get
            Select Case i
                Case 1 : Return uclKamokuHojoCode1
                Case 2 : Return uclKamokuHojoCode2
                Case 3 : Return uclKamokuHojoCode3
                Case 4 : Return uclKamokuHojoCode4
                Case 5 : Return uclKamokuHojoCode5
                Case 6 : Return uclKamokuHojoCode6
                Case 7 : Return uclKamokuHojoCode7
                Case 8 : Return uclKamokuHojoCode8
                Case 9 : Return uclKamokuHojoCode9
                Case 10 : Return uclKamokuHojoCode10
                Case Else : Return Nothing
            End Select
        End Get
    End Property

    ''' <summary>
    ''' This uses the same 1-to-10 mapping as the row accessor above, so index i here matches row i
    ''' there. Any other index returns Nothing.
    ''' </summary>
    Private ReadOnly Property TxtHyojiName(ByVal i As Integer) As JalnorexTextEditor
        Get
            Select Case i
                Case 1 : Return txtHyojiName1
                Case 2 : Return txtHyojiName2
                Case 3 : Return txtHyojiName3
                Case 4 : Return txtHyojiName4
                Case 5 : Return txtHyojiName5
                Case 6 : Return txtHyojiName6
                Case 7 : Return txtHyojiName7
                Case 8 : Return txtHyojiName8
                Case 9 : Return txtHyojiName9
                Case 10 : Return txtHyojiName10
                Case Else : Return Nothing
            End Select
        End Get
    End Property

    Private Sub frmZaiGtHojoMotochoOutput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' These steps run in order, and the first exception skips all the remaining ones. For
        ' example, a failed licence read would leave rows 2 to 10 enabled and uncleared.
        Try
            '印刷機能をコピーする。
            Me.reportListMaster = m_ReportList.Copy()

            'ライセンス取得
            Me.isEnableR03License = Fw.UI.ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR03") = FwkConst.OptionLicenceKbn.ON

            'ラジオボタンのEnableを制御する
            SetRadioButtonEnabled(True)

            'レポート名の表示を設定
            SetChohyoName()

            '両面の焼き増しを行うかのCheck有効無効化
            chkDuplexBackPageBreak.Visible = optAutoDuplex.Visible
            ' The handlers below react only to later changes, so the checkbox is matched to the
            ' current auto-duplex state once here.
            chkDuplexBackPageBreak.Enabled = optAutoDuplex.Checked

            '物理両面印刷が対応してない時は印刷設定の両面印刷が非表示になる
            SetDuplexVisible()

            ' 画面からコントロールを取得
            uclShoriKamokuCode1 = uclKamokuHojoCode1.Controls(1)
            ' Each composite's second child, Controls(1), is taken as its account editor and is
            ' converted to the field's type on assignment.
            uclShoriKamokuCode2 = uclKamokuHojoCode2.Controls(1)
            uclShoriKamokuCode3 = uclKamokuHojoCode3.Controls(1)
            uclShoriKamokuCode4 = uclKamokuHojoCode4.Controls(1)
            uclShoriKamokuCode5 = uclKamokuHojoCode5.Controls(1)
            uclShoriKamokuCode6 = uclKamokuHojoCode6.Controls(1)
            uclShoriKamokuCode7 = uclKamokuHojoCode7.Controls(1)
            uclShoriKamokuCode8 = uclKamokuHojoCode8.Controls(1)
            uclShoriKamokuCode9 = uclKamokuHojoCode9.Controls(1)
            uclShoriKamokuCode10 = uclKamokuHojoCode10.Controls(1)

            ' コントロール名を設定
            uclShoriKamokuCode1.Name &= "1"
            ' Appending the row number gives each inner editor a distinct name, so row 3's name
            ' ends in "3". Because &= adds to the existing name, it should run only once per form
            ' instance.
            uclShoriKamokuCode2.Name &= "2"
            uclShoriKamokuCode3.Name &= "3"
            uclShoriKamokuCode4.Name &= "4"
            uclShoriKamokuCode5.Name &= "5"
            uclShoriKamokuCode6.Name &= "6"
            uclShoriKamokuCode7.Name &= "7"
            uclShoriKamokuCode8.Name &= "8"
            uclShoriKamokuCode9.Name &= "9"
            uclShoriKamokuCode10.Name &= "10"

            '最初の行のLookupガイドのEnableをTrueにする
            UclKamokuHojoCode(1).Enabled = True

            '未入力の行のLookupガイドのEnableをFalseにする
            For i As Integer = 2 To 10
                ' Both IDs are reset to DBNull before the row is disabled, so rows 2 to 10 start
                ' empty. They become usable only when other code enables them.
                UclKamokuHojoCode(i).SetKamokuNaibuIDDBValue(DBNull.Value)
                UclKamokuHojoCode(i).SetHojoNaibuIDDBValue(DBNull.Value)
                UclKamokuHojoCode(i).Enabled = False
            Next

        Catch ex As Exception
            ' The error is shown and the form stays open, even if only part of the setup ran.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiGtHojoMotochoOutput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '強制的に破棄する場合を考慮すると、このタイミングで破棄したほうがよい
        Me.m_OutputStyle = Nothing

        ' The null check covers a Load that failed before the copy was made, and clearing the
        ' field afterwards leaves no reference to a disposed list.
        If Me.reportListMaster IsNot Nothing Then
            Me.reportListMaster.Dispose()
        End If
        Me.reportListMaster = Nothing
    End Sub

    Private Sub frmZaiGtMotochoOutput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' 帳票印刷機能を実行中ならば処理を中断
        If Me.m_PrintingFlag Then
            ' Cancelling keeps the form open, so FormClosed does not dispose the report list while
            ' printing is under way.
            e.Cancel = True
        End If
    End Sub

    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' Switching options raises CheckedChanged twice, once for the button being cleared and
            ' once for the one being checked. Leaving early on the cleared one means the term is
            ' pushed only once.
            If Not DirectCast(sender, JalnorexRadioButton).Checked Then Exit Sub

            ' The From and To editors always receive the same term, so both months are read under
            ' one term.
            Me.uclFromOutputMonth.KiKbn = Me.KiKbn
            Me.uclToOutputMonth.KiKbn = Me.KiKbn

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub optDuplex_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optAutoDuplex.CheckedChanged, optSimplex.CheckedChanged
        Try
            ' The guard lets the handler run without error if it fires while the checkbox field is
            ' not set.
            If Me.chkDuplexBackPageBreak IsNot Nothing Then
                '自動両面の時しか焼き増しが行えないので自動両面でない時に使用不能にする
                Me.chkDuplexBackPageBreak.Enabled = optAutoDuplex.Checked
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("両面印刷を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub optAutoDuplex_VisibleChanged(sender As Object, e As EventArgs) Handles optAutoDuplex.VisibleChanged
        Try
            ' This mirrors the Load setup, so a later hide or show of the auto-duplex option also
            ' hides or shows the checkbox.
            If Me.chkDuplexBackPageBreak IsNot Nothing Then
                '自動両面が非表示なら焼き増しのチェックボックスを非表示
                Me.chkDuplexBackPageBreak.Visible = optAutoDuplex.Visible
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("自動両面の表示変更時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    Private Sub frmZaiGtHojoMotochoOutput_PrinterSettingChanged(isCancel As Boolean) Handles Me.PrinterSettingChanged
        Try
            ' Duplex visibility is rebuilt after every printer change, whatever value isCancel
            ' carries.
            SetDuplexVisible()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プリンター設定変更時の処理で例外が発生しました。", ex)
        End Try
    End Sub


#Region "項目間制御"

    Private Sub uclFromOutputMonth_Enter(ByVal sender As System.Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Enter
        ' SF2 and SF3 are enabled only while a month editor has focus. Moving from From to To
        ' fires From's Leave, which clears them, and then To's Enter, which sets them again.
        Try
            '１．ファンクションキー
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_Leave(ByVal sender As System.Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Leave
        ' Clearing the text as well as disabling the keys leaves SF2 and SF3 blank whenever
        ' neither month editor has focus.
        Try
            '１．ファンクションキー
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            'ガイド選択後フォーカスを自身に戻さない
            'ガイド選択後、次のコントロールへフォーカスを移動する
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_Enter(ByVal sender As System.Object, ByVal e As EventArgs) Handles uclToOutputMonth.Enter
        Try
            '１．ファンクションキー
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_Leave(ByVal sender As System.Object, ByVal e As EventArgs) Handles uclToOutputMonth.Leave
        Try
            '１．ファンクションキー
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit

        Try

            ' Only PageDown copies the month. When From holds a month and To is empty, PageDown
            ' sets To to the same month, giving a one-month range, while other exit keys leave To
            ' empty.
            If e.Key = GrapeCity.Win.Input.ExitKeys.PageDown Then
                If Me.uclToOutputMonth.Value Is Nothing Then

                    ' The copy happens only when To is Nothing, so a To month the user already
                    ' entered is never overwritten.
                    Me.uclToOutputMonth.Value = Me.uclFromOutputMonth.Value

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub


    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            'ガイド選択後フォーカスを自身に戻さない
            'ガイド選択後、次のコントロールへフォーカスを移動する
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub


#End Region

End Class
