' Builds the report list for the subsidiary ledger print screen from the first report master row
' and the paper code of the first output style. For paper codes "0" and "2", when
' isEnableR03License is true, it adds a back-side entry and hides that row in ReportListSheet. It
' also switches the function keys, the header and the group box together with m_PrintingFlag. The
' auto-duplex option is shown only for those paper codes, and only when the default printer's
' duplex setting is on; otherwise simplex is forced.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 【財務会計】補助元帳のクラス
''' </summary>
Partial Public Class frmZaiGtHojoMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region "定数"

#End Region

#Region "メンバ変数"

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 科目ＩＤテキストエディタから科目ＩＤを取り出す
    ''' </summary>
    ''' <remarks>
    ''' 科目ＩＤテキストエディタオブジェクト名の編集で取り出し
    ''' kamokuIDTextはtxtKamokuCodeと固定
    ''' </remarks>
    Private Function IndexOfKamokuCode(ByVal uclKamoku As ZaiFwKamokuIDTextEditor) As Integer
        ' Parses the text after the fixed prefix, so "txtKamokuCode3" gives 3. A name shorter than
        ' the prefix, or one with a non-numeric suffix, makes Substring or Integer.Parse throw.
        Return Integer.Parse(uclKamoku.Name.Substring("txtKamokuCode".Length))
    End Function

#End Region

#Region "Methods"

    ''' <summary>
    ''' 帳票名を一覧に出力
    ''' </summary>
    Private Sub SetChohyoName()

        Dim drMaster As DataRow
        Dim reports() As PrintShijiManualSettingInfo
        Dim max As Integer
        Dim formName As String

        ' Only the first row of the first table is read, so an empty table throws here.
        drMaster = reportListMaster.Tables(0).Rows(0)

        ' 出力様式の各区分による帳票名称・数をセット
        formName = String.Empty
        ' Defaults to one entry. A paper code outside "0" to "3" keeps one entry with an empty
        ' form name.
        max = 1

        '白紙（Ａ４）
        If m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn.Equals("0") Then
            formName = ChohyoNameHakushiA4
            If isEnableR03License Then
                max = 2
            End If

            '定型（Ａ４）
        ElseIf m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn.Equals("1") Then
            formName = ChohyoNameTeikeiA4

            '白紙（Ｂ５）
        ElseIf m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn.Equals("2") Then
            formName = ChohyoNameHakushiB5
            If isEnableR03License Then
                max = 2
            End If

            '定型（Ｂ５）
        ElseIf m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn.Equals("3") Then
            formName = ChohyoNameTeikeiB5
        End If

        ' The array length equals max, so max 2 gives indexes 0 and 1.
        ReDim reports(max - 1)
        reports(0) = New PrintShijiManualSettingInfo
        reports(0).ClassNameOmote = NullReplace.NStr(drMaster("ClassName1"))
        reports(0).FormName = formName
        reports(0).GroupCode = NullReplace.NStr(drMaster("GroupCode"))
        reports(0).TeishutsuUse = NullReplace.NBool(drMaster("Teishutsu"))
        reports(0).JumenUse = NullReplace.NBool(drMaster("Jumen"))
        reports(0).Etc1Use = NullReplace.NBool(drMaster("Etc1"))
        reports(0).Etc2Use = NullReplace.NBool(drMaster("Etc2"))
        reports(0).HikaeUse = NullReplace.NBool(drMaster("Hikae"))
        reports(0).JimushoHikaeUse = NullReplace.NBool(drMaster("JimushoHikae"))

        If max = 2 Then
            reports(1) = New PrintShijiManualSettingInfo
            ' Removes every "Control" from ClassName1 and appends "_BackSide", so "XyzControl"
            ' becomes "Xyz_BackSide". The other flags copy the front entry.
            reports(1).ClassNameOmote = NullReplace.NStr(drMaster("ClassName1")).Replace("Control", "") & "_BackSide"
            reports(1).FormName = formName & "(裏面)"
            reports(1).GroupCode = NullReplace.NStr(drMaster("GroupCode"))
            reports(1).TeishutsuUse = NullReplace.NBool(drMaster("Teishutsu"))
            reports(1).JumenUse = NullReplace.NBool(drMaster("Jumen"))
            reports(1).Etc1Use = NullReplace.NBool(drMaster("Etc1"))
            reports(1).Etc2Use = NullReplace.NBool(drMaster("Etc2"))
            reports(1).HikaeUse = NullReplace.NBool(drMaster("Hikae"))
            reports(1).JimushoHikaeUse = NullReplace.NBool(drMaster("JimushoHikae"))
        End If

        MyBase.GetReportList(reports, True)

        If max = 2 Then
            ' Row 1 is hidden only when the back-side entry was built, so the list shows a single
            ' row either way.
            ReportListSheet.Rows(1).Hidden = True
        End If
    End Sub

    ''' <summary>
    ''' ファンクションキーの設定
    ''' </summary>
    Private Sub SetFunctionKey(ByVal functionMode As Boolean)

        ' m_PrintingFlag is always the inverse of functionMode. Passing False marks printing and
        ' disables F1–F3, F5–F9, F12, SF2, the header and the group box; F4, F10 and F11 are left
        ' unchanged.
        If functionMode = True Then
            m_PrintingFlag = False
        Else
            m_PrintingFlag = True
        End If

        uclFunction.F1Enabled = functionMode
        uclFunction.F2Enabled = functionMode
        uclFunction.F3Enabled = functionMode
        uclFunction.F5Enabled = functionMode
        uclFunction.F6Enabled = functionMode
        uclFunction.F7Enabled = functionMode
        uclFunction.F8Enabled = functionMode
        uclFunction.F9Enabled = functionMode
        uclFunction.F12Enabled = functionMode
        uclFunction.SF2Enabled = functionMode

        uclHeader.Enabled = functionMode
        JalnorexGroupBox1.Enabled = functionMode
    End Sub

    ''' <summary>
    '''  片面・自動両面ボタンの表示・非表示を設定します。
    ''' </summary>
    Private Sub SetDuplexVisible()
        Dim printerName As String

        ' The default printer's name selects the stored print setting whose DuplexPrint flag is
        ' checked.
        printerName = PrinterLocalSettings.Instance.DefaultPrinter
        'Ｒ０３連携用ライセンスが有効であり、ユーザによる裏面印刷が無効となっている場合
        If isEnableR03License _
            AndAlso PrinterLocalSettings.Instance.GetPrintSetting(printerName).DuplexPrint Then

            ' These are the same blank-paper codes that get a back-side entry in SetChohyoName.
            If m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn = "0" _
                OrElse m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn = "2" Then
                optAutoDuplex.Visible = True
            Else
                optAutoDuplex.Visible = False
                ' Once auto-duplex is hidden, simplex is checked so the selection cannot stay on
                ' an invisible option.
                If Not optSimplex.Checked Then
                    optSimplex.Checked = True
                End If
            End If
        Else
            optAutoDuplex.Visible = False
            If Not optSimplex.Checked Then
                optSimplex.Checked = True
            End If
        End If
    End Sub


#End Region

End Class
