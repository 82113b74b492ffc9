' Validates the from/to search criteria entered on this ledger-search form and fills one combo
' box. IsValidForm calls IsValidDate first and then checks the slip number, subject, department,
' amount and tax-class pairs in that order. Every check that fails follows the same pattern: it
' marks the offending control with SetError, shows a message by key, moves focus there and returns
' False. Because of this, only the first problem found is reported. SetCmbTokurei rebuilds the
' special-case combo box from m_ResultData, so that data must be loaded before it is called.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.UI.UIUtil

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports jalnorex.Ixvorio.framework.Library


Partial Public Class frmZaiGtSearchMotochoShiji
    Inherits Framework.UI.FormBase


    ''' <summary>
    ''' 画面にて入力されている値の整合性チェックを行う。
    ''' </summary>
    ''' <returns>入力されている整合性に問題があればFalseを返す</returns>
    Private Function IsValidForm() As Boolean

        ' Date validation runs before every other check, so a bad date is reported first even when
        ' other fields are also wrong.
        If False = IsValidDate() Then Return False

        '0チェック
        '固定0
        Dim zeroValue2 As Decimal = 0
        Dim zeroValue5 As Decimal = 0
        Dim zeroValue1_Pattern1 As Decimal = 0
        Dim zeroValue2_Pattern1 As Decimal = 0

        ' Each of these zero constants is 0. When From is 0 but To is not (e.g. From 0, To 500),
        ' From is flagged. In the next check, From 300 with To 0 flags To. When both are 0, both
        ' checks pass.
        If zeroValue5.Equals(Me.txtFromSearchDenpyoNumber.CalculateValue) _
           AndAlso Not zeroValue1_Pattern1.Equals(txtToSearchDenpyoNumber.CalculateValue) Then
            Me.txtFromSearchDenpyoNumber.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero")
            Me.txtFromSearchDenpyoNumber.Focus()
            Return False
        End If

        If Not zeroValue2_Pattern1.Equals(Me.txtFromSearchDenpyoNumber.CalculateValue) _
           AndAlso zeroValue2.Equals(Me.txtToSearchDenpyoNumber.CalculateValue) Then
            Me.txtToSearchDenpyoNumber.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero")
            Me.txtToSearchDenpyoNumber.Focus()
            Return False
        End If


        ' This is reached only once both numbers are zero or both are non-zero. For example, From
        ' 200 with To 100 flags To. Equal values pass.
        If Me.txtToSearchDenpyoNumber.CalculateValue < Me.txtFromSearchDenpyoNumber.CalculateValue Then
            Me.txtToSearchDenpyoNumber.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.txtToSearchDenpyoNumber.Focus()
            Return False

        End If

        '科目補助 
        '   科目「From」が"未選択"で「To」が入力されている。
        '   科目「From」が何か入力されていて「To」が未入力。
        If Me.uclFromSearchKamokuHojoCode.GetKamokuNaibuID = -1 _
           AndAlso Me.uclToSearchKamokuHojoCode.GetKamokuNaibuID <> -1 _
           AndAlso Me.uclToSearchKamokuHojoCode.Enabled = True Then
            ' A GetKamokuNaibuID of -1 on only one side is rejected in either direction. These
            ' three subject checks only apply while the To control is enabled; when it is
            ' disabled, all three are skipped.
            Me.uclFromSearchKamokuHojoCode.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclFromSearchKamokuHojoCode.Focus()
            Return False
        End If

        If Me.uclFromSearchKamokuHojoCode.GetKamokuNaibuID <> -1 _
          AndAlso Me.uclToSearchKamokuHojoCode.GetKamokuNaibuID = -1 _
          AndAlso Me.uclToSearchKamokuHojoCode.Enabled = True Then
            Me.uclToSearchKamokuHojoCode.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            Me.uclToSearchKamokuHojoCode.Focus()
            Return False
        End If

        '   科目「From」に入力されている値よりも小さい科目コードが「To」に入力されている。
        If Me.uclToSearchKamokuHojoCode.KamokuCode.ToString < Me.uclFromSearchKamokuHojoCode.KamokuCode.ToString _
           AndAlso Me.uclToSearchKamokuHojoCode.Enabled = True Then
            ' Codes are compared as strings, character by character. Codes of equal length
            ' therefore order numerically: '0105' sorts before '0200', so From '0200' with To
            ' '0105' is rejected.
            Me.uclToSearchKamokuHojoCode.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToSearchKamokuHojoCode.Focus()
            Return False
        End If


        '部門 
        '   部門「From」が"共通"で「To」が入力されている（「To」入力可時）。
        '   部門「From」が何か入力されていて「To」が未入力（「To」入力可時のみ）。
        If Me.uclFromSearchBumonCode.GetBumonNaibuID = -1 _
           AndAlso Me.uclToSearchBumonCode.GetBumonNaibuID <> -1 _
           AndAlso Me.uclToSearchBumonCode.Enabled = True Then
            ' This uses the same -1 one-sided rule as the subject pair, and it is also skipped
            ' when the To department control is disabled.
            Me.uclFromSearchBumonCode.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
            Me.uclFromSearchBumonCode.Focus()
            Return False
        End If

        If Me.uclFromSearchBumonCode.GetBumonNaibuID <> -1 _
          AndAlso Me.uclToSearchBumonCode.GetBumonNaibuID = -1 _
          AndAlso Me.uclToSearchBumonCode.Enabled = True Then
            Me.uclToSearchBumonCode.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
            Me.uclToSearchBumonCode.Focus()
            Return False
        End If

        '   部門「From」に入力されている値よりも小さい部門コードが「To」に入力されている（「To」入力可時）。
        If String.Compare(Me.uclToSearchBumonCode.Text, Me.uclFromSearchBumonCode.Text) < 0 _
        AndAlso Me.uclToSearchBumonCode.Enabled = True Then
            ' This compares the controls' Text with String.Compare, where a negative result means
            ' To sorts before From. The earlier checks have already ensured that both sides are
            ' selected or neither is.
            Me.uclToSearchBumonCode.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToSearchBumonCode.Focus()
            Return False
        End If


        '金額 
        '   金額「From」が"未入力"で「To」が入力されている。
        '   金額「From」が入力されていて、金額「To」が未入力。
        If Me.txtFromSearchKingaku.Value Is Nothing _
           AndAlso Me.txtToSearchKingaku.Value IsNot Nothing Then
            ' A Value of Nothing counts as not entered, so an amount range needs both ends or
            ' neither.
            Me.txtFromSearchKingaku.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_DenpyoKingaku")
            Me.txtFromSearchKingaku.Focus()
            Return False
        End If

        If Not Me.txtFromSearchKingaku.Value Is Nothing _
           AndAlso Me.txtToSearchKingaku.Value Is Nothing Then
            Me.txtToSearchKingaku.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_DenpyoKingaku")
            Me.txtToSearchKingaku.Focus()
            Return False
        End If

        '   金額「From」に入力されている値よりも小さい金額が「To」に入力されている。
        If Me.txtToSearchKingaku.CalculateValue < Me.txtFromSearchKingaku.CalculateValue Then
            ' This compares CalculateValue rather than Value. For example, From 5000 with To 1000
            ' flags To, while equal amounts pass.
            Me.txtToSearchKingaku.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.txtToSearchKingaku.Focus()
            Return False
        End If
      
        '消費税課税区分 
        '   [From]消費税課税区分コードが"未選択"で「To」に入力されている（「To」入力可時のみ）。
        '   [From]消費税課税区分コードに何か選択されていて、「To」が未選択（「To」入力可時のみ）。
        If Me.uclFromSearchKazeiKbn.Value Is Nothing _
           AndAlso Me.uclToSearchKazeiKbn.Value IsNot Nothing Then
            ' This uses the same rule as the amounts: both tax-class selections or neither. Unlike
            ' the subject and department checks, there is no Enabled guard here.
            Me.uclFromSearchKazeiKbn.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn")
            Me.uclFromSearchKazeiKbn.Focus()
            Return False
        End If

        If Me.uclFromSearchKazeiKbn.Value IsNot Nothing _
           AndAlso Me.uclToSearchKazeiKbn.Value Is Nothing Then
            Me.uclToSearchKazeiKbn.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn")
            Me.uclToSearchKazeiKbn.Focus()
            Return False
        End If
     
        '   [From]消費税課税区分コードに入力されている値よりも小さい消費税課税区分コードが「To」に入力されている（「To」入力可時のみ）。
        If Framework.Library.NullReplace.NInt(Me.uclToSearchKazeiKbn.DBValue) < Framework.Library.NullReplace.NInt(Me.uclFromSearchKazeiKbn.Value) Then
            ' The To control's DBValue and the From control's Value are each passed through NInt,
            ' and the results are compared as integers.
            Me.uclToSearchKazeiKbn.SetError()
            ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToSearchKazeiKbn.Focus()
            Return False
        End If

        
        ' Reached only when every pair above has passed.
        Return True
    End Function


    ''' <summary>
    ''' Checks that the From and To month/day pairs are filled in and convert to real dates through
    ''' ZaiFwTsukisuCalcLogicGW. Both dates must fall inside the range given by the holder's KiKbn
    ''' and output months, and To must not be earlier than From.
    ''' </summary>
    Private Function IsValidDate() As Boolean
        Dim calcLogic As New ZaiFwTsukisuCalcLogicGW()
        ' The allowed range is fetched before any field is checked, so the gateway is called even
        ' when a field is empty.
        Dim AccountMonthFrom As Date = calcLogic.GetTsukiFromDate(UserContext, SearchMotochoShijiHolder.KiKbn, SearchMotochoShijiHolder.OutputMonthFrom)
        Dim AccountMonthTo As Date = calcLogic.GetTsukiToDate(UserContext, SearchMotochoShijiHolder.KiKbn, SearchMotochoShijiHolder.OutputMonthTo)

        'FROM
        '月がスペースでない場合のみチェックする
        If Me.txtFromSearchMonth.Value Is Nothing Then
            ' The month is checked before the day. Whichever field is missing first is the one
            ' flagged.
            Me.txtFromSearchMonth.SetError()
            ShowMessage(UserContext, "Zai_Err_Date")
            Me.txtFromSearchMonth.Focus()
            Return False
        End If
        If Me.txtFromSearchDay.Value Is Nothing Then
            Me.txtFromSearchDay.SetError()
            ShowMessage(UserContext, "Zai_Err_Date")
            Me.txtFromSearchDay.Focus()
            Return False
        End If

        Dim beginDateFrom As Date = calcLogic.ConvertGappiToNengetsu(UserContext, SearchMotochoShijiHolder.KiKbn, Me.txtFromSearchMonth.Value, Me.txtFromSearchDay.Value)
        ' A returned date of 1900-01-01 is treated as a failed conversion, and the day field is
        ' flagged.
        If beginDateFrom = New Date(1900, 1, 1) Then
            Me.txtFromSearchDay.SetError()
            ShowMessage(UserContext, "Zai_Err_Date")
            Me.txtFromSearchDay.Focus()
            Return False
        End If
        ' Both bounds are inclusive. For example, with a range of April 1 to June 30, an entry
        ' converting to March 31 is rejected, while April 1 and June 30 pass.
        If beginDateFrom < AccountMonthFrom OrElse AccountMonthTo < beginDateFrom Then
            Me.txtFromSearchDay.SetError()
            ShowMessage(UserContext, "Zai_Err_SyoriTsukiHanni")
            Me.txtFromSearchDay.Focus()
            Return False
        End If

        'To
        '月がスペースでない場合のみチェックする
        If Me.txtToSearchMonth.Value Is Nothing Then
            ' The To side repeats the From steps in the same order: month present, day present,
            ' conversion succeeded, date within range.
            Me.txtToSearchMonth.SetError()
            ShowMessage(UserContext, "Zai_Err_Date")
            Me.txtToSearchMonth.Focus()
            Return False
        End If

        If Me.txtToSearchDay.Value Is Nothing Then
            Me.txtToSearchDay.SetError()
            ShowMessage(UserContext, "Zai_Err_Date")
            Me.txtToSearchDay.Focus()
            Return False
        End If

        Dim beginDateTo As Date = calcLogic.ConvertGappiToNengetsu(UserContext, SearchMotochoShijiHolder.KiKbn, Me.txtToSearchMonth.Value, Me.txtToSearchDay.Value)
        If beginDateTo = New Date(1900, 1, 1) Then
            Me.txtToSearchDay.SetError()
            ShowMessage(UserContext, "Zai_Err_Date")
            Me.txtToSearchDay.Focus()
            Return False
        End If
        If beginDateTo < AccountMonthFrom OrElse AccountMonthTo < beginDateTo Then
            Me.txtToSearchDay.SetError()
            ShowMessage(UserContext, "Zai_Err_SyoriTsukiHanni")
            Me.txtToSearchDay.Focus()
            Return False
        End If

        'From<Toのチェック
        If beginDateTo < beginDateFrom Then
            ' Equal From and To dates pass; only a To date earlier than From is rejected.
            Me.txtToSearchDay.SetError()
            ShowMessage(UserContext, "Zai_Err_JiOver")
            Me.txtToSearchDay.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Clears the combo box before adding items, so repeated calls do not duplicate entries.
    ''' </summary>
    Public Sub SetCmbTokurei()

        '特例
        Me.cmbTokurei.Items.Clear()
        Me.cmbTokurei.Items.Add("")
        ' Two fixed entries come first, a blank one and one with a space as its key. After them,
        ' each special-case row adds "Renban:TokureiName" (Renban 3 gives "3:..."), and a final
        ' "*" entry closes the list.
        Me.cmbTokurei.Items.Add(" :" & "未設定")
        For Each tokureiRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In Me.m_ResultData.TokureiData.M_ZaiInvoiceTokureiInfo
            Me.cmbTokurei.Items.Add(tokureiRow.Renban.ToString & ":" & tokureiRow.TokureiName)
        Next
        Me.cmbTokurei.Items.Add("*:その他")

    End Sub

    ''' <summary>
    ''' Moves focus forward to the next tab-stop control after the From department control. Nested
    ''' controls are included, and the search wraps around at the end of the form.
    ''' </summary>
    Private Sub SelectNextFromBumonCode()
        Dim selected(0) As Boolean
        selected(0) = Me.SelectNextControl(Me.uclFromSearchBumonCode, True, True, True, True)
    End Sub

End Class
