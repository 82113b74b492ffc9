' Stores one search request for journal entries as plain properties over private backing fields
' and fills them in one of three ways. ConvertSlipSearchData reads a slip-search form object field
' by field, copying most values and turning the form's sentinel codes into the codes this class
' uses. The two InitSearchData overloads write fixed defaults to every filter; one takes the date
' range from the form and the other keeps the dates already held. Some conversion branches write
' nothing for codes they don't recognise, so calling an InitSearchData first gives those fields a
' known starting value.
Imports Jalnorex.Ixvorio.Framework.Data
''' <summary>
''' Holds journal-entry search conditions in the search format. Empty or unset filters are marked
''' differently from field to field: 0 or -1 for numeric fields, and String.Empty or "0" for string
''' fields. The conversion and the two reset methods do not always use the same marker for the same
''' field.
''' </summary>
Public Class ZaiFw2SearchJyokenData
    Inherits ResultData

    ' Backing field declarations for class properties
    Private m_DenpyoDateYearFrom As Integer
    ''' <summary>
    ''' Holds the start date's month, or 13 when ConvertSlipSearchData sees the form's settlement
    ''' flag. InitSearchData(slipSearchData) copies the month directly and so never writes 13.
    ''' </summary>
    Private m_DenpyoDateMonthFrom As Integer
    Private m_DenpyoDateDayFrom As Integer
    Private m_DenpyoDateYearTo As Integer
    Private m_DenpyoDateMonthTo As Integer
    Private m_DenpyoDateDayTo As Integer
    ''' <summary>
    ''' After conversion, a missing lower debit account is -1, while either reset leaves 0, so code
    ''' reading this field can meet both values for the same meaning.
    ''' </summary>
    Private m_KariKamokuCodeFrom As Integer
    ''' <summary>
    ''' Copied as given by conversion, so it holds Nothing when the form's value is Nothing. Both
    ''' resets write String.Empty instead.
    ''' </summary>
    Private m_KariHojoCodeFrom As String
    Private m_KariKamokuCodeTo As Integer
    Private m_KariHojoCodeTo As String
    ''' <summary>
    ''' Conversion copies this selector without the empty-to-"0" mapping that TekiyoRonriKbn gets,
    ''' so an empty form value stays empty here.
    ''' </summary>
    Private m_KariRonriKbn As String
    Private m_KashiKamokuCodeFrom As Integer
    Private m_KashiHojoCodeFrom As String
    Private m_KashiKamokuCodeTo As Integer
    Private m_KashiHojoCodeTo As String
    ''' <summary>
    ''' Conversion copies this unchanged from the form. Both resets write "0".
    ''' </summary>
    Private m_KessanShiwakeKbn As String
    ''' <summary>
    ''' Slip number bounds get no sentinel mapping, so a form value of 0 stays 0. That matches the
    ''' reset value, unlike the account codes.
    ''' </summary>
    Private m_DenpyoNumberFrom As Integer
    Private m_DenpyoNumberTo As Integer
    ''' <summary>
    ''' The amount bounds are typed Object so that Nothing can mean "no bound". Both reset methods
    ''' set them to Nothing, and ConvertSlipSearchData copies them without conversion.
    ''' </summary>
    Private m_KingakuFrom As Object
    Private m_KingakuTo As Object
    ''' <summary>
    ''' Tekiyo1 to Tekiyo3 are copied from the form with no trimming or empty mapping. Both resets
    ''' write String.Empty.
    ''' </summary>
    Private m_Tekiyo1 As String
    Private m_Tekiyo2 As String
    Private m_Tekiyo3 As String
    ''' <summary>
    ''' Conversion and both resets all produce "0" when no selector is given, so this field has a
    ''' single default however it was last written.
    ''' </summary>
    Private m_TekiyoRonriKbn As String
    ''' <summary>
    ''' The department side selector and both department bounds are copied unchanged. The resets
    ''' write "0" here and String.Empty for the bounds.
    ''' </summary>
    Private m_BumonKariKashiKbn As String
    Private m_BumonCodeFrom As String
    Private m_BumonCodeTo As String
    ''' <summary>
    ''' The Input, Zeiritsu, Kazei and Seikyu groups each have a KariKashiKbn and MatchKbn pair.
    ''' Conversion copies the pair unchanged and the resets write "0" to both.
    ''' </summary>
    Private m_InputKariKashiKbn As String
    Private m_InputMatchKbn As String
    ''' <summary>
    ''' After conversion this holds String.Empty, "0", "1" or "2". An unrecognised form code leaves
    ''' whatever an earlier call wrote.
    ''' </summary>
    Private m_InputKbn As String
    Private m_ZeiritsuKariKashiKbn As String
    Private m_ZeiritsuMatchKbn As String
    ''' <summary>
    ''' String.Empty means no tax-rate filter, whether it came from a form value of "-1" or from a
    ''' reset.
    ''' </summary>
    Private m_ZeiritsuKbn As String
    Private m_KazeiKariKashiKbn As String
    Private m_KazeiMatchKbn As String
    ''' <summary>
    ''' The tax-category bounds are Integers with a reset value of -1, not 0. A form value of 0 is
    ''' copied as 0, so 0 is a real bound here.
    ''' </summary>
    Private m_KazeiKbnFrom As Integer
    Private m_KazeiKbnTo As Integer
    Private m_SeikyuKariKashiKbn As String
    Private m_SeikyuMatchKbn As String
    ''' <summary>
    ''' Conversion copies this as is, with no sentinel mapping. The resets write String.Empty.
    ''' </summary>
    Private m_SeikyuKbn As String
    ''' <summary>
    ''' This Integer code is copied unchanged by conversion and reset to 0.
    ''' </summary>
    Private m_ZeikomiSanmanKbn As Integer
    ''' <summary>
    ''' 0 means no check-mark filter. A form value of -1 becomes 0, and any other value, 0 included,
    ''' is copied.
    ''' </summary>
    Private m_KakuninMarkNaibuID As Integer
    ''' <summary>
    ''' After conversion this holds String.Empty for all colours, "8" for no colour, or "0" to "3"
    ''' for one colour. Any other form colour leaves the previous value.
    ''' </summary>
    Private m_FusenColorKbn As String
    Private m_FusenText As String
    ''' <summary>
    ''' Conversion maps both empty and "3" to "0", so "0" here doesn't show which of the two form
    ''' values produced it.
    ''' </summary>
    Private m_NaibuTorihikiKbn As String
    ''' <summary>
    ''' Conversion yields only "0", "1" or "2". An empty form value gives "1", but the resets write
    ''' "0", so an empty form and a reset leave different values here.
    ''' </summary>
    Private m_DeleteKbn As String
    ''' <summary>
    ''' Every writer in this class sets "0", so after any of the three methods the sort code is "0"
    ''' unless a caller sets the property itself.
    ''' </summary>
    Private m_SortNumberKbn As String
    ''' <summary>
    ''' This flag and ImportShiwake are reset only by InitSearchData. ConvertSlipSearchData leaves
    ''' both of them at their previous values.
    ''' </summary>
    Private m_SearchJyokenKbn As Boolean
    ''' <summary>
    ''' Every property here only reads or writes its backing field with no checks. Sentinel mapping
    ''' happens only in ConvertSlipSearchData, so callers that set properties directly must use the
    ''' same markers.
    ''' </summary>
    Public Property DenpyoDateYearFrom As Integer
        Get
            Return Me.m_DenpyoDateYearFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoDateYearFrom = Value
        End Set
    End Property

    Public Property DenpyoDateMonthFrom As Integer
        Get
            Return Me.m_DenpyoDateMonthFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoDateMonthFrom = Value
        End Set
    End Property

    Public Property DenpyoDateDayFrom As Integer
        Get
            Return Me.m_DenpyoDateDayFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoDateDayFrom = Value
        End Set
    End Property

    Public Property DenpyoDateYearTo As Integer
        Get
            Return Me.m_DenpyoDateYearTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoDateYearTo = Value
        End Set
    End Property

    Public Property DenpyoDateMonthTo As Integer
        Get
            Return Me.m_DenpyoDateMonthTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoDateMonthTo = Value
        End Set
    End Property

    Public Property DenpyoDateDayTo As Integer
        Get
            Return Me.m_DenpyoDateDayTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoDateDayTo = Value
        End Set
    End Property

    Public Property KariKamokuCodeFrom As Integer
        Get
            Return Me.m_KariKamokuCodeFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_KariKamokuCodeFrom = Value
        End Set
    End Property

    Public Property KariHojoCodeFrom As String
        Get
            Return Me.m_KariHojoCodeFrom
        End Get
        Set(ByVal Value As String)
            Me.m_KariHojoCodeFrom = Value
        End Set
    End Property

    Public Property KariKamokuCodeTo As Integer
        Get
            Return Me.m_KariKamokuCodeTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_KariKamokuCodeTo = Value
        End Set
    End Property

    Public Property KariHojoCodeTo As String
        Get
            Return Me.m_KariHojoCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_KariHojoCodeTo = Value
        End Set
    End Property

    Public Property KariRonriKbn As String
        Get
            Return Me.m_KariRonriKbn
        End Get
        Set(ByVal Value As String)
            Me.m_KariRonriKbn = Value
        End Set
    End Property

    Public Property KashiKamokuCodeFrom As Integer
        Get
            Return Me.m_KashiKamokuCodeFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_KashiKamokuCodeFrom = Value
        End Set
    End Property

    Public Property KashiHojoCodeFrom As String
        Get
            Return Me.m_KashiHojoCodeFrom
        End Get
        Set(ByVal Value As String)
            Me.m_KashiHojoCodeFrom = Value
        End Set
    End Property

    Public Property KashiKamokuCodeTo As Integer
        Get
            Return Me.m_KashiKamokuCodeTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_KashiKamokuCodeTo = Value
        End Set
    End Property

    Public Property KashiHojoCodeTo As String
        Get
            Return Me.m_KashiHojoCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_KashiHojoCodeTo = Value
        End Set
    End Property

    Public Property KessanShiwakeKbn As String
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As String)
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property

    Public Property DenpyoNumberFrom As Integer
        Get
            Return Me.m_DenpyoNumberFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoNumberFrom = Value
        End Set
    End Property

    Public Property DenpyoNumberTo As Integer
        Get
            Return Me.m_DenpyoNumberTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_DenpyoNumberTo = Value
        End Set
    End Property

    ''' <summary>
    ''' Typed Object, so any value or Nothing is accepted. No numeric check is made here.
    ''' </summary>
    Public Property KingakuFrom As Object
        Get
            Return Me.m_KingakuFrom
        End Get
        Set(ByVal Value As Object)
            Me.m_KingakuFrom = Value
        End Set
    End Property

    Public Property KingakuTo As Object
        Get
            Return Me.m_KingakuTo
        End Get
        Set(ByVal Value As Object)
            Me.m_KingakuTo = Value
        End Set
    End Property

    Public Property Tekiyo1 As String
        Get
            Return Me.m_Tekiyo1
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo1 = Value
        End Set
    End Property

    Public Property Tekiyo2 As String
        Get
            Return Me.m_Tekiyo2
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo2 = Value
        End Set
    End Property

    Public Property Tekiyo3 As String
        Get
            Return Me.m_Tekiyo3
        End Get
        Set(ByVal Value As String)
            Me.m_Tekiyo3 = Value
        End Set
    End Property

    Public Property TekiyoRonriKbn As String
        Get
            Return Me.m_TekiyoRonriKbn
        End Get
        Set(ByVal Value As String)
            Me.m_TekiyoRonriKbn = Value
        End Set
    End Property

    Public Property BumonKariKashiKbn As String
        Get
            Return Me.m_BumonKariKashiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_BumonKariKashiKbn = Value
        End Set
    End Property

    Public Property BumonCodeFrom As String
        Get
            Return Me.m_BumonCodeFrom
        End Get
        Set(ByVal Value As String)
            Me.m_BumonCodeFrom = Value
        End Set
    End Property

    Public Property BumonCodeTo As String
        Get
            Return Me.m_BumonCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_BumonCodeTo = Value
        End Set
    End Property

    Public Property InputKariKashiKbn As String
        Get
            Return Me.m_InputKariKashiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_InputKariKashiKbn = Value
        End Set
    End Property

    Public Property InputMatchKbn As String
        Get
            Return Me.m_InputMatchKbn
        End Get
        Set(ByVal Value As String)
            Me.m_InputMatchKbn = Value
        End Set
    End Property

    Public Property InputKbn As String
        Get
            Return Me.m_InputKbn
        End Get
        Set(ByVal Value As String)
            Me.m_InputKbn = Value
        End Set
    End Property

    Public Property ZeiritsuKariKashiKbn As String
        Get
            Return Me.m_ZeiritsuKariKashiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ZeiritsuKariKashiKbn = Value
        End Set
    End Property

    Public Property ZeiritsuMatchKbn As String
        Get
            Return Me.m_ZeiritsuMatchKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ZeiritsuMatchKbn = Value
        End Set
    End Property

    Public Property ZeiritsuKbn As String
        Get
            Return Me.m_ZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ZeiritsuKbn = Value
        End Set
    End Property

    Public Property KazeiKariKashiKbn As String
        Get
            Return Me.m_KazeiKariKashiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_KazeiKariKashiKbn = Value
        End Set
    End Property

    Public Property KazeiMatchKbn As String
        Get
            Return Me.m_KazeiMatchKbn
        End Get
        Set(ByVal Value As String)
            Me.m_KazeiMatchKbn = Value
        End Set
    End Property

    Public Property KazeiKbnFrom As Integer
        Get
            Return Me.m_KazeiKbnFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_KazeiKbnFrom = Value
        End Set
    End Property

    Public Property KazeiKbnTo As Integer
        Get
            Return Me.m_KazeiKbnTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_KazeiKbnTo = Value
        End Set
    End Property

    Public Property SeikyuKariKashiKbn As String
        Get
            Return Me.m_SeikyuKariKashiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SeikyuKariKashiKbn = Value
        End Set
    End Property

    Public Property SeikyuMatchKbn As String
        Get
            Return Me.m_SeikyuMatchKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SeikyuMatchKbn = Value
        End Set
    End Property

    Public Property SeikyuKbn As String
        Get
            Return Me.m_SeikyuKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SeikyuKbn = Value
        End Set
    End Property

    Public Property ZeikomiSanmanKbn As Integer
        Get
            Return Me.m_ZeikomiSanmanKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_ZeikomiSanmanKbn = Value
        End Set
    End Property

    Public Property KakuninMarkNaibuID As Integer
        Get
            Return Me.m_KakuninMarkNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_KakuninMarkNaibuID = Value
        End Set
    End Property

    Public Property FusenColorKbn As String
        Get
            Return Me.m_FusenColorKbn
        End Get
        Set(ByVal Value As String)
            Me.m_FusenColorKbn = Value
        End Set
    End Property

    Public Property FusenText As String
        Get
            Return Me.m_FusenText
        End Get
        Set(ByVal Value As String)
            Me.m_FusenText = Value
        End Set
    End Property

    Public Property NaibuTorihikiKbn As String
        Get
            Return Me.m_NaibuTorihikiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_NaibuTorihikiKbn = Value
        End Set
    End Property

    Public Property DeleteKbn As String
        Get
            Return Me.m_DeleteKbn
        End Get
        Set(ByVal Value As String)
            Me.m_DeleteKbn = Value
        End Set
    End Property

    Public Property SortNumberKbn As String
        Get
            Return Me.m_SortNumberKbn
        End Get
        Set(ByVal Value As String)
            Me.m_SortNumberKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' データクラスに詳細な検索条件を取り扱うefmjyokenmデータからの読み込みがあったデータであるか否かを示すフラグを追加します。
    ''' </summary>
    ''' <returns>詳細な検索条件を取り扱うefmjyokenmデータからの読み込みがあったデータであるか否かを示すフラグ</returns>
    ''' <remarks>
    ''' 検索条件の画面項目解析で使われるプロパティです。
    ''' </remarks>
    Public Property SearchJyokenKbn As Boolean
        Get
            Return Me.m_SearchJyokenKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_SearchJyokenKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Both InitSearchData overloads write 0 to this value.
    ''' </summary>
    Private _ImportShiwake As Integer
    Public Property ImportShiwake As Integer
        Get
            Return Me._ImportShiwake
        End Get
        Set(value As Integer)
            Me._ImportShiwake = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as String.Empty, so reading the name before it is set gives an empty string rather
    ''' than Nothing.
    ''' </summary>
    Private m_TokureiName As String = String.Empty
    ''' <summary>
    ''' The initial String.Empty can be replaced by Nothing through this setter, and conversion
    ''' copies the form's value unchecked.
    ''' </summary>
    Public Property TokureiName() As String
        Get
            Return Me.m_TokureiName
        End Get
        Set(ByVal v As String)
            Me.m_TokureiName = v
        End Set
    End Property

    ''' <summary>伝票検索のデータを検索条件データへ設定します。</summary>
    Public Sub ConvertSlipSearchData(ByVal slipSearchData As Zai.Fw.Data.ZaiSlipSearchData)
        ' The slip-search data must not be Nothing. Its TekiyoRonriKbn, InputKbn, ZeiritsuKbn,
        ' NaibuTorihikiKbn and DeleteKbn must also be non-null, because Equals is called on them.
        Me.DenpyoDateYearFrom = slipSearchData.DenpyoDateStr.Year
        ' Month 13 marks the settlement period, while year and day still come from the date. For
        ' example, a March start date with the flag set gives month 13 instead of 3, with its year
        ' and day unchanged.
        If slipSearchData.DenpyoDateStrKessanKbn Then
            Me.DenpyoDateMonthFrom = 13
        Else
            Me.DenpyoDateMonthFrom = slipSearchData.DenpyoDateStr.Month
        End If
        ' The day is always taken from the date, even when the month has become 13. For example, a
        ' start date of the 31st with the flag set gives month 13, day 31.
        Me.DenpyoDateDayFrom = slipSearchData.DenpyoDateStr.Day

        ' The end date follows the same rule with its own flag, so a range can start in an
        ' ordinary month and end in month 13.
        Me.DenpyoDateYearTo = slipSearchData.DenpyoDateEnd.Year
        If slipSearchData.DenpyoDateEndKessanKbn Then
            Me.DenpyoDateMonthTo = 13
        Else
            Me.DenpyoDateMonthTo = slipSearchData.DenpyoDateEnd.Month
        End If
        Me.DenpyoDateDayTo = slipSearchData.DenpyoDateEnd.Day

        ' A form value of 0 means no account and becomes -1 here. InitSearchData uses 0 for the
        ' same fields, so the "no account" value depends on which method last wrote them.
        If slipSearchData.KariKamokuCodeFrom = 0 Then
            Me.KariKamokuCodeFrom = -1
        Else
            Me.KariKamokuCodeFrom = slipSearchData.KariKamokuCodeFrom
        End If
        ' Sub-account codes are copied as given, with no empty-string mapping.
        Me.KariHojoCodeFrom = slipSearchData.KariHojoCodeFrom
        ' Only 0 is tested, so a form value of 0 gives -1, while a value such as 5, or any
        ' negative number, is copied unchanged.
        If slipSearchData.KariKamokuCodeTo = 0 Then
            Me.KariKamokuCodeTo = -1
        Else
            Me.KariKamokuCodeTo = slipSearchData.KariKamokuCodeTo
        End If
        Me.KariHojoCodeTo = slipSearchData.KariHojoCodeTo
        ' Copied without any default. Compare TekiyoRonriKbn below, where empty becomes "0".
        Me.KariRonriKbn = slipSearchData.KariRonriKbn

        ' The credit-side bounds use the same 0 to -1 mapping as the debit side, and their
        ' sub-account codes are likewise copied as given.
        If slipSearchData.KashiKamokuCodeFrom = 0 Then
            Me.KashiKamokuCodeFrom = -1
        Else
            Me.KashiKamokuCodeFrom = slipSearchData.KashiKamokuCodeFrom
        End If
        Me.KashiHojoCodeFrom = slipSearchData.KashiHojoCodeFrom
        If slipSearchData.KashiKamokuCodeTo = 0 Then
            Me.KashiKamokuCodeTo = -1
        Else
            Me.KashiKamokuCodeTo = slipSearchData.KashiKamokuCodeTo
        End If
        Me.KashiHojoCodeTo = slipSearchData.KashiHojoCodeTo

        ' Copied as is, so an empty form value stays empty, while the resets write "0".
        Me.KessanShiwakeKbn = slipSearchData.KessanShiwakeKbn

        ' Slip numbers are copied with no mapping, unlike the account codes above.
        Me.DenpyoNumberFrom = slipSearchData.DenpyoNumberFrom
        Me.DenpyoNumberTo = slipSearchData.DenpyoNumberTo

        Me.KingakuFrom = slipSearchData.KingakuFrom
        Me.KingakuTo = slipSearchData.KingakuTo

        ' Description texts are copied as given, so Nothing or an empty string from the form
        ' reaches this object unchanged.
        Me.Tekiyo1 = slipSearchData.Tekiyo1
        Me.Tekiyo2 = slipSearchData.Tekiyo2
        Me.Tekiyo3 = slipSearchData.Tekiyo3
        ' An empty logic selector becomes "0", the same default that InitSearchData uses.
        If slipSearchData.TekiyoRonriKbn.Equals("") Then
            Me.TekiyoRonriKbn = "0"
        Else
            Me.TekiyoRonriKbn = slipSearchData.TekiyoRonriKbn
        End If

        ' Department fields are copied directly. An empty form value is left as it is rather than
        ' turned into the reset default "0".
        Me.BumonKariKashiKbn = slipSearchData.BumonKariKashiKbn
        Me.BumonCodeFrom = slipSearchData.BumonCodeFrom
        Me.BumonCodeTo = slipSearchData.BumonCodeTo

        ' Only InputKbn is remapped below. This side selector and the match selector pass through
        ' unchanged.
        Me.InputKariKashiKbn = slipSearchData.InputKariKashiKbn
        Me.InputMatchKbn = slipSearchData.InputMatchKbn
        ' The form code is shifted down by one: "1" becomes "0", "2" becomes "1" and "3" becomes
        ' "2". "0" or empty means no filter and becomes String.Empty. Any other value leaves
        ' InputKbn unchanged from before.
        If slipSearchData.InputKbn.Equals("0") OrElse slipSearchData.InputKbn.Equals("") Then
            Me.InputKbn = String.Empty
        ElseIf slipSearchData.InputKbn.Equals("1") Then
            Me.InputKbn = "0"
        ElseIf slipSearchData.InputKbn.Equals("2") Then
            Me.InputKbn = "1"
        ElseIf slipSearchData.InputKbn.Equals("3") Then
            Me.InputKbn = "2"
        End If

        ' The tax-rate side and match selectors are copied unchanged, and only the rate code is
        ' remapped below.
        Me.ZeiritsuKariKashiKbn = slipSearchData.ZeiritsuKariKashiKbn
        Me.ZeiritsuMatchKbn = slipSearchData.ZeiritsuMatchKbn
        ' "-1" from the form means no tax-rate filter and becomes String.Empty. Every other value
        ' is copied unchanged.
        If slipSearchData.ZeiritsuKbn.Equals("-1") Then
            Me.ZeiritsuKbn = String.Empty
        Else
            Me.ZeiritsuKbn = slipSearchData.ZeiritsuKbn
        End If

        Me.KazeiKariKashiKbn = slipSearchData.KazeiKariKashiKbn
        Me.KazeiMatchKbn = slipSearchData.KazeiMatchKbn
        ' The tax-category bounds are copied as they are. InitSearchData uses -1 as their default,
        ' not 0.
        Me.KazeiKbnFrom = slipSearchData.KazeiKbnFrom
        Me.KazeiKbnTo = slipSearchData.KazeiKbnTo

        ' The whole Seikyu group is copied with no mapping, unlike the Input and Zeiritsu codes.
        Me.SeikyuKariKashiKbn = slipSearchData.SeikyuKariKashiKbn
        Me.SeikyuMatchKbn = slipSearchData.SeikyuMatchKbn
        Me.SeikyuKbn = slipSearchData.SeikyuKbn

        ' Copied unchanged. The resets write 0.
        Me.ZeikomiSanmanKbn = slipSearchData.ZeikomiSanmanKbn

        ' -1 from the form becomes 0, which matches the reset default for this field.
        If slipSearchData.KakuninMarkNaibuID = -1 Then
            Me.KakuninMarkNaibuID = 0
        Else
            ' Every other value, 0 included, is copied. For example, 7 stays 7 and 0 stays 0.
            Me.KakuninMarkNaibuID = slipSearchData.KakuninMarkNaibuID
        End If

        ' AllColor means no colour filter and becomes String.Empty. NonColor becomes "8", and
        ' Yellow, Green, Blue and Pink become "0" to "3". A colour not listed here leaves
        ' FusenColorKbn at its previous value.
        If slipSearchData.FusenColorKbn = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.AllColor Then
            Me.FusenColorKbn = String.Empty
        ElseIf slipSearchData.FusenColorKbn = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.NonColor Then
            Me.FusenColorKbn = "8"
        ElseIf slipSearchData.FusenColorKbn = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Yellow Then
            Me.FusenColorKbn = "0"
        ElseIf slipSearchData.FusenColorKbn = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Green Then
            Me.FusenColorKbn = "1"
        ElseIf slipSearchData.FusenColorKbn = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Blue Then
            Me.FusenColorKbn = "2"
        ElseIf slipSearchData.FusenColorKbn = Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Pink Then
            Me.FusenColorKbn = "3"
        End If
        ' The note text is copied whatever the colour choice was, even when the colour branch
        ' above wrote nothing.
        Me.FusenText = slipSearchData.FusenText

        ' Both empty and "3" map to "0". Any other value passes through unchanged.
        If slipSearchData.NaibuTorihikiKbn.Equals("") OrElse slipSearchData.NaibuTorihikiKbn.Equals("3") Then
            Me.NaibuTorihikiKbn = "0"
        Else
            ' For example, "1" and "2" pass through unchanged, while "3" and empty both become
            ' "0".
            Me.NaibuTorihikiKbn = slipSearchData.NaibuTorihikiKbn
        End If

        ' "1" becomes "0" and "2" stays "2". Every other value, including empty, becomes "1", so
        ' unlike the branches above, DeleteKbn is always overwritten.
        If slipSearchData.DeleteKbn.Equals("1") Then
            Me.DeleteKbn = "0"
        ElseIf slipSearchData.DeleteKbn.Equals("2") Then
            Me.DeleteKbn = "2"
        Else
            Me.DeleteKbn = "1"
        End If
        ' This replaces the String.Empty start value with the form's value, which can be Nothing.
        Me.TokureiName = slipSearchData.TokureiName

        ' The sort order is always set to "0", whatever the form holds.
        Me.SortNumberKbn = "0"
    End Sub

    ''' <summary>検索用データを初期化します。</summary>
    Public Sub InitSearchData(ByVal slipSearchData As Zai.Fw.Data.ZaiSlipSearchData)
        ' Takes the date range from the form without the month-13 settlement mapping, so a
        ' settlement flag on the form is ignored here. Every other field is reset to its default.
        Me.DenpyoDateYearFrom = slipSearchData.DenpyoDateStr.Year
        ' The month is copied straight from the date, so the result always matches the form date
        ' and never holds 13.
        Me.DenpyoDateMonthFrom = slipSearchData.DenpyoDateStr.Month
        Me.DenpyoDateDayFrom = slipSearchData.DenpyoDateStr.Day
        Me.DenpyoDateYearTo = slipSearchData.DenpyoDateEnd.Year
        Me.DenpyoDateMonthTo = slipSearchData.DenpyoDateEnd.Month
        Me.DenpyoDateDayTo = slipSearchData.DenpyoDateEnd.Day
        ' The reset uses 0 for "no account", while ConvertSlipSearchData uses -1 for the same
        ' case.
        Me.KariKamokuCodeFrom = 0
        Me.KariHojoCodeFrom = String.Empty
        Me.KariKamokuCodeTo = 0
        Me.KariHojoCodeTo = String.Empty
        Me.KariRonriKbn = "0"
        Me.KashiKamokuCodeFrom = 0
        Me.KashiHojoCodeFrom = String.Empty
        Me.KashiKamokuCodeTo = 0
        Me.KashiHojoCodeTo = String.Empty
        ' "0" here differs from conversion, which copies the form's value.
        Me.KessanShiwakeKbn = "0"
        Me.DenpyoNumberFrom = 0
        Me.DenpyoNumberTo = 0
        ' Nothing means no amount bound. Conversion can write a non-Nothing Object taken from the
        ' form.
        Me.KingakuFrom = Nothing
        Me.KingakuTo = Nothing
        Me.Tekiyo1 = String.Empty
        Me.Tekiyo2 = String.Empty
        Me.Tekiyo3 = String.Empty
        Me.TekiyoRonriKbn = "0"
        Me.BumonKariKashiKbn = "0"
        Me.BumonCodeFrom = String.Empty
        Me.BumonCodeTo = String.Empty
        Me.InputKariKashiKbn = "0"
        Me.InputMatchKbn = "0"
        ' String.Empty matches what conversion writes for a form InputKbn of "0" or empty.
        Me.InputKbn = String.Empty
        Me.ZeiritsuKariKashiKbn = "0"
        Me.ZeiritsuMatchKbn = "0"
        Me.ZeiritsuKbn = String.Empty
        Me.KazeiKariKashiKbn = "0"
        Me.KazeiMatchKbn = "0"
        ' The tax-category bounds reset to -1, unlike most numeric fields, which reset to 0.
        Me.KazeiKbnFrom = -1
        Me.KazeiKbnTo = -1
        Me.SeikyuKariKashiKbn = "0"
        Me.SeikyuMatchKbn = "0"
        Me.SeikyuKbn = String.Empty
        Me.ZeikomiSanmanKbn = 0
        Me.KakuninMarkNaibuID = 0
        ' String.Empty matches what conversion writes for AllColor.
        Me.FusenColorKbn = String.Empty
        Me.FusenText = String.Empty
        Me.NaibuTorihikiKbn = "0"
        ' "0" here equals what conversion writes for a form value of "1", not for an empty one,
        ' which becomes "1".
        Me.DeleteKbn = "0"
        Me.SortNumberKbn = "0"
        ' Conversion never changes this flag, so a reset is the only way this class clears it.
        Me.SearchJyokenKbn = False
        Me.ImportShiwake = 0
        ' Conversion may later overwrite this with Nothing from the form.
        Me.TokureiName = String.Empty
    End Sub

    ''' <summary>検索用データを初期化します。</summary>
    Public Sub InitSearchData()
        ' Resets the same fields as the overload above, but leaves all six date-range fields at
        ' their current values.
        Me.KariKamokuCodeFrom = 0
        Me.KariHojoCodeFrom = String.Empty
        Me.KariKamokuCodeTo = 0
        Me.KariHojoCodeTo = String.Empty
        Me.KariRonriKbn = "0"
        Me.KashiKamokuCodeFrom = 0
        Me.KashiHojoCodeFrom = String.Empty
        Me.KashiKamokuCodeTo = 0
        Me.KashiHojoCodeTo = String.Empty
        Me.KessanShiwakeKbn = "0"
        Me.DenpyoNumberFrom = 0
        Me.DenpyoNumberTo = 0
        Me.KingakuFrom = Nothing
        Me.KingakuTo = Nothing
        Me.Tekiyo1 = String.Empty
        Me.Tekiyo2 = String.Empty
        Me.Tekiyo3 = String.Empty
        Me.TekiyoRonriKbn = "0"
        Me.BumonKariKashiKbn = "0"
        Me.BumonCodeFrom = String.Empty
        Me.BumonCodeTo = String.Empty
        Me.InputKariKashiKbn = "0"
        Me.InputMatchKbn = "0"
        Me.InputKbn = String.Empty
        Me.ZeiritsuKariKashiKbn = "0"
        Me.ZeiritsuMatchKbn = "0"
        Me.ZeiritsuKbn = String.Empty
        Me.KazeiKariKashiKbn = "0"
        Me.KazeiMatchKbn = "0"
        ' The same -1 default as the other overload, so both resets leave the tax-category bounds
        ' alike.
        Me.KazeiKbnFrom = -1
        Me.KazeiKbnTo = -1
        Me.SeikyuKariKashiKbn = "0"
        Me.SeikyuMatchKbn = "0"
        Me.SeikyuKbn = String.Empty
        Me.ZeikomiSanmanKbn = 0
        Me.KakuninMarkNaibuID = 0
        Me.FusenColorKbn = String.Empty
        Me.FusenText = String.Empty
        Me.NaibuTorihikiKbn = "0"
        Me.DeleteKbn = "0"
        Me.SortNumberKbn = "0"
        ' Both overloads clear the flag and ImportShiwake, so whichever reset is called, neither
        ' keeps a value from an earlier search.
        Me.SearchJyokenKbn = False
        Me.ImportShiwake = 0
        Me.TokureiName = String.Empty
    End Sub

End Class
