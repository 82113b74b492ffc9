' Provides a slip-search condition panel. It has a search/no-search option, From/To month and day
' fields, debit and credit account range fields, and a set of plain properties for further
' conditions. A host seeds the date fields with SetDefaultFromMonth and SetDefaultToMonth,
' validates with HasErrorData, then reads the result with GetSearchData, which fills and returns
' one shared search-data object. Month/day pairs become period indices and full dates through the
' month-calculation gateway, and default dates come from the month-expansion table, which
' SearchDate reloads on each call. Key-exit, leave and key-down handlers copy From values into
' empty To fields and enable or disable the To account fields, while Enter/Leave handlers pass
' focus changes to the host as events.
Option Explicit On

Imports System.ComponentModel
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.WorkBook
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.ClassUtil
Imports Jalnorex.Ixvorio.Framework.Library.StrUtil
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Framework.UI.FormController
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' Me.UserContext, inherited from the base control, is passed to every gateway call and every
''' ShowMessage call in this class, so it must be available before any public method runs.
''' </summary>
Public Class ZaiFwSlipSearch
    Inherits ZaiFwUserControlBase

#Region "定数"

#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' 月指定値計算
    ''' </summary>
    ''' <remarks></remarks>
    Private TsukisuCalcLogicGW As New ServiceGateway.ZaiFwTsukisuCalcLogicGW
    ''' <summary>
    ''' 月指定値拡張情報マスタ格納用
    ''' </summary>
    ''' <remarks></remarks>
    Private tsukisuExpansionData As New Data.ZaiFwTsukisuExpansionData
    ''' <summary>
    ''' 伝票検索データを取得するためのデータ保持クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private myZaiSlipSearchData As New Data.ZaiSlipSearchData()

#End Region

    ''' <summary>
    ''' InitializeComponent creates the designer controls (the option buttons, date fields, account
    ''' fields and panel), so it must run before any method or handler here touches a txt or opt
    ''' member.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Seeds the From month and day fields with the first day of the given month's period, read
    ''' from the KikanFrom column by SearchDate with kbn "0". It writes only txtFromMonth and
    ''' txtFromDay and, unlike SetDefaultToMonth, leaves _TargetDate untouched.
    ''' </summary>
    Public Sub SetDefaultFromMonth(ByVal kiKbn As ZaiFwConst.KiKbn, ByVal fromMonth As Integer)
        ' Every public entry point repeats this guard, so a Kbn_None period type throws before any
        ' gateway call or table lookup takes place.
        If kiKbn = ZaiFwConst.KiKbn.Kbn_None Then
            Throw New Exception("期区分の設定が間違っています。")
        End If

        ' 指定された期区分、月のもとに、日付から、予算開始日付を求める
        Dim denpyouDateStr As DateTime = Me.SearchDate(kiKbn, fromMonth, "0")
        ' SearchDate returns 1 January 1900 when the expansion table has no row for this period
        ' type and month, so this date is a not-found marker rather than a real start date.
        If denpyouDateStr = New Date(1900, 1, 1) Then
            '日付から開始日付が求まらない場合
            txtFromMonth.Text = ""
            ' Both From fields are emptied together, so the empty-field checks at the start of
            ' HasErrorData stop a search instead of letting it run with a half-filled From date.
            txtFromDay.Text = ""
            Exit Sub
        End If

        ' Month 13 keeps the literal 13 in the month field, because a DateTime can only carry
        ' calendar months 1 to 12. For example, a row whose start date is day 31 of month 3 shows
        ' 13 and 31 when fromMonth is 13, but 3 and 31 for any other month.
        If fromMonth = 13 Then
            '13月の場合

            txtFromMonth.DBValue = 13
            txtFromDay.DBValue = denpyouDateStr.Day
        Else
            '日付の設定
            txtFromMonth.DBValue = denpyouDateStr.Month
            ' Outside month 13, both fields come from the row's date. The month shown can
            ' therefore differ from fromMonth if that period's start date falls in another
            ' calendar month.
            txtFromDay.DBValue = denpyouDateStr.Day
        End If
    End Sub
    ''' <summary>
    ''' End date recorded by the last successful SetDefaultToMonth call. It stays DateTime.MinValue
    ''' until that method finds a row, and btnCustomSearch_Click passes it unchanged to the
    ''' detailed-search dialog.
    ''' </summary>
    Private _TargetDate As DateTime = DateTime.MinValue
    '------------------------------------------------------------------------------
    ' 【メソッド】SetDefaultToMonth
    '
    '・処理概要  : 終了月に対してその期間の終了日を設定する
    '・引数      : kiKbn[In]：期区分
    '            ：toMonth[In]：終了月
    '
    '・備考      : 
    '------------------------------------------------------------------------------
    Public Sub SetDefaultToMonth(ByVal kiKbn As ZaiFwConst.KiKbn, ByVal toMonth As Integer)
        ' Mirrors SetDefaultFromMonth but reads KikanTo (kbn "1") into the To fields, and on
        ' success also records the date in _TargetDate. The Kbn_None guard throws before anything
        ' else.
        If kiKbn = ZaiFwConst.KiKbn.Kbn_None Then
            Throw New Exception("期区分の設定が間違っています。")
        End If

        ' 指定された期区分、月のもとに、日付から、予算終了日付を求める
        Dim denpyouDateStr As DateTime = Me.SearchDate(kiKbn, toMonth, "1")
        ' This is the not-found marker from SearchDate. The To fields are emptied, and _TargetDate
        ' keeps whatever value it held before this call.
        If denpyouDateStr = New Date(1900, 1, 1) Then
            '日付から終了日付が求まらない場合
            txtToMonth.Text = ""
            txtToDay.Text = ""
            Exit Sub
        End If

        ' As in SetDefaultFromMonth, month 13 is written literally, while the day comes from the
        ' row's KikanTo date.
        If toMonth = 13 Then
            '13月の場合
            txtToMonth.DBValue = 13
            txtToDay.DBValue = denpyouDateStr.Day

        Else
            '日付の設定
            txtToMonth.DBValue = denpyouDateStr.Month
            txtToDay.DBValue = denpyouDateStr.Day
        End If
        ' Recorded only on the success path, after both fields are written, so the detailed-search
        ' dialog gets the end date of the last month that resolved to a row.
        _TargetDate = denpyouDateStr
    End Sub

    '------------------------------------------------------------------------------
    ' 【関数】HasErrorData
    '
    '・処理概要  : 検索条件の入力内容をチェックする
    '
    '・引数      : kiKbn[In]：期区分
    '            : fromMonth[In]：処理開始月
    '            : toMonth[In]：処理終了月
    '・戻り値    : エラーの場合、True
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Public Function HasErrorData(ByVal kiKbn As ZaiFwConst.KiKbn, ByVal fromMonth As Integer, ByVal toMonth As Integer) As Boolean
        ' Validates the on-screen conditions in a fixed order and stops at the first failure. On
        ' failure it shows one message, marks that field with SetError, focuses it and returns
        ' True. fromMonth and toMonth are the bounds of the processing period that the entered
        ' dates must fall within, not the entered months themselves. Kbn_None throws.
        If kiKbn = ZaiFwConst.KiKbn.Kbn_None Then
            Throw New Exception("期区分の設定が間違っています。")
        End If

        ' Error marks from a previous call are cleared on all eight date and account fields first,
        ' so only the field that fails this time stays marked. This clearing also happens when the
        ' no-search option is chosen.
        txtFromMonth.ClearError()
        txtFromDay.ClearError()
        txtToMonth.ClearError()
        txtToDay.ClearError()

        txtFromKariKamoku.ClearError()
        txtToKariKamoku.ClearError()

        txtFromKashiKamoku.ClearError()
        txtToKashiKamoku.ClearError()

        ' With the no-search option chosen, the entered values are ignored and validation passes.
        ' GetSearchData then builds default conditions from the period instead of reading the
        ' fields.
        If optNonSearch.Checked = True Then
            Return False
        End If

        '日付(自)の月が入力されているか確認
        If txtFromMonth.Text = "" Then
            ' The four emptiness checks run in the order From month, From day, To month, To day.
            ' An empty field gets the same date message as an invalid one, and only the first
            ' empty field is marked and focused.
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtFromMonth.SetError()
            txtFromMonth.Focus()

            ' Assigning the function name and exiting returns True, which has the same effect as
            ' the Return True used in the account checks further down.
            HasErrorData = True
            Exit Function
        End If

        '日付(自)の日が入力されているか確認
        If txtFromDay.Text = "" Then
            ' A From month without a day is caught here, before any conversion is attempted.
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtFromDay.SetError()
            txtFromDay.Focus()

            HasErrorData = True
            Exit Function
        End If

        '日付(至)の月が入力されているか確認
        If txtToMonth.Text = "" Then
            ' Empty To month; the From fields have already passed their emptiness checks at this
            ' point.
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtToMonth.SetError()
            txtToMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        '日付(至)の日が入力されているか確認
        If txtToDay.Text = "" Then
            ' Empty To day is the last emptiness check. Past this point all four fields hold text,
            ' and CalculateValue is read from them.
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtToDay.SetError()
            txtToDay.Focus()

            HasErrorData = True
            Exit Function
        End If

        ' Period indices for the entered month/day pairs, on the same scale as the period bounds
        ' converted further down.
        Dim fromMonthTsukisu As Integer
        Dim toMonthTsukisu As Integer

        '日付(自)の日の設定値を月指定値にして有効な値がどうか判定
        fromMonthTsukisu = TsukisuCalcLogicGW.ConvertGappiToTsukisu(Me.UserContext, kiKbn, NullReplace.NInt(Me.txtFromMonth.CalculateValue), NullReplace.NInt(Me.txtFromDay.CalculateValue))
        ' CalculateValue is passed through NullReplace.NInt before conversion. A result of 0 is
        ' rejected as an invalid From date, and the From month field is marked even when the day
        ' is what made it invalid.
        If fromMonthTsukisu = 0 Then
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtFromMonth.SetError()
            txtFromMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        '日付(至)の日の設定値を月指定値にして有効な値がどうか判定
        toMonthTsukisu = TsukisuCalcLogicGW.ConvertGappiToTsukisu(Me.UserContext, kiKbn, NullReplace.NInt(Me.txtToMonth.CalculateValue), NullReplace.NInt(Me.txtToDay.CalculateValue))
        ' Same rule for the To date. A 0 result marks the To month field, whether the month or the
        ' day caused it.
        If toMonthTsukisu = 0 Then
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtToMonth.SetError()
            txtToMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        '月指定値に変換
        Dim kiTsukisuFrom As Integer = TsukisuCalcLogicGW.ConvertTsukiToTsukisu(Me.UserContext, kiKbn, fromMonth)
        ' The processing-period bounds are converted to indices on the same scale, so the entered
        ' dates can be range-checked. For example, bounds giving 4 and 6 accept entered indices 4,
        ' 5 or 6 only.
        Dim kiTsukisuTo As Integer = TsukisuCalcLogicGW.ConvertTsukiToTsukisu(Me.UserContext, kiKbn, toMonth)

        '日付(自)月指定値が処理対象期間内かどうか判定
        If kiTsukisuFrom > fromMonthTsukisu Then
            ' The From index is below the lower bound. With bounds 4..6, an entered From index of
            ' 3 fails here.
            ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
            txtFromMonth.SetError()
            txtFromMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        '日付(自)月指定値が処理対象期間内かどうか判定
        If kiTsukisuTo < fromMonthTsukisu Then
            ' The From index is above the upper bound, e.g. 7 with bounds 4..6. Both From checks
            ' run before the To checks, so a bad From date is reported first.
            ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
            txtFromMonth.SetError()
            txtFromMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        '日付(至)月指定値が処理対象期間内かどうか判定
        If kiTsukisuFrom > toMonthTsukisu Then
            ' The To index gets the same two bound checks. Failures here mark the To month field
            ' instead of the From month.
            ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
            txtToMonth.SetError()
            txtToMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        '日付(至)月指定値が処理対象期間内かどうか判定
        If kiTsukisuTo < toMonthTsukisu Then
            ' The To index is above the upper bound, e.g. 8 with bounds 4..6.
            ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
            txtToMonth.SetError()
            txtToMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        '日付(自)月指定値が日付(至)月指定値を超えていないか確認
        If fromMonthTsukisu > toMonthTsukisu Then
            ' Both indices lie inside the period but in reverse order, e.g. From 6 and To 5. This
            ' shows a different message from the range message above and marks the To field.
            ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            txtToMonth.SetError()
            txtToMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        ' Index order alone does not end the checks: the entered month/day pairs are also turned
        ' into full dates, and those dates are compared below.
        Dim fromNengetsubi As Date
        Dim toNengetsubi As Date

        '日付(自)の月日を年月日に変換
        fromNengetsubi = TsukisuCalcLogicGW.ConvertGappiToNengetsu(Me.UserContext, kiKbn, NullReplace.NInt(Me.txtFromMonth.CalculateValue), NullReplace.NInt(Me.txtFromDay.CalculateValue))

        '日付(至)の月日を年月日に変換
        toNengetsubi = TsukisuCalcLogicGW.ConvertGappiToNengetsu(Me.UserContext, kiKbn, NullReplace.NInt(Me.txtToMonth.CalculateValue), NullReplace.NInt(Me.txtToDay.CalculateValue))


        '日付(自)が(至)を超えていないか確認(年月日で判断)
        If fromNengetsubi = New Date(1900, 1, 1) Then
            ' A 1 January 1900 result from the gateway is treated as a failed conversion of the
            ' From date.
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtFromMonth.SetError()
            txtFromMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        If toNengetsubi = New Date(1900, 1, 1) Then
            ' The same failure marker applies to the To date. It marks the To month field.
            ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            txtToMonth.SetError()
            txtToMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        ' Rejects a From date later than the To date. Equal dates pass, so a one-day range is
        ' accepted.
        If fromNengetsubi > toNengetsubi Or (fromNengetsubi.Equals(toNengetsubi) AndAlso fromNengetsubi.Equals(New Date(1900, 1, 1))) Then
            ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            txtToMonth.SetError()
            txtToMonth.Focus()

            HasErrorData = True
            Exit Function
        End If

        ' Debit account range. A KamokuCode of -1 means the field is empty, so filling only one
        ' end of an enabled range is an error. When txtToKariKamoku is disabled the To side is not
        ' checked, because GetSearchData then copies From into it.
        If (Me.txtFromKariKamoku.KamokuCode <> -1) AndAlso Me.txtToKariKamoku.Enabled = True AndAlso (Me.txtToKariKamoku.KamokuCode = -1) Then
            ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.txtToKariKamoku.SetError()
            Me.txtToKariKamoku.Focus()
            Return True
        ElseIf (Me.txtToKariKamoku.KamokuCode <> -1) AndAlso Me.txtToKariKamoku.Enabled = True AndAlso (Me.txtFromKariKamoku.KamokuCode = -1) Then
            ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.txtFromKariKamoku.SetError()
            Me.txtFromKariKamoku.Focus()
            Return True
        End If

        ' 開始科目の科目コード＞終了科目の科目コードの場合はエラー
        If NullReplace.NStr(Me.txtFromKariKamoku.KamokuCode) > NullReplace.NStr(Me.txtToKariKamoku.KamokuCode) AndAlso Me.txtToKariKamoku.Enabled = True Then
            ' The codes are compared as strings after NullReplace.NStr. A From code that orders
            ' after the To code counts as a reversed range and marks the To field.
            ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.txtToKariKamoku.SetError()
            Me.txtToKariKamoku.Focus()
            Return True
        ElseIf (Me.txtFromKariKamoku.KamokuCode = Me.txtToKariKamoku.KamokuCode) AndAlso Me.txtToKariKamoku.Enabled = True AndAlso String.Compare(Me.txtFromKariKamoku.HojoCode, Me.txtToKariKamoku.HojoCode, False) > 0 Then
            ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.txtToKariKamoku.SetError()
            Me.txtToKariKamoku.Focus()
            Return True
        End If

        ' The credit account range repeats the debit rules on the Kashi fields in the same order:
        ' one-sided entry first, then reversed codes, then reversed sub-accounts for equal codes.
        ' Debit errors are always reported before credit errors.
        If (Me.txtFromKashiKamoku.KamokuCode <> -1) AndAlso Me.txtToKashiKamoku.Enabled = True AndAlso Me.txtToKashiKamoku.KamokuCode = -1 Then
            ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.txtToKashiKamoku.SetError()
            Me.txtToKashiKamoku.Focus()
            Return True
        ElseIf (Me.txtToKashiKamoku.KamokuCode <> -1) AndAlso Me.txtToKashiKamoku.Enabled = True AndAlso (Me.txtFromKashiKamoku.KamokuCode = -1) Then
            ' Only the credit To end is filled, so the credit From field is marked.
            ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.txtFromKashiKamoku.SetError()
            Me.txtFromKashiKamoku.Focus()
            Return True
        End If

        ' 開始科目の科目コード＞終了科目の科目コードの場合はエラー
        If NullReplace.NStr(Me.txtFromKashiKamoku.KamokuCode) > NullReplace.NStr(Me.txtToKashiKamoku.KamokuCode) AndAlso Me.txtToKashiKamoku.Enabled = True Then
            ' Reversed credit codes, compared as strings as in the debit case.
            ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.txtToKashiKamoku.SetError()
            Me.txtToKashiKamoku.Focus()
            Return True
        ElseIf (Me.txtFromKashiKamoku.KamokuCode = Me.txtToKashiKamoku.KamokuCode) AndAlso Me.txtToKashiKamoku.Enabled = True AndAlso String.Compare(Me.txtFromKashiKamoku.HojoCode, Me.txtToKashiKamoku.HojoCode, False) > 0 Then
            ' Same credit account code at both ends, with the From sub-account sorting after the
            ' To one.
            ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.txtToKashiKamoku.SetError()
            Me.txtToKashiKamoku.Focus()
            Return True
        End If

        ' Every check passed. GetSearchData does no validation of its own, so this is the only
        ' place the entered ranges are checked.
        Return False
    End Function

    '------------------------------------------------------------------------------
    ' 【メンバー変数】DenpyoNumberFrom
    '
    '・処理概要  : 伝票番号（自）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_DenpyoNumberFrom As Integer = 0
    ''' <summary>
    ''' Plain stored condition with no control behind it in this class. It reaches the search only
    ''' through the search branch of GetSearchData, while the no-search branch writes 0 instead.
    ''' Browsable(False) hides it from the designer's property grid.
    ''' </summary>
    <Category("Jalnorex"), _
     Description("伝票番号（自）を取得または設定します。"), _
     DefaultValue(0), _
     Browsable(False)> _
    Public Property DenpyoNumberFrom() As Integer
        Get
            Return m_DenpyoNumberFrom
        End Get
        Set(ByVal Value As Integer)
            m_DenpyoNumberFrom = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】DenpyoNumberTo
    '
    '・処理概要  : 伝票番号（至）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_DenpyoNumberTo As Integer = 0
    ''' <summary>
    ''' Copied as is into the search data. HasErrorData does not look at either slip-number bound.
    ''' </summary>
    <Category("Jalnorex"), _
     Description("伝票番号（至）を取得または設定します。"), _
     DefaultValue(0), _
     Browsable(False)> _
    Public Property DenpyoNumberTo() As Integer
        Get
            Return m_DenpyoNumberTo
        End Get
        Set(ByVal Value As Integer)
            m_DenpyoNumberTo = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KingakuFrom
    '
    '・処理概要  : 金額（自）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KingakuFrom As Object = Nothing
    ''' <summary>
    ''' Held as Object so that Nothing can stand for "no amount bound". The no-search branch writes
    ''' Nothing, and the search branch passes on whatever object was set here.
    ''' </summary>
    <Category("Jalnorex"), _
     Description("金額（自）を取得または設定します。"), _
     DefaultValue(GetType(Object), Nothing), _
     Browsable(False)> _
    Public Property KingakuFrom() As Object
        Get
            Return m_KingakuFrom
        End Get
        Set(ByVal Value As Object)
            m_KingakuFrom = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KingakuTo
    '
    '・処理概要  : 金額（至）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KingakuTo As Object = Nothing
    ''' <summary>
    ''' Upper amount bound, passed on the same way as KingakuFrom, with Nothing written on the
    ''' no-search path.
    ''' </summary>
    <Category("Jalnorex"), _
     Description("金額（至）を取得または設定します。"), _
     DefaultValue(GetType(Object), Nothing), _
     Browsable(False)> _
    Public Property KingakuTo() As Object
        Get
            Return m_KingakuTo
        End Get
        Set(ByVal Value As Object)
            m_KingakuTo = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】Tekiyo1
    '
    '・処理概要  : 摘要１を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_Tekiyo1 As String = ""
    ''' <summary>
    ''' First of three description texts. All three are copied together in the search branch, with
    ''' TekiyoRonriKbn sent alongside them, and all three become empty strings on the no-search
    ''' path.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("摘要１を取得または設定します。")> _
    Public Property Tekiyo1() As String
        Get
            Return m_Tekiyo1
        End Get
        Set(ByVal Value As String)
            m_Tekiyo1 = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】Tekiyo2
    '
    '・処理概要  : 摘要２を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_Tekiyo2 As String = ""
    ''' <summary>
    ''' Second description text, handled exactly like Tekiyo1.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("摘要２を取得または設定します。")> _
    Public Property Tekiyo2() As String
        Get
            Return m_Tekiyo2
        End Get
        Set(ByVal Value As String)
            m_Tekiyo2 = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】Tekiyo3
    '
    '・処理概要  : 摘要３を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_Tekiyo3 As String = ""
    ''' <summary>
    ''' Third description text, handled exactly like Tekiyo1.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("摘要３を取得または設定します。")> _
    Public Property Tekiyo3() As String
        Get
            Return m_Tekiyo3
        End Get
        Set(ByVal Value As String)
            m_Tekiyo3 = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】TekiyoRonriKbn
    '
    '・処理概要  : 摘要論理区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_TekiyoRonriKbn As String = ""
    ''' <summary>
    ''' Starts as an empty string here, while the no-search branch writes "0". An unset value
    ''' therefore reaches the search data as "" on one path and "0" on the other.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("摘要論理区分を取得または設定します。")> _
    Public Property TekiyoRonriKbn() As String
        Get
            Return m_TekiyoRonriKbn
        End Get
        Set(ByVal Value As String)
            m_TekiyoRonriKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】BumonKariKashiKbn
    '
    '・処理概要  : 部門の貸借区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_BumonKariKashiKbn As String = "0"
    ''' <summary>
    ''' Starts at "0", the same value the no-search branch writes, so an unset department selector
    ''' looks the same on both paths.
    ''' </summary>
    <Category("Jalnorex"),
     DefaultValue("0"),
     Browsable(False),
     Description("部門の貸借区分を取得または設定します。")>
    Public Property BumonKariKashiKbn() As String
        Get
            Return m_BumonKariKashiKbn
        End Get
        Set(ByVal Value As String)
            m_BumonKariKashiKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】BumonNaibuIDFrom
    '
    '・処理概要  : 部門内部ID（自）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_BumonNaibuIDFrom As Integer = -1
    ''' <summary>
    ''' Starts at -1, the value the no-search branch also writes for an unset department bound.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(0), _
     Browsable(False), _
    Description("部門内部ID（自）を取得または設定します。")> _
    Public Property BumonNaibuIDFrom() As Integer
        Get
            Return m_BumonNaibuIDFrom
        End Get
        Set(ByVal Value As Integer)
            m_BumonNaibuIDFrom = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】BumonNaibuIDTo
    '
    '・処理概要  : 部門内部ID（至）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_BumonNaibuIDTo As Integer = -1
    ''' <summary>
    ''' Upper department bound. It starts at -1, like the lower bound.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(0), _
     Browsable(False), _
     Description("部門内部ID（至）を取得または設定します。")> _
    Public Property BumonNaibuIDTo() As Integer
        Get
            Return m_BumonNaibuIDTo
        End Get
        Set(ByVal Value As Integer)
            m_BumonNaibuIDTo = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】InputKariKashiKbn
    '
    '・処理概要  : 入力区分の貸借区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_InputKariKashiKbn As String = "0"
    ''' <summary>
    ''' Each condition group here (input, tax rate, taxation, billing) pairs a debit/credit selector
    ''' and a match selector, both "0" by default, with its own value. The search branch copies all
    ''' three of a group together.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("入力区分の貸借区分を取得または設定します。")> _
    Public Property InputKariKashiKbn() As String
        Get
            Return m_InputKariKashiKbn
        End Get
        Set(ByVal Value As String)
            m_InputKariKashiKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】InputMatchKbn
    '
    '・処理概要  : 入力区分の一致区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_InputMatchKbn As String = "0"
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("入力区分の一致区分を取得または設定します。")> _
    Public Property InputMatchKbn() As String
        Get
            Return m_InputMatchKbn
        End Get
        Set(ByVal Value As String)
            m_InputMatchKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】InputKbn
    '
    '・処理概要  : 入力区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_InputKbn As String = ""
    ''' <summary>
    ''' Starts empty. The no-search branch also writes an empty string.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("入力区分を取得または設定します。")> _
    Public Property InputKbn() As String
        Get
            Return m_InputKbn
        End Get
        Set(ByVal Value As String)
            m_InputKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】ZeiritsuKariKashiKbn
    '
    '・処理概要  : 税率区分の貸借区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_ZeiritsuKariKashiKbn As String = "0"
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("税率区分の貸借区分を取得または設定します。")> _
    Public Property ZeiritsuKariKashiKbn() As String
        Get
            Return m_ZeiritsuKariKashiKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuKariKashiKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】ZeiritsuMatchKbn
    '
    '・処理概要  : 税率区分の一致区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_ZeiritsuMatchKbn As String = "0"
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("税率区分の一致区分を取得または設定します。")> _
    Public Property ZeiritsuMatchKbn() As String
        Get
            Return m_ZeiritsuMatchKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuMatchKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】ZeiritsuKbn
    '
    '・処理概要  : 税率区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_ZeiritsuKbn As String = "-1"
    ''' <summary>
    ''' The field starts at "-1", but the no-search branch writes an empty string, so an unset tax
    ''' rate reaches the search data differently on the two paths.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue("-1"), _
     Browsable(False), _
     Description("税率区分を取得または設定します。")> _
    Public Property ZeiritsuKbn() As String
        Get
            Return m_ZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KazeiKariKashiKbn
    '
    '・処理概要  : 課税区分の貸借区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KazeiKariKashiKbn As String = "0"
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("課税区分の貸借区分を取得または設定します。")> _
    Public Property KazeiKariKashiKbn() As String
        Get
            Return m_KazeiKariKashiKbn
        End Get
        Set(ByVal Value As String)
            m_KazeiKariKashiKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KazeiMatchKbn
    '
    '・処理概要  : 課税区分の一致区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KazeiMatchKbn As String = "0"
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("課税区分の一致区分を取得または設定します。")> _
    Public Property KazeiMatchKbn() As String
        Get
            Return m_KazeiMatchKbn
        End Get
        Set(ByVal Value As String)
            m_KazeiMatchKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KazeiKbnFrom
    '
    '・処理概要  : 課税区分（自）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KazeiKbnFrom As Integer = -1
    ''' <summary>
    ''' Integer bound with -1 as the unset value, matching what the no-search branch writes.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(-1), _
     Browsable(False), _
     Description("課税区分（自）を取得または設定します。")> _
    Public Property KazeiKbnFrom() As Integer
        Get
            Return m_KazeiKbnFrom
        End Get
        Set(ByVal Value As Integer)
            m_KazeiKbnFrom = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KazeiKbnTo
    '
    '・処理概要  : 課税区分（至）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KazeiKbnTo As Integer = -1
    ''' <summary>
    ''' Upper bound of the same kind. Its Set block comes before Get, which has no effect on
    ''' behaviour.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(-1), _
     Browsable(False), _
     Description("課税区分（至）を取得または設定します。")> _
    Public Property KazeiKbnTo() As Integer
        Set(ByVal Value As Integer)
            m_KazeiKbnTo = Value
        End Set
        Get
            Return m_KazeiKbnTo
        End Get
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】SeikyuKariKashiKbn
    '
    '・処理概要  : 請求区分の貸借区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_SeikyuKariKashiKbn As String = "0"
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("請求区分の貸借区分を取得または設定します。")> _
    Public Property SeikyuKariKashiKbn() As String
        Get
            Return m_SeikyuKariKashiKbn
        End Get
        Set(ByVal Value As String)
            m_SeikyuKariKashiKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】SeikyuMatchKbn
    '
    '・処理概要  : 請求区分の一致区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_SeikyuMatchKbn As String = "0"
    <Category("Jalnorex"), _
     DefaultValue("0"), _
     Browsable(False), _
     Description("請求区分の一致区分を取得または設定します。")> _
    Public Property SeikyuMatchKbn() As String
        Get
            Return m_SeikyuMatchKbn
        End Get
        Set(ByVal Value As String)
            m_SeikyuMatchKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】SeikyuKbn
    '
    '・処理概要  : 請求区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_SeikyuKbn As String = ""
    ''' <summary>
    ''' Starts empty. The no-search branch also writes an empty string.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("請求区分を取得または設定します。")> _
    Public Property SeikyuKbn() As String
        Get
            Return m_SeikyuKbn
        End Get
        Set(ByVal Value As String)
            m_SeikyuKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】ZeikomiSanmanKbn
    '
    '・処理概要  : 税込３万円以上・未満及び１万円以上・未満の伝票検索区分を取得または設定する
    '            : 0:検索対象としない
    '            : 1:３万円未満〜３万円以上の伝票を検索
    '            : 2:２万円未満〜１万円以上の伝票を検索
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_ZeikomiSanmanKbn As Integer = 0
    ''' <summary>
    ''' Integer selector that is 0 here and in the no-search branch. Any other value set by a caller
    ''' is passed on unchanged in the search branch.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(False), _
     Browsable(False), _
     Description("税込３万円以上・未満及び１万円以上・未満の伝票検索区分を取得または設定します。")> _
    Public Property ZeikomiSanmanKbn() As Integer
        Get
            Return m_ZeikomiSanmanKbn
        End Get
        Set(ByVal Value As Integer)
            m_ZeikomiSanmanKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】TokureiName
    '
    '・処理概要  : 帳簿のみ保存の特例の文字内容を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_TokureiName As String = ""
    ''' <summary>
    ''' Text condition. It becomes String.Empty on the no-search path.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("帳簿のみ保存の特例の文字内容を取得または設定します。")> _
    Public Property TokureiName() As String
        Get
            Return m_TokureiName
        End Get
        Set(ByVal Value As String)
            m_TokureiName = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KakuninMarkNaibuID
    '
    '・処理概要  : 確認マーク内部IDを取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KakuninMarkNaibuID As Integer = 0
    ''' <summary>
    ''' 0 both initially and on the no-search path.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(0), _
     Browsable(False), _
     Description("確認マーク内部IDを取得または設定します。")> _
    Public Property KakuninMarkNaibuID() As Integer
        Get
            Return m_KakuninMarkNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_KakuninMarkNaibuID = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KakuninMarkIndex
    '
    '・処理概要  : 確認マークインデックスを取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KakuninMarkIndex As Integer = 0
    <Category("Jalnorex"), _
     DefaultValue(0), _
     Browsable(False), _
     Description("確認マークインデックスを取得または設定します。")> _
    Public Property KakuninMarkIndex() As Integer
        Get
            Return m_KakuninMarkIndex
        End Get
        Set(ByVal Value As Integer)
            m_KakuninMarkIndex = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】FusenColorKbn
    '
    '・処理概要  : 付箋の色区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_FusenColorKbn As ClipNoteColorType = ClipNoteColorType.NoColor
    ''' <summary>
    ''' ClipNoteColorType.NoColor is both the initial value and the value the no-search branch
    ''' writes.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(GetType(ClipNoteColorType), "NoColor"), _
     Browsable(False), _
     Description("付箋の色区分を取得または設定します。")> _
    Public Property FusenColorKbn() As ClipNoteColorType
        Get
            Return m_FusenColorKbn
        End Get
        Set(ByVal Value As ClipNoteColorType)
            m_FusenColorKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】FusenText
    '
    '・処理概要  : 付箋の文字内容を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_FusenText As String = ""
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("付箋の文字内容を取得または設定します。")> _
    Public Property FusenText() As String
        Get
            Return m_FusenText
        End Get
        Set(ByVal Value As String)
            m_FusenText = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】NaibuTorihikiKbn
    '
    '・処理概要  : 内部取引区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_NaibuTorihikiKbn As String = ""
    ''' <summary>
    ''' Starts empty here, while the no-search branch writes "0".
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("内部取引区分を取得または設定します。")> _
    Public Property NaibuTorihikiKbn() As String
        Get
            Return m_NaibuTorihikiKbn
        End Get
        Set(ByVal Value As String)
            m_NaibuTorihikiKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】DeleteKbn
    '
    '・処理概要  : 削除仕訳区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_DeleteKbn As String = "1"
    ''' <summary>
    ''' Defaults to "1", the same value the no-search branch writes.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue("1"), _
     Browsable(False), _
     Description("削除仕訳区分を取得または設定します。")> _
    Public Property DeleteKbn() As String
        Get
            Return m_DeleteKbn
        End Get
        Set(ByVal Value As String)
            m_DeleteKbn = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】BumonCodeFrom
    '
    '・処理概要  : 部門コード（自）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_BumonCodeFrom As String = ""
    ''' <summary>
    ''' Department code text, copied alongside the internal ID. It is empty on the no-search path.
    ''' </summary>
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("部門コード（自）を取得または設定します。")> _
    Public Property BumonCodeFrom() As String
        Get
            Return m_BumonCodeFrom
        End Get
        Set(ByVal Value As String)
            m_BumonCodeFrom = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】BumonCodeTo
    '
    '・処理概要  : 部門コード（至）を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_BumonCodeTo As String = ""
    <Category("Jalnorex"), _
     DefaultValue(""), _
     Browsable(False), _
     Description("部門コード（至）を取得または設定します。")> _
    Public Property BumonCodeTo() As String
        Get
            Return m_BumonCodeTo
        End Get
        Set(ByVal Value As String)
            m_BumonCodeTo = Value
        End Set
    End Property

    '------------------------------------------------------------------------------
    ' 【メンバー変数】KiKbn
    '
    '・処理概要  : 期区分を取得または設定する
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private m_KiKbn As ZaiFwConst.KiKbn = CType(1, ZaiFwConst.KiKbn)
    <Category("Jalnorex"), _
     Browsable(False), _
     Description("期区分を取得または設定します。")> _
    Public Property KiKbn() As ZaiFwConst.KiKbn
        Get
            Return m_KiKbn
        End Get
        Set(ByVal Value As ZaiFwConst.KiKbn)
            m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Raised from each child's Enter handler with the original sender. hasGuide is True only for
    ''' the four account range fields, and False for the options, the date fields and the
    ''' detailed-search button.
    ''' </summary>
    Public Event ChildEnter(ByVal sender As Object, ByVal e As EventArgs, ByVal hasGuide As Boolean)
    '------------------------------------------------------------------------------
    ' 【イベント】ChildEnter
    '
    '・処理概要  : 子コントロールのEnter
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------


    Public Event ChildLeave(ByVal sender As Object, ByVal e As EventArgs, ByVal hasGuide As Boolean)
    '------------------------------------------------------------------------------
    ' 【イベント】ChildLeave
    '
    '・処理概要  : 子コントロールのLeave
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------


#Region " SearchData関連 "

    '------------------------------------------------------------------------------
    ' 【メソッド】GetSearchData
    '
    '・処理概要  : 検索データを取得する
    '
    '・引数      : 
    '
    '・戻り値    : 検索データ
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Public Function GetSearchData(ByVal kiKbn As ZaiFwConst.KiKbn, ByVal fromMonth As Integer, ByVal toMonth As Integer) As Data.ZaiSlipSearchData
        ' Fills the single myZaiSlipSearchData instance and returns it, so each call overwrites
        ' the values a caller received from an earlier call. With optSearch checked, values come
        ' from the controls and properties; otherwise period defaults are used. Nothing is
        ' validated here, so HasErrorData should run first.
        If kiKbn = ZaiFwConst.KiKbn.Kbn_None Then
            Throw New Exception("期区分の設定が間違っています。")
        End If

        ' Reloads the month-expansion table for this period type. The no-search branch reads its
        ' Tsukisu column, and SearchDate reloads the same table again on its calls.
        Me.tsukisuExpansionData = TsukisuCalcLogicGW.GetTsukiInfoEx(Me.UserContext, kiKbn)

        With Me.myZaiSlipSearchData
            ' Only optSearch decides the source of the values; optNonSearch is not read here.
            If optSearch.Checked Then
                '入力データが有る場合の検索データ取得
                '日付（自）
                Dim denpyoDateFromStr As DateTime = TsukisuCalcLogicGW.ConvertGappiToNengetsu(Me.UserContext, kiKbn, NullReplace.NInt(Me.txtFromMonth.CalculateValue), NullReplace.NInt(Me.txtFromDay.CalculateValue))
                ' The From date is taken from the gateway as it comes, with no 1900 check here;
                ' that check happens only in HasErrorData.
                .DenpyoDateStr = denpyoDateFromStr

                '日付（自）　13月設定かを返す
                If Me.txtFromMonth.CalculateValue = 13 Then
                    ' The month-13 flag comes from the typed month value rather than the converted
                    ' date, because the date itself cannot carry month 13.
                    .DenpyoDateStrKessanKbn = True
                Else
                    .DenpyoDateStrKessanKbn = False
                End If

                '日付（至）
                Dim denpyoDateToStr As DateTime = TsukisuCalcLogicGW.ConvertGappiToNengetsu(Me.UserContext, kiKbn, NullReplace.NInt(Me.txtToMonth.CalculateValue), NullReplace.NInt(Me.txtToDay.CalculateValue))
                ' The To date comes through the same conversion, also without a check of its own.
                .DenpyoDateEnd = denpyoDateToStr

                '日付（至）　13月設定かを返す
                If Me.txtToMonth.CalculateValue = 13 Then
                    ' Month-13 flag for the end date, again from the typed month value.
                    .DenpyoDateEndKessanKbn = True
                Else
                    .DenpyoDateEndKessanKbn = False
                End If

                '借方科目（自）の内部ID取得
                .KariKamokuNaibuIDFrom = Me.txtFromKariKamoku.GetKamokuNaibuID()

                '借方補助（自）の内部ID取得
                .KariHojoNaibuIDFrom = Me.txtFromKariKamoku.GetHojoNaibuID()

                '借方科目（至）が使用不可の場合は（自）と同じ値を設定
                If Me.txtToKariKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KariKamokuNaibuIDTo = .KariKamokuNaibuIDFrom
                Else
                    '借方科目（至）の内部ID取得
                    .KariKamokuNaibuIDTo = Me.txtToKariKamoku.GetKamokuNaibuID()
                End If

                '借方補助（至）が使用不可の場合は（自）と同じ値を設定
                If Me.txtToKariKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KariHojoNaibuIDTo = .KariHojoNaibuIDFrom
                Else
                    '借方補助（至）の内部ID取得
                    .KariHojoNaibuIDTo = Me.txtToKariKamoku.GetHojoNaibuID()
                End If

                '借方科目論理区分
                If Me.optOr.Checked Then
                    ' optOr gives "0"; otherwise "1" is sent. For the IDs above, a disabled To
                    ' debit field makes the To values copies of From, so a single account is sent
                    ' as a range from itself to itself.
                    .KariRonriKbn = "0"
                Else
                    ' Every other value in this branch is copied from the properties or fields.
                    ' Disabled To account fields get the From codes and sub-account codes, in the
                    ' same way as the IDs.
                    .KariRonriKbn = "1"
                End If

                '貸方科目（自）取得
                .KashiKamokuNaibuIDFrom = Me.txtFromKashiKamoku.GetKamokuNaibuID()

                '貸方補助（自）の内部ID取得
                .KashiHojoNaibuIDFrom = Me.txtFromKashiKamoku.GetHojoNaibuID()

                '貸方科目（至）が使用不可の場合は（自）と同じ値を設定
                If Me.txtToKashiKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KashiKamokuNaibuIDTo = .KashiKamokuNaibuIDFrom
                Else
                    '貸方科目（至）の内部ID取得
                    .KashiKamokuNaibuIDTo = Me.txtToKashiKamoku.GetKamokuNaibuID()
                End If

                '貸方補助（至）が使用不可の場合は（自）と同じ値を設定
                If Me.txtToKashiKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KashiHojoNaibuIDTo = .KashiHojoNaibuIDFrom
                Else
                    '貸方補助（至）の内部ID取得
                    .KashiHojoNaibuIDTo = Me.txtToKashiKamoku.GetHojoNaibuID()
                End If

                '伝票番号（自）
                .DenpyoNumberFrom = Me.DenpyoNumberFrom

                '伝票番号（至）
                .DenpyoNumberTo = Me.DenpyoNumberTo

                '金額（自）
                .KingakuFrom = Me.KingakuFrom

                '金額（至）
                .KingakuTo = Me.KingakuTo

                '摘要1
                .Tekiyo1 = Me.Tekiyo1

                '摘要2
                .Tekiyo2 = Me.Tekiyo2

                '摘要3
                .Tekiyo3 = Me.Tekiyo3

                '摘要1〜3を範囲指定した場合の論理区分
                .TekiyoRonriKbn = TekiyoRonriKbn

                '部門の貸借区分
                .BumonKariKashiKbn = Me.BumonKariKashiKbn

                '部門内部ID（自）
                .BumonNaibuIDFrom = Me.BumonNaibuIDFrom

                '部門内部ID（至）
                .BumonNaibuIDTo = Me.BumonNaibuIDTo

                '入力区分の貸借区分
                .InputKariKashiKbn = Me.InputKariKashiKbn

                '入力区分の一致区分
                .InputMatchKbn = Me.InputMatchKbn

                '入力区分
                .InputKbn = Me.InputKbn

                '税率区分の貸借区分
                .ZeiritsuKariKashiKbn = Me.ZeiritsuKariKashiKbn

                '税率区分の一致区分
                .ZeiritsuMatchKbn = Me.ZeiritsuMatchKbn

                '税率区分
                .ZeiritsuKbn = Me.ZeiritsuKbn

                '課税区分の貸借区分
                .KazeiKariKashiKbn = Me.KazeiKariKashiKbn

                '課税区分の一致区分
                .KazeiMatchKbn = Me.KazeiMatchKbn

                '課税区分（自）
                .KazeiKbnFrom = Me.KazeiKbnFrom

                '課税区分（至）
                .KazeiKbnTo = Me.KazeiKbnTo

                '請求区分の貸借区分
                .SeikyuKariKashiKbn = Me.SeikyuKariKashiKbn

                '請求区分の一致区分
                .SeikyuMatchKbn = Me.SeikyuMatchKbn

                '請求区分
                .SeikyuKbn = Me.SeikyuKbn

                '税込３万円以上・未満及び１万円以上・未満の伝票検索区分
                .ZeikomiSanmanKbn = Me.ZeikomiSanmanKbn

                '帳簿のみ保存の特例
                .TokureiName = Me.TokureiName

                '確認マーク内部ID
                .KakuninMarkNaibuID = Me.KakuninMarkNaibuID

                '付箋色区分
                .FusenColorKbn = Me.FusenColorKbn

                '付箋文字内容
                .FusenText = Me.FusenText

                '内部取引区分
                .NaibuTorihikiKbn = Me.NaibuTorihikiKbn

                '削除仕訳区分
                .DeleteKbn = Me.DeleteKbn

                '貸方科目（自）の科目コードを保持
                .KashiKamokuCodeFrom = Me.txtFromKashiKamoku.KamokuCode

                '貸方科目（自）の補助コードを保持
                .KashiHojoCodeFrom = Me.txtFromKashiKamoku.HojoCode

                '部門コード（自）
                .BumonCodeFrom = Me.BumonCodeFrom

                '貸方科目（至）
                If Me.txtToKashiKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KashiKamokuCodeTo = .KashiKamokuCodeFrom
                Else
                    '貸方科目終了の科目コードを保持
                    .KashiKamokuCodeTo = Me.txtToKashiKamoku.KamokuCode
                End If

                '貸方科目（至）の補助コードを保持
                If Me.txtToKashiKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KashiHojoCodeTo = .KashiHojoCodeFrom
                Else
                    '貸方科目終了の補助コードを保持
                    .KashiHojoCodeTo = Me.txtToKashiKamoku.HojoCode
                End If

                '部門コード（至）
                .BumonCodeTo = Me.BumonCodeTo

                '借方科目（自）の科目コードを保持
                .KariKamokuCodeFrom = Me.txtFromKariKamoku.KamokuCode

                '借方科目（自）の補助コードを保持
                .KariHojoCodeFrom = Me.txtFromKariKamoku.HojoCode

                '借方科目（至）
                If Me.txtToKariKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KariKamokuCodeTo = .KariKamokuCodeFrom
                Else
                    '借方科目終了の科目コードを保持
                    .KariKamokuCodeTo = Me.txtToKariKamoku.KamokuCode
                End If

                '借方科目（至）の補助コードを保持
                If Me.txtToKariKamoku.Enabled = False Then
                    '科目（自）のデータを設定
                    .KariHojoCodeTo = .KariHojoCodeFrom
                Else
                    '借方科目終了の補助コードを保持
                    .KariHojoCodeTo = Me.txtToKariKamoku.HojoCode
                End If

            Else
                '入力データがない場合のデフォルト検索データ取得
                '日付(自)を設定
                .DenpyoDateStr = Me.SearchDate(kiKbn, fromMonth, "0")

                '処理期首の場合を調べるための文字列
                'この文字列を利用して月指定値を求める
                Dim TsukisuFrom As Integer = 0
                ' The From date already came from SearchDate's KikanFrom. Here the same row is
                ' looked up again for its Tsukisu column. CStr on the enum gives its number, so
                ' period type 2 and month 4 produce the filter "KiKbn = 2 AND Tsuki = 4".
                Dim Nebiki1 As String = "KiKbn = " & CStr(kiKbn) & " AND Tsuki = " & CStr(fromMonth)
                '月指定値を月指定値拡張情報から取得
                Dim row1() As DataRow = Me.tsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(Nebiki1)
                ' Only the first matching row is read. With no row, TsukisuFrom stays 0 and the
                ' start flag becomes False.
                If row1.Length <> 0 Then
                    ' A Tsukisu of 13 in this row sets the start month-13 flag below.
                    TsukisuFrom = NullReplace.NInt(row1(0).Item("Tsukisu"))
                End If

                '月指定値が13月の場合
                If TsukisuFrom = 13 Then
                    '入力データが有る場合の検索データ取得(自)
                    '****************************************************************************
                    '　処理期首がある場合の月指定値の文字入力型で対応（プロパティ戻り値追加）
                    '****************************************************************************
                    .DenpyoDateStrKessanKbn = True

                Else
                    ' Any Tsukisu other than 13, including 0 when no row matched, clears the flag.
                    .DenpyoDateStrKessanKbn = False

                End If

                '期間の終了月を設定
                TsukisuFrom = 0
                ' TsukisuFrom is reset before it is reused for the end month, so a 13 from the
                ' start lookup cannot set the end flag when the end lookup finds no row.
                .DenpyoDateEnd = Me.SearchDate(kiKbn, toMonth, "1")
                ' The end lookup uses the same filter shape, built from toMonth instead of
                ' fromMonth.
                Dim Nebiki2 As String = "KiKbn = " & CStr(kiKbn) & " AND Tsuki = " & CStr(toMonth)
                '月指定値を月指定値拡張情報から取得
                Dim row2() As DataRow = Me.tsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(Nebiki2)
                ' As for the start, only the first row counts, and no row leaves the value at 0.
                If row2.Length <> 0 Then
                    ' The end month-13 flag depends on this row's Tsukisu value alone.
                    TsukisuFrom = NullReplace.NInt(row2(0).Item("Tsukisu"))
                End If

                '月指定値が13月の場合
                If TsukisuFrom = 13 Then
                    '****************************************************************************
                    '　処理期首がある場合の月指定値の文字入力型で対応（プロパティ戻り値追加）
                    '****************************************************************************
                    .DenpyoDateEndKessanKbn = True
                Else
                    ' After the two flags, every remaining condition is reset: IDs and class
                    ' bounds to -1, numbers to 0, texts to empty, and selectors mostly to "0".
                    .DenpyoDateEndKessanKbn = False
                End If

                '借方扉科目の設定値をプロパティに設定
                .KariKamokuNaibuIDFrom = -1

                '借方補助の設定値をプロパティに設定
                .KariHojoNaibuIDFrom = -1

                '借方扉科目の設定値をプロパティに設定
                .KariKamokuNaibuIDTo = -1

                '借方補助の設定値をプロパティに設定
                .KariHojoNaibuIDTo = -1

                'パラメータの初期化
                .KariRonriKbn = "0"

                '貸方扉科目の設定値をプロパティに設定
                .KashiKamokuNaibuIDFrom = -1

                '貸方補助の設定値をプロパティに設定
                .KashiHojoNaibuIDFrom = -1

                '貸方扉科目の設定値をプロパティに設定
                .KashiKamokuNaibuIDTo = -1

                '貸方補助の設定値をプロパティに設定
                .KashiHojoNaibuIDTo = -1

                '初期値が0の場合は特に画面に入力していないもの
                '画面に入力していないもの
                .DenpyoNumberFrom = 0

                '画面に入力していないもの
                .DenpyoNumberTo = 0

                '画面に入力していないもの
                .KingakuFrom = Nothing

                '画面に入力していないもの
                .KingakuTo = Nothing

                '画面に入力していないもの
                .Tekiyo1 = ""

                '画面に入力していないもの
                .Tekiyo2 = ""

                '画面に入力していないもの
                .Tekiyo3 = ""

                '画面に入力していないもの
                .TekiyoRonriKbn = "0"

                '画面に入力していないもの
                .BumonKariKashiKbn = "0"

                '画面に入力していないもの
                .BumonNaibuIDFrom = -1

                '画面に入力していないもの
                .BumonNaibuIDTo = -1

                '画面に入力していないもの
                .InputKariKashiKbn = "0"

                '画面に入力していないもの
                .InputMatchKbn = "0"

                '画面に入力していないもの
                .InputKbn = ""

                '画面に入力していないもの
                .ZeiritsuKariKashiKbn = "0"

                '画面に入力していないもの
                .ZeiritsuMatchKbn = "0"

                '画面に入力していないもの
                .ZeiritsuKbn = ""

                '画面に入力していないもの
                .KazeiKariKashiKbn = "0"

                '画面に入力していないもの
                .KazeiMatchKbn = "0"

                '画面に入力していないもの
                .KazeiKbnFrom = -1

                '画面に入力していないもの
                .KazeiKbnTo = -1

                '画面に入力していないもの
                .SeikyuKariKashiKbn = "0"

                '画面に入力していないもの
                .SeikyuMatchKbn = "0"

                '画面に入力していないもの
                .SeikyuKbn = ""

                '画面に入力していないもの
                .ZeikomiSanmanKbn = 0

                '画面に入力していないもの
                .TokureiName = String.Empty

                '画面に入力していないもの
                .KakuninMarkNaibuID = 0

                '画面に入力していないもの
                .FusenColorKbn = ClipNoteColorType.NoColor

                '画面に入力していないもの
                .FusenText = ""

                '画面に入力していないもの
                .NaibuTorihikiKbn = "0"

                '画面に入力していないもの
                .DeleteKbn = "1"

                '貸方科目（自）の科目コードを保持
                .KashiKamokuCodeFrom = 0

                '貸方科目（自）の補助コードを保持
                .KashiHojoCodeFrom = ""

                '部門コード（自）
                .BumonCodeFrom = ""

                '貸方科目（至）の科目コードを保持
                .KashiKamokuCodeTo = 0

                '貸方科目（至）の補助コードを保持
                .KashiHojoCodeTo = ""

                '部門コード（至）
                .BumonCodeTo = ""

                '借方科目（自）の科目コードを保持
                .KariKamokuCodeFrom = 0

                '借方科目（自）の補助コードを保持
                .KariHojoCodeFrom = ""

                '借方科目（至）の科目コードを保持
                .KariKamokuCodeTo = 0

                '借方科目（至）の補助コードを保持
                .KariHojoCodeTo = ""

            End If

        End With

        ' Returns the field itself, not a new object, so a caller that keeps the reference sees
        ' the values of later calls.
        Return Me.myZaiSlipSearchData
    End Function

#End Region

#Region "方向キー処理対応"
    ''' <summary>
    ''' Forwards a page-scroll request to whichever account field has focus, matched by control
    ''' name. When nothing is active, or focus is on a date field or an option, nothing happens.
    ''' </summary>
    Public Sub PageScroll(ByVal GuideScroll As Boolean)
        If Me.ActiveControl Is Nothing Then
            Exit Sub
        End If

        Dim tag As String

        ' ActiveControl here is this user control's focused child, so the comparison is between
        ' direct children.
        tag = Me.ActiveControl.Name
        If tag = txtFromKariKamoku.Name Then
            Me.txtFromKariKamoku.PageScroll(GuideScroll)
        ElseIf tag = txtToKariKamoku.Name Then
            Me.txtToKariKamoku.PageScroll(GuideScroll)
        ElseIf tag = txtFromKashiKamoku.Name Then
            Me.txtFromKashiKamoku.PageScroll(GuideScroll)
        ElseIf tag = txtToKashiKamoku.Name Then
            Me.txtToKashiKamoku.PageScroll(GuideScroll)
        End If
    End Sub

#End Region

#Region " 伝票検索ボタン押下時の処理 "

    ''' <summary>
    ''' Keeps the condition panel enabled exactly when optSearch is checked. It runs only on
    ''' optNonSearch's change event and reads optSearch's state at that moment.
    ''' </summary>
    Private Sub optNonSearch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNonSearch.CheckedChanged
        Me.pnlSearchInfo.Enabled = Me.optSearch.Checked
    End Sub

    ''' <summary>
    ''' Shift+Enter on either option moves focus backward out of this whole control, in the form's
    ''' tab order with wrapping. Setting Handled stops the key from being processed further.
    ''' </summary>
    Private Sub optSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles optSearch.KeyDown, optNonSearch.KeyDown
        If e.KeyCode = Keys.Enter And e.Modifiers = Keys.Shift Then
            Me.FindForm().SelectNextControl(Me, False, True, True, True)
            e.Handled = True
        End If
    End Sub

#End Region

#Region " 検索条件設定画面の元データへのバインド処理 "

    ''' <summary>
    ''' Leaving the empty To month with the exit key valued 3 copies the From month into it, so a
    ''' one-month range needs the month typed only once.
    ''' </summary>
    Private Sub txtToMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToMonth.KeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtToMonth.Value Is Nothing Then
            Me.txtToMonth.Value = Me.txtFromMonth.Value
        End If
    End Sub

    ''' <summary>
    ''' Same copy for the To day, taking the From day's value.
    ''' </summary>
    Private Sub txtToDay_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToDay.KeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtToDay.Value Is Nothing Then
            Me.txtToDay.Value = Me.txtFromDay.Value
        End If
    End Sub


    ''' <summary>
    ''' Leaving an empty From debit account with the same exit key resets the To debit ID to -1,
    ''' clears both error marks, and sends focus straight to the From credit account field.
    ''' </summary>
    Private Sub txtFromKariKamoku_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromKariKamoku.KamokuKeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtFromKariKamoku.KamokuCode = -1 Then
            Me.txtToKariKamoku.SetKamokuNaibuIDDBValue(-1)
            Me.txtFromKariKamoku.ClearError()
            Me.txtToKariKamoku.ClearError()

            Me.txtFromKashiKamoku.Focus()


        End If
    End Sub

    ''' <summary>
    ''' Leaving an empty To debit account copies the From internal ID into it. If From is empty as
    ''' well, the To field gets whatever ID From reports.
    ''' </summary>
    Private Sub txtToKariKamoku_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToKariKamoku.KamokuKeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtToKariKamoku.KamokuCode = -1 Then
            Me.txtToKariKamoku.SetKamokuNaibuIDDBValue(Me.txtFromKariKamoku.GetKamokuNaibuID())
        End If
    End Sub

    ''' <summary>
    ''' An empty To sub-account is filled from From only when both ends carry the same account code.
    ''' With different codes it stays empty.
    ''' </summary>
    Private Sub txtToKariKamoku_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToKariKamoku.HojoKeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtToKariKamoku.HojoCode = "" AndAlso Me.txtFromKariKamoku.KamokuCode = Me.txtToKariKamoku.KamokuCode Then
            Me.txtToKariKamoku.HojoCode = Me.txtFromKariKamoku.HojoCode
        End If
    End Sub

    ''' <summary>
    ''' Credit counterpart of the From debit rule. Here focus goes to the detailed-search button.
    ''' </summary>
    Private Sub txtFromKashiKamoku_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromKashiKamoku.KamokuKeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtFromKashiKamoku.KamokuCode = -1 Then
            Me.txtToKashiKamoku.SetKamokuNaibuIDDBValue(-1)
            Me.txtFromKashiKamoku.ClearError()
            Me.txtToKashiKamoku.ClearError()

            Me.btnDetailedSearch.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Credit counterpart of the To debit copy rule.
    ''' </summary>
    Private Sub txtToKashiKamoku_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToKashiKamoku.KamokuKeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtToKashiKamoku.KamokuCode = -1 Then
            Me.txtToKashiKamoku.SetKamokuNaibuIDDBValue(Me.txtFromKashiKamoku.GetKamokuNaibuID())
        End If
    End Sub

    ''' <summary>
    ''' Credit counterpart of the sub-account copy rule, again requiring matching account codes.
    ''' </summary>
    Private Sub txtToKashiKamoku_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToKashiKamoku.HojoKeyExit
        If e.Key = CType(3, ExitKeys) AndAlso Me.txtToKashiKamoku.HojoCode = "" AndAlso Me.txtFromKashiKamoku.KamokuCode = Me.txtToKashiKamoku.KamokuCode Then
            Me.txtToKashiKamoku.HojoCode = Me.txtFromKashiKamoku.HojoCode
        End If
    End Sub

    ''' <summary>
    ''' Enter without Shift on the Or option copies the debit range into any empty credit fields, so
    ''' an Or search over the same account needs it typed only once.
    ''' </summary>
    Private Sub optOr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles optOr.KeyDown
        If e.KeyCode = Keys.Enter And Not e.Shift Then
            '開始科目（貸方）が初期値で、開始科目（借方）が初期値以外の場合
            '開始科目（貸方）に開始科目（借方）の値を入れる
            If Me.txtFromKashiKamoku.KamokuCode = -1 AndAlso Me.txtFromKariKamoku.KamokuCode <> -1 Then
                ' The debit code is copied only when the credit From account is empty (-1) and the
                ' debit From account is filled.
                Me.txtFromKashiKamoku.KamokuCode = Me.txtFromKariKamoku.KamokuCode
            End If
            '開始科目（貸方）の補助が空白で、開始科目（借方）の科目が開始科目（貸方）の科目と一致している場合
            If Me.txtFromKashiKamoku.HojoCode = "" AndAlso Me.txtFromKariKamoku.KamokuCode = Me.txtFromKashiKamoku.KamokuCode Then
                ' The sub-account is copied only when the credit From sub-account is empty and the
                ' two account codes now match.
                Me.txtFromKashiKamoku.HojoCode = Me.txtFromKariKamoku.HojoCode
                ' The To credit field is enabled only when the From debit sub-account internal ID
                ' is not 0. This matches the rule the Leave handlers apply to each range.
                Me.txtToKashiKamoku.Enabled = Not (Me.txtFromKariKamoku.GetHojoNaibuID() = 0)
            End If
            '終了科目（貸方）が初期値で、終了科目（借方）が初期値以外の場合
            '終了科目（貸方）に終了科目（借方）の値を入れる
            If Me.txtToKashiKamoku.KamokuCode = -1 AndAlso Me.txtToKariKamoku.KamokuCode <> -1 AndAlso Me.txtToKariKamoku.Enabled = True AndAlso Me.txtToKashiKamoku.Enabled = True Then
                ' The To side is copied only when both To fields are enabled, so a To field
                ' disabled by a 0 sub-account ID is never filled here.
                Me.txtToKashiKamoku.KamokuCode = Me.txtToKariKamoku.KamokuCode
            End If
            '終了科目（貸方）の補助が空白で、終了科目（借方）の科目が終了科目（貸方）の科目と一致している場合
            If Me.txtToKashiKamoku.HojoCode = "" AndAlso Me.txtToKariKamoku.Enabled = True AndAlso Me.txtToKashiKamoku.Enabled = True AndAlso Me.txtToKariKamoku.KamokuCode = Me.txtToKashiKamoku.KamokuCode Then
                ' To sub-account copy under the same enabled-field and matching-code conditions.
                Me.txtToKashiKamoku.HojoCode = Me.txtToKariKamoku.HojoCode
            End If
        End If

    End Sub


#End Region

#Region " 子コントロールのEnter/Leave処理 "

    ''' <summary>
    ''' Each child's Enter and Leave handler passes the original sender and arguments on to the host
    ''' through ChildEnter or ChildLeave. The option buttons pass hasGuide False.
    ''' </summary>
    Private Sub optNonSearch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNonSearch.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub optNonSearch_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNonSearch.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

    Private Sub optSearch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSearch.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub optSearch_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSearch.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

    ''' <summary>
    ''' Date fields pass hasGuide False.
    ''' </summary>
    Private Sub txtFromMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromMonth.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub txtFromMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromMonth.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub


    Private Sub txtFromDay_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromDay.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub txtFromDay_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromDay.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

    Private Sub txtToMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToMonth.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub txtToMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToMonth.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

    Private Sub txtToDay_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToDay.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub txtToDay_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToDay.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

    ''' <summary>
    ''' Account fields pass hasGuide True.
    ''' </summary>
    Private Sub txtFromKariKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromKariKamoku.Enter
        RaiseEvent ChildEnter(sender, e, True)
    End Sub

    ''' <summary>
    ''' When the From debit sub-account internal ID is 0, the To debit field is disabled and its IDs
    ''' are reset to -1, so HasErrorData skips the To side and GetSearchData copies From into it.
    ''' Otherwise, a disabled To field is enabled again.
    ''' </summary>
    Private Sub txtFromKariKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromKariKamoku.Leave
        If Me.txtFromKariKamoku.GetHojoNaibuID() = 0 Then
            If Me.txtToKariKamoku.Enabled = True Then
                Me.txtToKariKamoku.Enabled = False

                Me.txtToKariKamoku.SetKamokuNaibuIDDBValue(-1)
                Me.txtToKariKamoku.SetHojoNaibuIDDBValue(-1)
                ' If focus has already moved into the field just disabled, it is pushed forward so
                ' it does not stay on a disabled control.
                If Me.ActiveControl Is Me.txtToKariKamoku Then
                    Me.SelectNextControl(Me.txtToKariKamoku, True, True, True, True)
                End If

            End If
        Else
            If Me.txtToKariKamoku.Enabled = False Then
                Me.txtToKariKamoku.Enabled = True
                ' After re-enabling, focus moves forward from the From field only when an account
                ' is actually chosen, meaning its internal ID is not -1.
                If Me.txtFromKariKamoku.GetKamokuNaibuID() <> -1 Then
                    Me.SelectNextControl(Me.txtFromKariKamoku, True, True, True, True)
                End If
            End If
        End If
        ' ChildLeave is raised after the enable and focus changes, so the host sees the updated
        ' state.
        RaiseEvent ChildLeave(sender, e, True)
    End Sub

    Private Sub txtToKariKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToKariKamoku.Enter
        RaiseEvent ChildEnter(sender, e, True)
    End Sub

    Private Sub txtToKariKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToKariKamoku.Leave
        RaiseEvent ChildLeave(sender, e, True)
    End Sub

    Private Sub optOr_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOr.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub optOr_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOr.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

    Private Sub optAnd_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAnd.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub optAnd_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAnd.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

    Private Sub txtFromKashiKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromKashiKamoku.Enter
        RaiseEvent ChildEnter(sender, e, True)
    End Sub


    ''' <summary>
    ''' Same enable/disable rule for the credit range, using the credit From sub-account internal
    ''' ID.
    ''' </summary>
    Private Sub txtFromKashiKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromKashiKamoku.Leave
        If Me.txtFromKashiKamoku.GetHojoNaibuID() = 0 Then
            If Me.txtToKashiKamoku.Enabled = True Then
                Me.txtToKashiKamoku.Enabled = False
                Me.txtToKashiKamoku.SetKamokuNaibuIDDBValue(-1)
                Me.txtToKashiKamoku.SetHojoNaibuIDDBValue(-1)

                If Me.ActiveControl Is Me.txtToKashiKamoku Then
                    Me.SelectNextControl(Me.txtToKashiKamoku, True, True, True, True)
                End If
            End If
        Else
            If Me.txtToKashiKamoku.Enabled = False Then
                Me.txtToKashiKamoku.Enabled = True
                If Me.txtFromKashiKamoku.GetKamokuNaibuID() <> -1 Then
                    ' Focus moves forward only when a credit From account is chosen, as on the
                    ' debit side.
                    Me.SelectNextControl(Me.txtFromKashiKamoku, True, True, True, True)
                End If
            End If
        End If
        ' Raised after the credit enable and focus changes, as on the debit side.
        RaiseEvent ChildLeave(sender, e, True)
    End Sub

    ''' <summary>
    ''' Choosing an entry from the account guide moves focus forward from the field, just as leaving
    ''' the field after typing would.
    ''' </summary>
    Private Sub txtFromKariKamoku_GuideSelected() Handles txtFromKariKamoku.GuideSelected
        '科目ガイドから呼ばれた場合は、次のコントロールにフォーカスを移す
        Me.SelectNextControl(Me.txtFromKariKamoku, True, True, True, True)
    End Sub

    ''' <summary>
    ''' Same focus step after a guide choice on the credit From field.
    ''' </summary>
    Private Sub txtFromKashiKamoku_GuideSelected() Handles txtFromKashiKamoku.GuideSelected
        '科目ガイドから呼ばれた場合は、次のコントロールにフォーカスを移す
        Me.SelectNextControl(Me.txtFromKashiKamoku, True, True, True, True)
    End Sub

    Private Sub txtToKashiKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToKashiKamoku.Enter
        RaiseEvent ChildEnter(sender, e, True)
    End Sub

    Private Sub txtToKashiKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToKashiKamoku.Leave
        RaiseEvent ChildLeave(sender, e, True)
    End Sub

    ''' <summary>
    ''' Same focus step for the To debit field.
    ''' </summary>
    Private Sub txtToKariKamoku_GuideSelected() Handles txtToKariKamoku.GuideSelected
        '科目ガイドから呼ばれた場合は、次のコントロールにフォーカスを移す
        Me.SelectNextControl(Me.txtToKariKamoku, True, True, True, True)
    End Sub

    ''' <summary>
    ''' Same focus step for the To credit field.
    ''' </summary>
    Private Sub txtToKashiKamoku_GuideSelected() Handles txtToKashiKamoku.GuideSelected
        '科目ガイドから呼ばれた場合は、次のコントロールにフォーカスを移す
        Me.SelectNextControl(Me.txtToKashiKamoku, True, True, True, True)
    End Sub

    ''' <summary>
    ''' The detailed-search button passes hasGuide False.
    ''' </summary>
    Private Sub btnDetailedSearch_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDetailedSearch.Enter
        RaiseEvent ChildEnter(sender, e, False)
    End Sub

    Private Sub btnDetailedSearch_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDetailedSearch.Leave
        RaiseEvent ChildLeave(sender, e, False)
    End Sub

#End Region

#Region " カスタム検索ボタンイベント "

    ''' <summary>
    ''' Opens the detailed-search dialog modally through FormController, handing it this control and
    ''' _TargetDate, which is MinValue if SetDefaultToMonth never found a row. DirectCast throws if
    ''' the parent form is not a FormBase, and Using disposes the dialog once ShowDialog returns.
    ''' </summary>
    Private Sub btnCustomSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetailedSearch.Click
        '詳細検索画面を起動
        Dim baseForm As FormBase = DirectCast(Me.ParentForm, FormBase)
        Using frmDetailedSearch As New frmZaiFwDetailedSlipSearch
            frmDetailedSearch.SlipSearch = Me
            frmDetailedSearch.TargetDate = _TargetDate
            FormController.Instance.ShowDialog(frmDetailedSearch, baseForm, Nothing)
        End Using
    End Sub

#End Region

#Region " Privateメソッド "

    '------------------------------------------------------------------------------
    ' 【メソッド】SearchDate
    '
    '・処理概要  : 日付取得
    '
    '・引数      : Month[In]：月
    '・戻り値    : 日付
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private Function SearchDate(ByVal kiKbn As ZaiFwConst.KiKbn, ByVal Month As Integer, ByVal kbn As String) As DateTime
        ' Reloads the expansion table for kiKbn, replacing tsukisuExpansionData, and selects rows
        ' by period type and month. It returns the first row's KikanFrom when kbn is "0", and
        ' KikanTo for any other kbn.
        If kiKbn = ZaiFwConst.KiKbn.Kbn_None Then
            Throw New Exception("期区分の設定が間違っています。")
        End If

        Me.tsukisuExpansionData = TsukisuCalcLogicGW.GetTsukiInfoEx(Me.UserContext, kiKbn)

        'フィルタ文字列作成
        Dim filterSTR As String
        ' Starts as the default DateTime and is overwritten on the only path that returns it.
        Dim SearchDateValue As New Date
        If kbn = "0" Then
            ' The filter has the same shape for start and end lookups, e.g. "KiKbn = 2 AND Tsuki =
            ' 13" for month 13.
            filterSTR = "KiKbn = " & CStr(kiKbn) & " AND Tsuki = " & Month
        Else
            filterSTR = "KiKbn = " & CStr(kiKbn) & " AND Tsuki = " & Month
        End If

        '検索条件設定データテーブルからデータ抽出
        Dim row() As DataRow = Me.tsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(filterSTR)
        ' No matching row returns 1 January 1900, the not-found marker that both SetDefault
        ' methods test for.
        If row.Length = 0 Then
            Return New Date(1900, 1, 1)
        End If

        If kbn = "0" Then
            ' The cell goes through ToString and then CDate, so it is parsed under the current
            ' culture's date rules.
            SearchDateValue = CDate(row(0).Item("KikanFrom").ToString)
        Else
            SearchDateValue = CDate(row(0).Item("KikanTo").ToString)
        End If

        Return SearchDateValue
    End Function

    '------------------------------------------------------------------------------
    ' 【メソッド】GetTsukisu
    '
    '・処理概要  : 月指定値取得
    '
    '・引数      : CheckMonth[In]：月
    '            : CheckDay[In]：日
    '・戻り値    : 月指定値
    '
    '・備考      : 
    '
    '------------------------------------------------------------------------------
    Private Function GetTsukisu(ByVal kiKbn As ZaiFwConst.KiKbn, ByVal CheckMonth As Integer, ByVal CheckDay As Integer) As Integer
        ' Thin wrapper over ConvertGappiToTsukisu with the usual Kbn_None guard. HasErrorData
        ' treats a 0 result from the same gateway call as an invalid date.
        If kiKbn = ZaiFwConst.KiKbn.Kbn_None Then
            Throw New Exception("期区分の設定が間違っています。")
        End If

        ' 指定された期区分、月日のもとに月指定値を求める
        Dim kiTsukisu As Integer = TsukisuCalcLogicGW.ConvertGappiToTsukisu(Me.UserContext, kiKbn, CheckMonth, CheckDay)

        Return kiTsukisu
    End Function

#End Region

End Class
