' Validates the print conditions on this output form: the start and end months, and the account
' selection in whichever of three modes is chosen. IsValidForm clears all error marks, checks the
' months, then hands off to one account check per selected option. Every failing check marks its
' control, closes the progress display, shows a message key, focuses the control and returns
' False, so only the first problem is reported. Account and auxiliary codes are joined into
' fixed-width strings by GetKamokuHojoCodeString, so range and duplicate checks become plain
' string comparisons. The file also builds a front/back report list, toggles the function keys
' while printing, and shows or hides the duplex option.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Partial Public Class frmZaiGtSuitochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns>True:エラー無し False:エラー有り</returns>
    Private Function IsValidForm() As Boolean

        ' Marks from an earlier failed check are cleared first on every input, including each
        ' indexed account control, so only the control that fails this run is left marked.
        uclFromOutputMonth.ClearError()
        uclToOutputMonth.ClearError()
        uclKamokuCodeShiteiFrom.ClearError()
        uclKamokuCodeShiteiTo.ClearError()
        For i As Integer = 1 To LastKamokuIndex
            Me(i).ClearError()
        Next

        ' A new gateway is created on each validation and is used only for the two month checks
        ' below.
        Dim checkGW As New ZaiFwTsukisuCalcLogicGW

        '開始月度
        If uclFromOutputMonth.Value Is Nothing Then
            uclFromOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        ' A start month that is filled in must still pass the gateway check against KiKbn, or it
        ' gets the same range error as an empty month.
        If checkGW.HasShiwakeTsukiInputCheck(userContext, KiKbn, FromTsuki) = False Then
            uclFromOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        '終了月度
        If uclToOutputMonth.Value Is Nothing Then
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        If checkGW.HasShiwakeTsukiInputCheck(userContext, KiKbn, ToTsuki) = False Then
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        '月度
        If uclToOutputMonth.GetTsukisu() < uclFromOutputMonth.GetTsukisu() Then
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_JiOver")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' If none of the three options is checked, no account check runs and the form passes.
        If optOutputKamoku0.Checked Then        ' 全科目を印刷
            If Not IsValidKamokuAll() Then
                Return False
            End If

        ElseIf optOutputKamoku1.Checked Then    ' 科目範囲を印刷
            If Not IsValidKamokuRange() Then
                Return False
            End If

        ElseIf optOutputKamoku2.Checked Then    ' 科目を指定して印刷
            If Not IsValidKamokuShitei() Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' 全科目を印刷時の入力チェック
    ''' </summary>
    Private Function IsValidKamokuAll() As Boolean
        '科目コードの重複チェック
        If Not IsValidDuplicateKamoku() Then
            ' Even when all accounts are printed, the individually specified controls must not
            ' repeat an account and auxiliary pair.
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' 科目範囲を印刷時の入力チェック
    ''' </summary>
    Private Function IsValidKamokuRange() As Boolean
        '科目コードチェック
        If Me.uclKamokuCodeShiteiFrom.KamokuCode = -1 Then
            uclKamokuCodeShiteiFrom.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_KamokuCode")
            uclKamokuCodeShiteiFrom.Focus()
            Return False
        End If
        If uclKamokuCodeShiteiTo.KamokuCode = -1 Then
            uclKamokuCodeShiteiTo.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_KamokuCode")
            uclKamokuCodeShiteiTo.Focus()
            Return False
        End If

        ' 科目範囲：終
        '開始科目コードより終了科目コードが小さい場合、エラーメッセージ表示
        If CStr(uclKamokuCodeShiteiTo.KamokuCode) < CStr(uclKamokuCodeShiteiFrom.KamokuCode) Then
            uclKamokuCodeShiteiTo.SetError()
            Me.CloseProgress()
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(userContext, "Zai_Err_JiOver")
            uclKamokuCodeShiteiTo.Focus()
            Return False
        End If
        '科目コードの範囲チェック
        If uclKamokuCodeShiteiFrom.KamokuCode = uclKamokuCodeShiteiTo.KamokuCode Then
            '----　勘定科目補助コード空白
            If uclKamokuCodeShiteiFrom.HojoCode.Equals(String.Empty) = True AndAlso Not uclKamokuCodeShiteiTo.HojoCode.Equals(String.Empty) = True Then
                uclKamokuCodeShiteiFrom.SetError()
                Me.CloseProgress()
                UIUtil.ShowMessage(userContext, "Zai_Err_HojoCode")
                uclKamokuCodeShiteiFrom.Focus()
                Return False
            ElseIf Not uclKamokuCodeShiteiFrom.HojoCode.Equals(String.Empty) = True AndAlso uclKamokuCodeShiteiTo.HojoCode.Equals(String.Empty) = True Then
                uclKamokuCodeShiteiTo.SetError()
                Me.CloseProgress()
                UIUtil.ShowMessage(userContext, "Zai_Err_HojoCode")
                uclKamokuCodeShiteiTo.Focus()
                Return False
            End If
            '----　勘定科目補助コード比較
            If String.Compare(uclKamokuCodeShiteiTo.HojoCode, uclKamokuCodeShiteiFrom.HojoCode) < 0 Then
                uclKamokuCodeShiteiTo.SetError()
                Me.CloseProgress()
                UIUtil.ShowMessage(userContext, "Zai_Err_JiOver")
                uclKamokuCodeShiteiTo.Focus()
                Return False
            End If
        End If

        '科目コードの重複チェック
        If Not IsValidDuplicateKamoku() Then
            Return False
        End If

        '指定科目が科目範囲内かのチェック
        For i As Integer = 1 To LastKamokuIndex
            If Me(i).KamokuCode <> -1 Then
                Dim kamokuHojoCode As String = GetKamokuHojoCodeString(Me(i))

                If kamokuHojoCode < GetKamokuHojoCodeString(uclKamokuCodeShiteiFrom) _
                    OrElse GetKamokuHojoCodeString(uclKamokuCodeShiteiTo, True) < kamokuHojoCode Then

                    Me(i).SetError()
                    Me.CloseProgress()
                    UIUtil.ShowMessage(userContext, "Zai_Err_AppointKamokuHanni")
                    Me(i).Focus()
                    Return False
                End If
            End If
        Next

        Return True
    End Function
    ''' <summary>
    ''' 科目を指定して印刷時の入力チェック
    ''' </summary>
    Private Function IsValidKamokuShitei() As Boolean
        '科目コードチェック
        '科目コードの重複チェック
        If Not IsValidDuplicateKamoku() Then
            Return False
        End If

        ' The duplicate check passes when nothing is entered, so this separately requires at least
        ' one entered account and marks the first control when there is none.
        Dim isKamokuInput As Boolean = False
        For i As Integer = 1 To LastKamokuIndex
            If Me(i).KamokuCode <> -1 Then
                isKamokuInput = True
                Exit For
            End If
        Next
        If Not isKamokuInput Then
            Me(1).SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(userContext, "Zai_Err_KamokuCode")
            Me(1).Focus()
            Return False
        End If

        Return True
    End Function

    ' 科目の重複チェック
    Private Function IsValidDuplicateKamoku() As Boolean
        Dim kamokuHojoCode As String
        ' Keys are compared by string value, so two controls holding account 1234 and auxiliary
        ' "A" both give "1234A  " and the second is flagged.
        Dim kamokuHojoList As New ArrayList

        For i As Integer = 1 To LastKamokuIndex
            If Me(i).KamokuCode <> -1 Then

                kamokuHojoCode = GetKamokuHojoCodeString(Me(i))

                If Not kamokuHojoList.Contains(kamokuHojoCode) Then
                    kamokuHojoList.Add(kamokuHojoCode)
                Else
                    Me(i).SetError()
                    Me.CloseProgress()
                    UIUtil.ShowMessage(userContext, "Zai_Err_DuplicationKanjoCode")
                    Me(i).Focus()
                    Return False
                End If
            End If
        Next

        Return True
    End Function


    ''' <summary>
    ''' 科目・補助エリアのデータを結合して文字列型にする
    ''' </summary>
    ''' <param name="targetKamokuHojoControl">変換する科目・補助エリア</param>
    ''' <param name="isToCode">変換する科目・補助エリアが終了科目か？ : Default=False</param>
    ''' <returns>科目・補助エリアのデータを結合した文字列</returns>
    Private Function GetKamokuHojoCodeString(ByVal targetKamokuHojoControl As ZaiFwKamokuHojoIDTextEditor,
                                             Optional ByVal isToCode As Boolean = False) As String
        Dim hojoCode As String

        ' An empty auxiliary code on an end-of-range control becomes "zzz" so the upper bound
        ' sorts after any padded auxiliary code of lower characters; start controls and specified
        ' controls keep the space-padded form.
        If targetKamokuHojoControl.HojoCode = String.Empty AndAlso isToCode = True Then
            hojoCode = "zzz"
        Else
            hojoCode = targetKamokuHojoControl.HojoCode.PadRight(3)
        End If

        ' The account code is padded to 4 characters and the auxiliary code to 3, so the key is a
        ' fixed width for codes up to those lengths; for example, code 12 with auxiliary "B" gives
        ' "12  B  ".
        Return targetKamokuHojoControl.KamokuCode.ToString.PadRight(4) _
            & hojoCode
    End Function

    ''' <summary>
    ''' 科目コードコントロールに対応するインデックスを取得する
    ''' </summary>
    ''' <param name="uclKamoku">インデックスを取得するコントロール</param>
    Private Function IndexOfKamokuCode(ByVal uclKamoku As ZaiFwKamokuIDTextEditor) As Integer
        ' The index is the numeric suffix of the control name, so "txtKamokuCode3" gives 3; a name
        ' without a numeric suffix makes Integer.Parse throw.
        Return Integer.Parse(uclKamoku.Name.Substring("txtKamokuCode".Length))
    End Function

#Region "   PT対応 2013/03/15 "

    Private Sub SetChohyoName()
        ' Only with this license flag does the list get a second, back-side entry; otherwise
        ' nothing here changes the report list.
        If (isEnableR03License) Then

            '帳票レイアウトがDB登録、ファイル出力でオーバーレイ印刷を行う場合、追加で取得
            Dim row As DataRow = reportListMaster.Tables(0).Rows(0)

            Dim reportMaster(1) As PrintShijiManualSettingInfo

            reportMaster(0) = New PrintShijiManualSettingInfo
            reportMaster(0).ClassNameOmote = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(row.Item("ClassName1"))
            reportMaster(0).FormName = NullReplace.NStr(row.Item("FormName"))
            reportMaster(0).GroupCode = NullReplace.NStr(row.Item("GroupCode"))
            reportMaster(0).TeishutsuUse = NullReplace.NBool(row.Item("Teishutsu"))
            reportMaster(0).JumenUse = NullReplace.NBool(row.Item("Jumen"))
            reportMaster(0).Etc1Use = NullReplace.NBool(row.Item("Etc1"))
            reportMaster(0).Etc2Use = NullReplace.NBool(row.Item("Etc2"))
            reportMaster(0).HikaeUse = NullReplace.NBool(row.Item("Hikae"))
            reportMaster(0).JimushoHikaeUse = NullReplace.NBool(row.Item("JimushoHikae"))

            reportMaster(1) = New PrintShijiManualSettingInfo
            ' The back side copies every flag from the front and differs only in the "_BackSide"
            ' class name and the "(裏面)" form name suffix.
            reportMaster(1).ClassNameOmote = NullReplace.NStr(row.Item("ClassName1")) & "_BackSide"
            reportMaster(1).FormName = NullReplace.NStr(row.Item("FormName")) & "(裏面)"
            reportMaster(1).GroupCode = NullReplace.NStr(row.Item("GroupCode"))
            reportMaster(1).TeishutsuUse = NullReplace.NBool(row.Item("Teishutsu"))
            reportMaster(1).JumenUse = NullReplace.NBool(row.Item("Jumen"))
            reportMaster(1).Etc1Use = NullReplace.NBool(row.Item("Etc1"))
            reportMaster(1).Etc2Use = NullReplace.NBool(row.Item("Etc2"))
            reportMaster(1).HikaeUse = NullReplace.NBool(row.Item("Hikae"))
            reportMaster(1).JimushoHikaeUse = NullReplace.NBool(row.Item("JimushoHikae"))

            MyBase.GetReportList(reportMaster, True)

            'ヘッダーを非表示
            MyBase.ReportListSheet.Rows(1).Hidden = True
        End If
    End Sub

#End Region

#Region " ファンクションキーの設定 2013/03/21 "

    Private Sub SetFunctionKey(ByVal functionMode As Boolean)
        ' The printing flag is always the opposite of functionMode, so passing False both disables
        ' the controls and marks printing as in progress.
        If (functionMode) Then
            m_PrintingFlag = False
        Else
            m_PrintingFlag = True
        End If

        ' F4 and F11 are left unchanged; every other listed key, the header and the group box
        ' follow functionMode together.
        Me.uclFunction.F1Enabled = functionMode
        Me.uclFunction.F2Enabled = functionMode
        Me.uclFunction.F3Enabled = functionMode
        Me.uclFunction.F5Enabled = functionMode
        Me.uclFunction.F6Enabled = functionMode
        Me.uclFunction.F7Enabled = functionMode
        Me.uclFunction.F8Enabled = functionMode
        Me.uclFunction.F9Enabled = functionMode
        Me.uclFunction.F10Enabled = functionMode
        Me.uclFunction.F12Enabled = functionMode
        Me.uclFunction.SF12Enabled = functionMode

        Me.uclHeader.Enabled = functionMode

        Me.JalnorexGroupBox1.Enabled = functionMode
    End Sub

#End Region

#Region "   PT対応 2013/03/25 "

    Private Sub SetDuplexVisible()
        Dim printerName As String = PrinterLocalSettings.Instance.DefaultPrinter

        ' The auto-duplex option appears only when the license flag is on and the default
        ' printer's saved setting allows duplex printing.
        If (isEnableR03License AndAlso PrinterLocalSettings.Instance.GetPrintSetting(printerName).DuplexPrint) Then
            Me.optAutoDuplex.Visible = True
        Else
            Me.optAutoDuplex.Visible = False
            ' When the option is hidden, simplex is forced on so that a hidden duplex choice
            ' cannot stay selected.
            If (Not Me.optSimplex.Checked) Then
                Me.optSimplex.Checked = True
            End If
        End If
    End Sub

#End Region

End Class
