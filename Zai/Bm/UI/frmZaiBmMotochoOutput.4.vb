' Checks the print conditions for this output and adjusts the report list, the PDF option and the
' duplex option to the configured paper type. IsValidForm is the entry point for validation. It
' runs the month check, then the department pair and order checks, then one account check chosen
' by which of three radio buttons is checked; each account check runs the shared duplicate check.
' Every failing check closes the progress display, marks the control, shows a message key, moves
' focus and returns False, so the first failure ends validation. SetRadioButtonEnabled loads and
' caches m_OutputStyle, and SetChohyoName and SetDuplexVisible read it, so it must be loaded
' before either of them runs.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiBmMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

#Region " プライベートメソッド "
    '------------------------------------------------------------
    ' 規定外の入力チェック
    '------------------------------------------------------------
#Region "IsValidForm 入力チェック処理を行う"
    ''' <summary>
    ''' Returns True only when every check passes. Errors left from an earlier run are cleared
    ''' first, so only the control that fails this time stays marked. If none of the three account
    ''' options is checked, no account check runs, and the result rests on the month and department
    ''' checks alone.
    ''' </summary>
    Private Function IsValidForm() As Boolean

        '検索範囲指定 締め月 取得
        Me.uclFromOutputMonth.ClearError()
        Me.uclToOutputMonth.ClearError()

        '部門の範囲指定 取得
        Me.uclFromBumonCode.ClearError()
        Me.uclToBumonCode.ClearError()

        '科目の範囲指定 取得
        Me.uclFromKamokuCode.ClearError()
        Me.uclToKamokuCode.ClearError()

        '科目の個別指定 取得
        For intLoop As Integer = 1 To 10
            ' Me(1) to Me(10) are the ten slots used below as individually specified account
            ' codes. Every account check walks this same range of 1 to 10.
            Me(intLoop).ClearError()
        Next intLoop

        ' 出力月が範囲内であるかをチェックする
        If Not IsValidOutputMonth() Then
            ' The month check runs first, so department and account errors are reported only after
            ' both months are valid.
            Return False
        End If

        ' 拠点の入力チェック
        If uclFromBumonCode.GetBumonNaibuID.Equals(-1) Then
            ' A value of -1 from GetBumonNaibuID is treated as no department chosen. Together, the
            ' two checks require both ends to be empty or both to be set. For example, From empty
            ' with To set flags From, and From set with To empty flags To. Both empty passes.
            If Not uclToBumonCode.GetBumonNaibuID.Equals(-1) Then
                ' Every failure branch in this file keeps the same order: close the progress
                ' display, mark the control, show the message, focus the control, return False.
                CloseProgress()
                uclFromBumonCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                uclFromBumonCode.Focus()
                Return False
            End If
        End If
        If Not uclFromBumonCode.GetBumonNaibuID.Equals(-1) Then
            If uclToBumonCode.GetBumonNaibuID.Equals(-1) Then
                CloseProgress()
                uclToBumonCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                uclToBumonCode.Focus()
                Return False
            End If
        End If

        ' 部門の開始終了の逆転チェック
        If String.Compare(uclToBumonCode.Text, uclFromBumonCode.Text) < 0 Then
            ' String.Compare on the Text values orders the codes as strings. For example, From
            ' "010" and To "005" give a negative result, so To is flagged. Equal texts, including
            ' two empty ones, give 0 and pass.
            CloseProgress()
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToBumonCode.Focus()
            Return False
        End If

        '科目が全て指定される場合
        If optOutputKamoku0.Checked Then

            ' "All" mode has no range and no required input, so only duplicated individual codes
            ' can fail it.
            If Not IsValidKamokuAll() Then
                Return False
            End If

            '科目が範囲指定される場合
        ElseIf optOutputKamoku1.Checked Then

            ' Range mode needs both range ends, a valid order, no duplicates, and every filled
            ' individual code inside the range.
            If Not IsValidKamokuRange() Then
                Return False
            End If

            '科目が個別指定される場合
        ElseIf optOutputKamoku2.Checked Then

            If Not IsValidKamokuShitei() Then
                Return False
            End If

        End If

        Return True

    End Function
#End Region
    '------------------------------------------------------------
    ' 出力月の入力チェック
    '------------------------------------------------------------
#Region "IsValidOutputMonth メソッド"
    Private Function IsValidOutputMonth() As Boolean
        ' One gateway instance serves the service check for both month ends.
        Dim biz As New ZaiFwTsukisuCalcLogicGW

        '仕訳入力で使用されない期間はエラー
        If Me.uclFromOutputMonth.GetTsukisu = -1 Then
            ' A month count of -1 is rejected before the service call, so
            ' HasShiwakeTsukiInputCheck receives only months that already have a month count.
            CloseProgress()
            Me.uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Me.uclFromOutputMonth.Focus()
            Return False
        End If

        '仕訳入力で使用されない期間はエラー
        If Not biz.HasShiwakeTsukiInputCheck(Me.UserContext, KiKbn, CInt(Me.uclFromOutputMonth.Value)) Then
            ' The month is sent as CInt of the control's Value together with KiKbn. A False answer
            ' rejects it with the same message key as the -1 case.
            CloseProgress()
            Me.uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Me.uclFromOutputMonth.Focus()
            Return False
        End If

        '仕訳入力で使用されない期間はエラー
        If Me.uclToOutputMonth.GetTsukisu = -1 Then
            CloseProgress()
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        '仕訳入力で使用されない期間はエラー
        If Not biz.HasShiwakeTsukiInputCheck(Me.UserContext, KiKbn, CInt(Me.uclToOutputMonth.Value)) Then
            CloseProgress()
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        '終了月のほうが小さい場合はエラー
        If Me.uclToOutputMonth.GetTsukisu < Me.uclFromOutputMonth.GetTsukisu Then
            ' The order is decided by month counts, not by the raw Values. For example, From count
            ' 5 and To count 3 flags To with Zai_Err_JiOver, while equal counts pass.
            CloseProgress()
            Me.uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        Return True
    End Function
#End Region
    '------------------------------------------------------------
    ' 「すべて」の科目指定の入力チェック
    '------------------------------------------------------------
#Region "IsValidKamokuAll メソッド"
    ''' <summary>
    ''' Only the duplicate check applies here, because in this mode the individual slots are
    ''' optional.
    ''' </summary>
    Private Function IsValidKamokuAll() As Boolean

        '科目が重複しているかのチェック
        If Not IsValidDuplicateKamoku() Then
            Return False
        End If

        Return True

    End Function
#End Region
    '------------------------------------------------------------
    ' 「範囲指定」の科目指定の入力チェック
    '------------------------------------------------------------
#Region "IsValidKamokuRange メソッド"
    Private Function IsValidKamokuRange() As Boolean

        ' DBNull in DBValue means the control holds no code, and both range ends are required.
        If Me.uclFromKamokuCode.DBValue Is System.DBNull.Value Then
            '入力エラー
            CloseProgress()
            Me.uclFromKamokuCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.uclFromKamokuCode.Focus()
            Return False
        End If
        If Me.uclToKamokuCode.DBValue Is System.DBNull.Value Then
            '入力エラー
            CloseProgress()
            Me.uclToKamokuCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.uclToKamokuCode.Focus()
            Return False
        End If

        '終了科目のほうが小さい場合はエラー
        If Me.uclToKamokuCode.Text < Me.uclFromKamokuCode.Text Then
            ' The VB < operator compares the Text values character by character, not as numbers.
            ' For example, From "20" and To "100" is rejected, because "1" sorts before "2".
            CloseProgress()
            Me.uclToKamokuCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.uclToKamokuCode.Focus()
            Return False
        End If

        '科目が重複しているかのチェック
        If Not IsValidDuplicateKamoku() Then
            ' Duplicates are checked after the range ends are accepted and before the containment
            ' loop, so a duplicated slot is reported before any out-of-range slot.
            Return False
        End If

        '範囲指定内の科目かのチェック
        For intNum As Integer = 1 To 10

            ' Only enabled, filled slots are tested, each by the same text comparison against both
            ' ends. The first slot outside the range is flagged. For example, with From "100" and
            ' To "199", a slot holding "250" fails and a slot holding "150" passes.
            If Me(intNum).Enabled Then
                If Not Me(intNum).DBValue Is System.DBNull.Value Then
                    'FromからTo内の値でない場合
                    If Me(intNum).Text < Me.uclFromKamokuCode.Text _
                        OrElse Me.uclToKamokuCode.Text < Me(intNum).Text Then

                        '入力エラー
                        CloseProgress()
                        Me(intNum).SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_AppointKamokuHanni", "", "", "", "", "", "")
                        Me(intNum).Focus()
                        Return False

                    End If
                End If
            End If

        Next

        Return True

    End Function
#End Region
    '------------------------------------------------------------
    ' 「個別指定」の科目指定時の入力チェック
    '------------------------------------------------------------
#Region "IsValidKamokuShitei メソッド"
    ''' <summary>
    ''' Individual mode requires at least one enabled, filled slot after the duplicate check. Empty
    ''' slots are otherwise allowed.
    ''' </summary>
    Private Function IsValidKamokuShitei() As Boolean

        '科目が重複しているかのチェック
        If Not IsValidDuplicateKamoku() Then
            Return False
        End If

        '必須項目チェック
        Dim isExistKamoku As Boolean = False
        For intNum As Integer = 1 To 10

            '未入力ではない要素が見つかった時点で抜ける
            If Me(intNum).Enabled Then
                If Not Me(intNum).DBValue Is System.DBNull.Value Then
                    isExistKamoku = True
                    ' One filled slot is enough, so the search stops at the first one found.
                    Exit For
                End If
            End If

        Next

        '必須入力されていない場合
        If Not isExistKamoku Then
            CloseProgress()
            ' With no slot filled, the error is always placed on slot 1.
            Me(1).SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me(1).Focus()
            Return False
        End If

        Return True

    End Function
#End Region
    '------------------------------------------------------------
    ' 「科目の重複」チェック
    '------------------------------------------------------------
#Region "IsValidDuplicateKamoku メソッド"
    Private Function IsValidDuplicateKamoku() As Boolean

        ' Holds the codes already seen. ArrayList.Contains compares with Equals, so a repeated
        ' code is found by value.
        Dim DeclareCode As New ArrayList

        For intNum As Integer = 1 To 10

            If Me(intNum).Enabled Then
                If Not Me(intNum).DBValue Is System.DBNull.Value Then
                    If DeclareCode.Contains(Me(intNum).DBValue) = False Then
                        DeclareCode.Add(Me(intNum).DBValue)
                    Else
                        CloseProgress()
                        ' The later slot of a repeated pair is flagged. For example, if slots 2
                        ' and 5 hold the same code, slot 5 gets the error. Disabled or empty slots
                        ' are skipped and never count as duplicates.
                        Me(intNum).SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationKanjoCode", "", "", "", "", "", "")
                        Me(intNum).Focus()
                        Return False
                    End If
                End If
            End If

        Next intNum

        Return True

    End Function
#End Region
    '------------------------------------------------------------
    ' 帳票出力形式ことにチェックボックス制御情報を更新
    '------------------------------------------------------------
#Region "SetRadioButtonEnabled プロパティ"
    ''' <summary>
    ''' Fetches the output style from ZaiFw2OutputStyleLogicGW only when isNeedNewData is True or
    ''' nothing is cached yet. It then sets the PDF option from MotoPaperKbn of the first style row.
    ''' </summary>
    Private Sub SetRadioButtonEnabled(ByVal isNeedNewData As Boolean)

        'キャッシュされていない場合にのみ、データを新規取得
        If isNeedNewData OrElse m_OutputStyle Is Nothing Then

            m_OutputStyle = Nothing
            m_OutputStyle = New ZaiFw2OutputStyleLogicGW().GetData(Me.UserContext)

        End If

        '図面の種類が「１．定型」「２．定型両面」のとき、PDFは出力できない
        If "1".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) OrElse "3".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then

            ' For MotoPaperKbn "1" or "3" the PDF option is disabled. If PDF was selected,
            ' SetOutputType is called so that the disabled option does not stay chosen.
            Me.optPdf.Enabled = False
            '選択時にはデフォルト
            If Me.optPdf.Checked = True Then
                SetOutputType()
            End If

        Else

            ' Every other MotoPaperKbn value, including "0" and "2", enables PDF.
            Me.optPdf.Enabled = True

        End If

    End Sub
#End Region
    '------------------------------------------------------------
    ' 「帳票名称」列の内容の制御
    '------------------------------------------------------------
#Region "SetChohyoName プロパティ"
    ''' <summary>
    ''' Builds one or two report-list rows from the first row of reportListMaster and the cached
    ''' MotoPaperKbn, then passes them to GetReportList. It reads m_OutputStyle without loading it,
    ''' so SetRadioButtonEnabled must have run first.
    ''' </summary>
    Private Sub SetChohyoName()

        '帳票一覧行情報の作成・初期化
        Dim reports() As PrintShijiManualSettingInfo
        Dim rowCnt As Integer

        Dim formName As String

        'アクティブな帳票一覧マスタデータの取得
        Dim dr As DataRow = reportListMaster.Tables(0).Rows(0)

        '帳票一覧キー値の作成
        formName = String.Empty

        '初期化
        rowCnt = 1

        '裏面を考慮して必要列を設定
        If "0".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            '「1．白紙」
            formName = ChohyoNameHakushiA4
            ' A back-side row is added only for MotoPaperKbn "0" or "2" and only with the R03
            ' license. For example, "2" with the license gives ChohyoNameHakushiB5 and rowCnt 2,
            ' while "3" always gives ChohyoNameTeikeiB5 and rowCnt 1. A value outside "0" to "3"
            ' leaves formName empty and rowCnt 1.
            If Me.isEnableR03License Then
                rowCnt = 2
            End If
        ElseIf "1".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            '「2．定型」
            formName = ChohyoNameTeikeiA4
        ElseIf "2".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            '「1．白紙両面」
            formName = ChohyoNameHakushiB5
            If Me.isEnableR03License Then
                rowCnt = 2
            End If
        ElseIf "3".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            '「2．定型両面」
            formName = ChohyoNameTeikeiB5
        End If

        '固定列を設定
        ReDim reports(rowCnt - 1)
        ' rowCnt 1 gives reports(0) only; rowCnt 2 gives reports(0) and reports(1). Both rows copy the same
        ' usage flags from the master row.
        reports(0) = New PrintShijiManualSettingInfo
        reports(0).ClassNameOmote = NStr(dr("ClassName1"))
        reports(0).FormName = formName
        reports(0).GroupCode = NStr(dr("GroupCode"))
        reports(0).TeishutsuUse = NBool(dr("Teishutsu"))
        reports(0).JumenUse = NBool(dr("Jumen"))
        reports(0).Etc1Use = NBool(dr("Etc1"))
        reports(0).Etc2Use = NBool(dr("Etc2"))
        reports(0).HikaeUse = NBool(dr("Hikae"))
        reports(0).JimushoHikaeUse = NBool(dr("JimushoHikae"))
        If rowCnt = 2 Then
            reports(1) = New PrintShijiManualSettingInfo
            ' The back-side row differs from the front row only by the "_BackSide" class-name
            ' suffix and the "(裏面)" form-name suffix.
            reports(1).ClassNameOmote = NStr(dr("ClassName1")) & "_BackSide"
            reports(1).FormName = formName & "(裏面)"
            reports(1).GroupCode = NStr(dr("GroupCode"))
            reports(1).TeishutsuUse = NBool(dr("Teishutsu"))
            reports(1).JumenUse = NBool(dr("Jumen"))
            reports(1).Etc1Use = NBool(dr("Etc1"))
            reports(1).Etc2Use = NBool(dr("Etc2"))
            reports(1).HikaeUse = NBool(dr("Hikae"))
            reports(1).JimushoHikaeUse = NBool(dr("JimushoHikae"))
        End If

        '帳票一覧に行を追加
        GetReportList(reports, True)

        If rowCnt = 2 Then
            ' When two rows were built, row 1 of ReportListSheet is hidden, so the back-side row
            ' stays in the list without being shown.
            ReportListSheet.Rows(1).Hidden = True
        End If

    End Sub
#End Region
    '------------------------------------------------------------
    ' ファンクションキーの有効無効制御処理
    '------------------------------------------------------------
#Region " SetFunctionKey メソッド "
    ''' <summary>
    ''' m_PrintingFlag is always the opposite of functionMode. Passing False marks printing as in
    ''' progress and locks the listed keys, the header and JalnorexGroupBox1.
    ''' </summary>
    Private Sub SetFunctionKey(ByVal functionMode As Boolean)

        If functionMode Then
            m_PrintingFlag = False
        Else
            m_PrintingFlag = True
        End If
        ' Keys not set here, such as F4, F10 and F11, keep whatever state they already had.
        Me.uclFunction.F1Enabled = functionMode
        Me.uclFunction.F2Enabled = functionMode
        Me.uclFunction.F3Enabled = functionMode
        Me.uclFunction.F5Enabled = functionMode
        Me.uclFunction.F6Enabled = functionMode
        Me.uclFunction.F7Enabled = functionMode
        Me.uclFunction.F8Enabled = functionMode
        Me.uclFunction.F9Enabled = functionMode
        Me.uclFunction.F12Enabled = functionMode
        Me.uclFunction.SF2Enabled = functionMode

        ' The header and the group box follow the same mode as the keys, so both are locked while
        ' m_PrintingFlag is True.
        Me.uclHeader.Enabled = functionMode
        Me.JalnorexGroupBox1.Enabled = functionMode

    End Sub

#End Region

    ''' <summary>
    ''' ユーザー情報設定ファイルに記録されている設定値から、自動双方向印刷が選択可能かを制御する。
    ''' </summary>
    ''' <remarks>Zai.Fw.Report.frmZaiFwPrintShijiBase.SetDuplexVisible と同様だが、
    ''' 用紙区分によって自動双方向印刷のボタンを表示するかを切り替える処理が追加</remarks>
    Private Sub SetDuplexVisible()

        'プリンターが双方向印刷に対応しているかを確認する
        Dim printer As String = PrinterLocalSettings.Instance.DefaultPrinter

        'ライセンスあり　かつ　プリンタードライバー側も双方向印刷対応の場合は自動双方向ボタンを表示し、初期値にする
        If Me.isEnableR03License AndAlso PrinterLocalSettings.Instance.GetPrintSetting(printer).DuplexPrint Then

            '用紙区分が0、及び2の時は自動双方向も選択可能
            If Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn = "0" OrElse Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn = "2" Then
                ' Auto duplex is shown only when all three conditions hold: the R03 license is
                ' present, the default printer's setting reports DuplexPrint, and MotoPaperKbn is
                ' "0" or "2".
                Me.optAutoDuplex.Visible = True
            Else '上記以外は自動双方向ボタン選択不可
                ' Whenever auto duplex is hidden, simplex is checked, so a hidden option cannot
                ' remain the selected one.
                Me.optAutoDuplex.Visible = False
                '片面ボタンが選択されていないときには選択する
                If Not Me.optSimplex.Checked Then
                    Me.optSimplex.Checked = True
                End If
            End If

        Else
            ' Without the license or printer duplex support, the same hide-and-select-simplex rule
            ' applies whatever the paper type.
            Me.optAutoDuplex.Visible = False

            '片面ボタンが選択されていないときには選択する
            If Not Me.optSimplex.Checked Then
                Me.optSimplex.Checked = True
            End If
        End If
    End Sub

#End Region

End Class
