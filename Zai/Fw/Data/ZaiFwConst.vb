''' <summary>
''' Holds the shared codes and enums for the ledger framework; nested types are reached through this
''' class, e.g. ZaiFwConst.DenshiChobo.ActionKbn.Add.
''' </summary>
Public Class ZaiFwConst
    ''' <summary>
    ''' 伝票帳に関する定数を定義します。
    ''' </summary>
    ''' <remarks></remarks>
    Public MustInherit Class DenshiChobo
        ''' <summary>
        ''' 伝票帳アクションに関する定数を定義します。
        ''' </summary>
        ''' <remarks></remarks>
        Public Structure ActionKbn

            ''' <summary>
            ''' 追加。
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Add As String = "00"

            ''' <summary>
            ''' 更新。
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Modify As String = "01"

            ''' <summary>
            ''' 削除。
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Delete As String = "02"

            ''' <summary>
            ''' 使用。
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Use As String = "03"

            ''' <summary>
            ''' 不使用。
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Unuse As String = "04"


            ’’’ <summary>
            ’’’ 完全削除。
            ’’’ </summary>
            ’’’ <remarks></remarks>
            Public Const CompletedDelete As String = "05"

            ''' <summary>
            ''' 使用開始。
            ''' </summary>
            ''' <remarks></remarks>
            Public Const StartUse As String = "20"

            ''' <summary>
            ''' 使用停止。
            ''' </summary>
            ''' <remarks></remarks>
            Public Const StopUse As String = "21"

        End Structure
#Region "操作機能区分"
        ''' <summary>
        ''' 伝票帳アクション機能区分を表す定数を定義します。
        ''' </summary>
        ''' <remarks></remarks>
        Public Structure ActionKinoKbn

            ''' <summary>
            ''' 仕訳入力
            ''' </summary>
            ''' <remarks></remarks>
            Public Const ShiwakeInput As String = "00"
            ''' <summary>
            ''' 自動棚卸
            ''' </summary>
            ''' <remarks></remarks>
            Public Const JidoTanaoroshi As String = "01"
            ''' <summary>
            ''' ベリファイ
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Verify As String = "02"
            ''' <summary>
            ''' スマート入力
            ''' </summary>
            ''' <remarks></remarks>
            Public Const SmartInput As String = "03"
            ''' <summary>
            ''' 現価取込み
            ''' </summary>
            ''' <remarks></remarks>
            Public Const GenkaImport As String = "04"
            ''' <summary>
            ''' 分散反映
            ''' </summary>
            ''' <remarks></remarks>
            Public Const BunsanHanei As String = "05"
            ''' <summary>
            ''' 番号付け
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Numbering As String = "10"
            ''' <summary>
            ''' 一括置換
            ''' </summary>
            ''' <remarks></remarks>
            Public Const IkkatsuChikan As String = "11"
            ''' <summary>
            ''' 仕訳消去
            ''' </summary>
            ''' <remarks></remarks>
            Public Const ShiwakeErase As String = "12"
            ''' <summary>
            ''' 課税区分設定
            ''' </summary>
            ''' <remarks></remarks>
            Public Const SetKazeiKbn As String = "13"
            ''' <summary>
            ''' 仕訳取込み
            ''' </summary>
            ''' <remarks></remarks>
            Public Const ShiwakeImport As String = "14"
            ''' <summary>
            ''' 仕訳重複チェック
            ''' </summary>
            ''' <remarks></remarks>
            Public Const ShiwakeOverlapCheck As String = "15"
            ''' <summary>
            ''' 本支店振替
            ''' </summary>
            ''' <remarks></remarks>
            Public Const HonShitenMerge As String = "16"
            ''' <summary>
            ''' ベーシックセッティング
            ''' </summary>
            ''' <remarks></remarks>
            Public Const BasincSetting As String = "17"
            ''' <summary>
            ''' 残高計算
            ''' </summary>
            ''' <remarks></remarks>
            Public Const ZandakaCalc As String = "18"
            ''' <summary>
            ''' 振替
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Transfer As String = "19"
            ''' <summary>
            ''' 通信
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Tsushin As String = "90"
            ''' <summary>
            ''' PAP-Win
            ''' </summary>
            ''' <remarks></remarks>
            Public Const PAPWin As String = "99"
        End Structure
#End Region
        ''' <summary>
        ''' 伝票帳マスタに関する定数を定義します。
        ''' </summary>
        ''' <remarks></remarks>
        Public Structure MasterKbn
            ''' <summary>
            ''' 勘定科目
            ''' </summary>
            ''' <remarks></remarks>
            Public Const KanjoKamoku As String = "0"

            ''' <summary>
            ''' 補助科目
            ''' </summary>
            ''' <remarks></remarks>
            Public Const HojoKamoku As String = "1"

            ''' <summary>
            ''' 部門
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Bumon As String = "2"

            ''' <summary>
            ''' 共通費部門
            ''' </summary>
            ''' <remarks></remarks>
            Public Const KyotsuhiBumon As String = "3"

            ''' <summary>
            ''' プロジェクト
            ''' </summary>
            ''' <remarks></remarks>
            Public Const Project As String = "4"

            ''' <summary>
            ''' プロジェクト勘定設定
            ''' </summary>
            ''' <remarks></remarks>
            Public Const ProjectKansetsu As String = "5"

        End Structure
    End Class

    ''' <summary>
    ''' Code for automatic tax-rate selection; ZeiritsuKbnJidouSetteiName below is its display text,
    ''' so change the two together.
    ''' </summary>
    Public Const ZeiritsuKbnJidouSettei = "*"
    Public Const ZeiritsuKbnJidouSetteiName = "自動設定"

    ''' <summary>
    ''' Tax-rate code for an unknown category; it is a one-character string, so compare it as text,
    ''' not as a number.
    ''' </summary>
    Public Const ZeiritsuKbnUnKnown = "9"

    ''' <summary>
    ''' 処理区分（0:仕訳 1:科目 2:補助 3:細目保持）, compared as text with the shoriKbn of the tax category lists.
    ''' </summary>
    Public Const ShoriKbnShiwake As String = "0"
    Public Const ShoriKbnKamoku As String = "1"
    Public Const ShoriKbnHojo As String = "2"
    Public Const ShoriKbnSaimokuHoji As String = "3"

    ''' <summary>
    ''' Index of the tax-category option in the option licence array (element 2).
    ''' </summary>
    Public Const OP_KazeiKbn As Integer = 2

    ''' <summary>
    ''' 特定の課税区分を表す定数を定義します。
    ''' </summary>
    Public MustInherit Class Invoice
        ''' <summary>
        ''' 課税区分別印字色を定義します。
        ''' </summary>
        Public Enum ColorPattern As Integer
            ''' <summary>
            ''' 特例税額控除課税区分に適用される印字色を表したものです。
            ''' </summary>
            Tokurei = &HFFFF00
            ''' <summary>
            ''' 経過措置課税区分に適用される印字色を表したものです。
            ''' </summary>
            Keikasochi = &HFF8C00
            ''' <summary>
            ''' 経過措置(決算のみ)課税区分に適用される印字色を表したものです。
            ''' </summary>
            KeikasochiKimatsu = &H9ACD32
        End Enum
    End Class


    ''' <summary>
    ''' ガイドコンポーネント番号を表す定数を定義します。
    ''' </summary>
    Public Enum ImplantGuideNumber
        ''' <summary>
        ''' 勘定科目ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        KamokuGuide = 0
        ''' <summary>
        ''' 補助科目ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        HojoGuide = 1
        ''' <summary>
        ''' 部門ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        BumonGuide = 2
        ''' <summary>
        ''' 入力区分ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        InputKbnGuide = 3
        ''' <summary>
        ''' 税率区分ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        ZeiritsuKbnGuide = 4
        ''' <summary>
        ''' 課税区分ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        KazeiKbnGuide = 5
        ''' <summary>
        ''' 請求区分ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        SeikyuKbnGuide = 6
        ''' <summary>
        ''' 連想適用ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        RensoTekiyoGuide = 7
        ''' <summary>
        ''' キー適用ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        KeyTekiyoGuide = 8
        ''' <summary>
        ''' コード適用ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        CodeTekiyoGuide = 9
        ''' <summary>
        ''' 単一仕訳ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        TannitsuJishoGuide = 10
        ''' <summary>
        ''' 振替仕訳ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        FurikaeJishoGuide = 11
        ''' <summary>
        ''' 取引ガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        TorihikiGuide = 12
        ''' <summary>
        ''' 仕訳スタッカーガイドコンポーネントに対する番号を表す定数を定義します。
        ''' </summary>
        ShiwakeStackerGuide = 13
        ' Names used by the journal input screens for the same guides.
        Kamoku = 0
        HojoKamoku = 1
        ZaiFwShiwakeHojoGuide = 1
        Bumon = 2
        InputKbn = 14
        Shohizei = 15
        Kaze = 16
        SeikyuKbn = 17
        RensoTekiyo = 7
        KeyTekiyo = 8
        CodeTekiyo = 9
        TannitsuJisho = 10
        FurikaeJisho = 11
        Torihikisaki = 12
        ShiwakeStacker = 13
        ' The consumption tax guide in its four modes (ShohizeiKbn 0 to 3), which its four journal fields open (InputKbn to
        ' SeikyuKbn above: input kind, tax rate, tax category, invoice kind).
        ShohizeiUchizei = 14
        ShohizeiSotozeiIriguchi = 15
        ShohizeiSotozeiDeguchi = 16
        ShohizeiZeinuki = 17
        ' Names of the cash-book and journal screens.
        Kanjo = 0
        KamokuCode = 0
        DefaultGuide = 0
        Hojo = 1
        HojoCode = 1
        BumonCode = 2
        Stacker = 13
        ShiwakeStaker = 13
        ImplantGuideWindow_3_1 = 13
        ' The guides the journal entry screen opens from the amount box and the account box.
        frmSiirezei = 4
        frmKamoku = 0
    End Enum

    ''' <summary>
    ''' BankingOnline取込みサービスを表す定数を定義します。
    ''' </summary>
    Public Class SharedImport

        ''' <summary>
        ''' Must keep the same value as the constant named in the trailing note; changing only one
        ''' of them breaks the link between the two.
        ''' </summary>
        Public Const OverpaymentAiteKamokuNaibuID As Integer = -9999 '利益ConstantsのAiteKamokuNaibuIDの値と連動
        ''' <summary>
        ''' 取込み元システムID区分を定義します。
        ''' </summary>
        ''' <remarks></remarks>
        Public Class ServiceType
            Inherits StringConstBaseType(Of ServiceType)
            ''' <summary>
            ''' スマート蔵
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly SmartStorage As New ServiceType("001")
            ''' <summary>
            ''' スマ請求
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly SmartSeikyuKanri As New ServiceType("002")
            ''' <summary>
            ''' billOne
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne As New ServiceType("B01")
            ''' <summary>
            ''' 通帳・レシート
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly PassBookReceipt As New ServiceType("F01")

            ''' <summary>
            ''' コンストラクタ
            ''' </summary>
            ''' <param name="value">系統頭デフォ　文字列を受け取ります。</param>
            ''' <remarks></remarks>
            Private Sub New(ByVal value As String)
                ' Private, so the four shared fields above are the only ServiceType instances and
                ' FromString can find every one of them.
                MyBase.New(value)
            End Sub
        End Class

        ''' <summary>
        ''' データ区分を定義します。
        ''' </summary>
        ''' <remarks></remarks>
        Public Class DataClass
            Inherits StringConstBaseType(Of DataClass)
            ''' <summary>
            ''' レシート
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Receipt As New DataClass("001")
            ''' <summary>
            ''' 請求書
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Invoice As New DataClass("003")
            ''' <summary>
            ''' クレジットカード
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Credit As New DataClass("004")
            ''' <summary>
            ''' 通帳
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Passbook As New DataClass("005")
            ''' <summary>
            ''' 帳簿
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly AccountingBook As New DataClass("006")
            ''' <summary>
            ''' 売掛台帳
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Receivable As New DataClass("100")
            ''' <summary>
            ''' 売掛台帳（入金）
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly ReceivableDeposit As New DataClass("101")
            ''' <summary>
            ''' 売掛台帳（入金消込）
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly DepositCancell As New DataClass("102")
            ''' <summary>
            ''' コンストラクタ
            ''' </summary>
            ''' <param name="value">系統頭デフォ　文字列を受け取ります。</param>
            ''' <remarks></remarks>
            Private Sub New(ByVal value As String)
                ' Private, so only the eight shared fields above exist; FromString("100") returns
                ' Receivable, while an unknown code returns Nothing.
                MyBase.New(value)
            End Sub
        End Class

        ''' <summary>
        ''' インポートされた決済データの決済手段を定義します。
        ''' </summary>
        ''' <remarks>初期値は全てBillOne</remarks>
        Public Class Payment
            Inherits StringConstBaseType(Of Payment)
#Region "現金"
            ''' <summary>
            ''' Payment codes differ in width ("1", "A1", "C01") and matching is exact, so "01" does
            ''' not find Cash.
            ''' </summary>
            Public Shared ReadOnly Cash As New Payment("1")
#End Region
#Region "将来的な決済手段(領域確保)"
            ''' <summary>
            ''' クレジット
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Credit As New Payment("2")
            ''' <summary>
            ''' チャージ決済
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly ChargePayment As New Payment("3")
            ''' <summary>
            ''' デビットカード
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly DebitCard As New Payment("4")
#End Region
#Region "通帳"
            ''' <summary>
            ''' 出金
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly PassBook_Deposit As New Payment("A1")
            ''' <summary>
            ''' 入金
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly PassBook_Withdrawals As New Payment("A2")
#End Region
#Region "billOne"
            ''' <summary>
            ''' billOne(銀行振込)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_BankTransfer As New Payment("B1")
            ''' <summary>
            ''' billOne(海外送金)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_OverseasRemittance As New Payment("B2")
            ''' <summary>
            ''' billOne(口座振替)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_DirectDebit As New Payment("B3")
            ''' <summary>
            ''' billOne(手形下落)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_BillsPayable As New Payment("B4")
            ''' <summary>
            ''' billOne(振替払込)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_PaymentSlip As New Payment("B5")
            ''' <summary>
            ''' billOne(デビットカード)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_DebitCard As New Payment("B6")
            ''' <summary>
            ''' billOne(電子手形)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_BillsElectronic As New Payment("B7")
            ''' <summary>
            ''' billOne(その他)
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly BillOne_Other As New Payment("B8")
#End Region
#Region "スマ請求"

            ''' <summary>
            ''' 売掛
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_Receivable As New Payment("C01")
            ''' <summary>
            ''' 預り源泉
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_WithholdTax1 As New Payment("C02")
            ''' <summary>
            ''' 現金（集金）
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_CashPickup As New Payment("C21")
            ''' <summary>
            ''' 振込入金
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_Transfer As New Payment("C22")
            ''' <summary>
            ''' 手形入金
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_BillsReceivable As New Payment("C23")
            ''' <summary>
            ''' 手数料
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_Fees As New Payment("C24")
            ''' <summary>
            ''' 買掛相殺
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_PayableOffset As New Payment("C25")
            ''' <summary>
            ''' その他相殺
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_OtherOffset As New Payment("C26")
            ''' <summary>
            ''' その他過入
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_Overpayment As New Payment("C27")
            ''' <summary>
            ''' 外税源泉
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Seikyu_WithholdTax2 As New Payment("C28")
#End Region
            ''' <summary>
            ''' その他（改人に手で入力された場合になる可能性があり）
            ''' </summary>
            ''' <remarks></remarks>
            Public Shared ReadOnly Other As New Payment(" ")
            ''' <summary>
            ''' Private, so the declared fields are the full set; Other uses a single space as its
            ''' code, so FromString(" ") returns Other.
            ''' </summary>
            Private Sub New(ByVal value As String)
                MyBase.New(value)
            End Sub
        End Class

    End Class


    ''' <summary>
    ''' Values based on string values like enum without numeric values. 
    ''' </summary>
    ''' <typeparam name="T">The inheriting class.</typeparam>
    ''' <remarks></remarks>
    Public MustInherit Class StringConstBaseType(Of T As StringConstBaseType(Of T))
        ''' <summary>
        ''' Set only in the constructor and exposed read-only, so an instance's code never changes
        ''' after creation.
        ''' </summary>
        Private _value As String

        Protected Sub New(ByVal value As String)
            _value = value
        End Sub

        ''' <summary>
        ''' This code drives ToString, Equals, GetHashCode and FromString alike.
        ''' </summary>
        Public ReadOnly Property Value() As String
            Get
                Return _value
            End Get
        End Property

        ''' <summary>
        ''' Returns the raw code, so string formatting yields e.g. "B1" for
        ''' Payment.BillOne_BankTransfer.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Value
        End Function

        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            ' Requires the exact same runtime type, so ServiceType "001" and DataClass "001" are
            ' not equal even though their codes match.
            If obj Is Nothing OrElse Not Me.GetType() Is obj.GetType() Then
                Return False
            End If

            ' Cannot fail here because the runtime types were just checked to be identical.
            Dim other As StringConstBaseType(Of T) = DirectCast(obj, StringConstBaseType(Of T))
            ' Compared by code, not by reference, so any two instances of one type carrying the
            ' same code are equal.
            Return Me.Value = other.Value
        End Function

        Public Overrides Function GetHashCode() As Integer
            ' Hash comes from the code alone, consistent with Equals; Value must not be Nothing or
            ' this call throws.
            Return Me.Value.GetHashCode()
        End Function

        Public Shared Operator =(ByVal left As StringConstBaseType(Of T), ByVal right As StringConstBaseType(Of T)) As Boolean
            ' Two Nothing operands are equal and a single Nothing operand is unequal, so comparing
            ' against Nothing never reaches Equals.
            If (left Is Nothing AndAlso right Is Nothing) Then
                Return True
            ElseIf (left Is Nothing) OrElse (right Is Nothing) Then
                Return False
            Else
                ' Delegates to Equals, so the operator also requires matching runtime types.
                Return left.Equals(right)
            End If
        End Operator

        Public Shared Operator <>(ByVal left As StringConstBaseType(Of T), ByVal right As StringConstBaseType(Of T)) As Boolean
            ' Defined through = so the Nothing handling is identical for both operators.
            Return Not (left = right)
        End Operator

        ''' <summary>
        ''' Returns the declared instance whose code matches, or Nothing when none does; e.g.
        ''' Payment.FromString("C27") gives Seikyu_Overpayment and FromString("X9") gives Nothing.
        ''' </summary>
        Public Shared Function FromString(ByVal value As String) As T
            Dim all = GetAllValues(Of T)()
            ' Linear scan over a freshly reflected list on every call; if two fields shared a
            ' code, the result would depend on reflection field order, which .NET does not
            ' guarantee.
            Return all.FirstOrDefault(Function(x) x.Value = value)
        End Function

        Private Shared Function GetAllValues(Of T2 As StringConstBaseType(Of T2))() As IEnumerable(Of T2)
            Dim type As Type = GetType(T2)
            ' Only public shared fields declared on T2 itself are returned; without
            ' FlattenHierarchy, shared fields of base classes are left out.
            Dim fields As System.Reflection.FieldInfo() = type.GetFields(System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public)
            Dim list As New List(Of T2)()
            For Each field As System.Reflection.FieldInfo In fields
                ' Skips public shared fields of other types, keeping only those that hold a T2 or
                ' a subclass of it.
                If type.IsAssignableFrom(field.FieldType) Then
                    ' Reads a shared field with a Nothing target; this also runs T2's shared
                    ' initializers if they have not run yet.
                    Dim val As T2 = field.GetValue(Nothing)
                    ' Nothing entries are dropped so the FromString lambda never reads Value on
                    ' Nothing.
                    If Not (val Is Nothing) Then
                        list.Add(val)
                    End If
                End If
            Next
            ' A new list is built on every call; nothing is cached.
            Return list
        End Function
    End Class

    ''' <summary>
    ''' Numbered 0 to 5 without gaps; a default BasicCheckType is GokeiZandaka.
    ''' </summary>
    Public Enum BasicCheckType As Integer
        GokeiZandaka = 0
        NikiHikakuShisanDogetsu = 1
        NikiHikakuShisanKimatsu = 2
        KamokuZandaka = 3
        YosanhiRengetsu = 4
        YojitsuHikaku = 5
        NikiHikakuShisankin = 1
        NikiHikakuShisankin2 = 2
        YosanJissekiHikaku = 5
        ' The menu items of the journal screens under their names there.
        GokeiZandaka2 = 0
        JimushoCheck = 0
        NikkichoHikakuShisan_Dogetsu = 1
        NikkichoHikakuShisan_Kimatsu = 2
        KamokuZandakaRengetsu = 3
        KamokuZandakaRengetsuHyo = 3
        KamokuZandaka_Rengetsu = 3
        YosanhiRengetsuHyo = 4
        Yosanhi_Rengetsu = 4
        KcYosanJissekiHikaku = 5
        Yosan_Jisseki_Hikaku = 5
        ' The two-period trial balance checks of the journal screens' menu.
        KiHikakuDogetsu = 1
        KiHikakuKimatsu = 2
    End Enum

    ''' <summary>
    ''' All (3) equals Bumon Or Project (1 Or 2) numerically, but the enum carries no Flags
    ''' attribute.
    ''' </summary>
    Public Enum BumonGuideType As Integer
        None = 0
        Bumon = 1
        Project = 2
        All = 3
        PjAndStaff = 3
        ' The display modes the entry screens give the department code box.
        BumonOnly = 1
        BumonNameAndCode = 1
        CODE = 1
        ProjectOnly = 2
        BumonProject = 3
    End Enum

    ''' <summary>
    ''' NoneCategory is -1, so the default value 0 of a Category variable is ShisanHyo, not "none".
    ''' </summary>
    Public Enum Category As Integer
        NoneCategory = -1
        ShisanHyo = 0
        Keieibunseki = 1
        Kanrishiryo = 2
        Furikaedenpyo = 3
        ' Names the reports pass for these four colour categories: no category (Kara gets
        ' no colours at all), trial balances, analysis sheets, management sheets (budget,
        ' departments, projects, cash flow, sub-ledgers, special) and slips.
        Non = -1
        Kara = -1
        Gt = 0
        ' The report-style trial balance (063 ZaiGtHokokushikiShisanhyoOutputEdit) names it, and its detail
        ' subreports (SubL/SubR, default category) take their colours from it, so it is the trial balances'
        ' category of its siblings (Kanjoshiki, Y), not "no category".
        None = 0
        Kanjoshiki = 0
        Chohyo = 0
        Form0301 = 0
        ZaiNormal = 0
        LedData = 0
        ZAI = 0
        All = 0
        Y = 0
        KEISAN = 0
        KeieiJotaiBunsekiZai = 1
        System = 1
        Body = 1
        TableCaption = 1
        Normal = 1
        TypeKbId = 1
        Print = 1
        Blank = 1
        Ja = 1
        Add = 1
        改訂 = 1
        A = 2
        Zei = 2
        Bukyokubetsu = 2
        Kanrihyo = 2
        Detail = 2
        Balance = 2
        onp_Color = 2
        MeisaiPj = 2
        Cf = 2
        [Default] = 2
        ZaiCfTofunoKimatsuZandaka = 2
        Hj = 2
        HjReport = 2
        Hibetsu = 2
        Subreport = 2
        THISTERM = 2
        ZaiTa = 2
        FshReport = 2
        GappeiHokokusho = 2
        obj = 2
        mst = 2
        Report = 2
        ReportEdit = 2
        日報 = 2
        Shiwake = 3
        Furikae = 3
        ' The four category combos of the colour settings, in order.
        Category0 = 0
        Category1 = 1
        Category2 = 2
        Category3 = 3
        ' The consumption tax reports (053), as the other Sh reports use Zei.
        Sh = 2
        zai_sh = 2
        GeneralAccounting = 2
    End Enum

    ''' <summary>
    ''' NoneColor is 9, leaving a gap after GrayScale; a default CategoryColor is Green (0).
    ''' </summary>
    Public Enum CategoryColor As Integer
        Green = 0
        Blue = 1
        Orange = 2
        GrayScale = 3
        NoneColor = 9
        ' The monochrome set a black-and-white printer falls back to, and "no colour".
        A = 3
        black = 3
        None = 9
    End Enum

    ''' <summary>
    ''' KamokuTaikeiID: 0 corporate, 1 personal, 2 medical corporate, 3 medical practice,
    ''' 4 construction corporate (the order of the sheet names of the trend report).
    ''' </summary>
    Public Enum KamokuTaikei As Integer
        Personal = 1
        Ikou = 2
        IkouKaigyoui = 3
    End Enum

    ''' <summary>
    ''' GyoKbn of the daily totals: 1 a detail line, 2 the total line.
    ''' </summary>
    Public Enum GyoKubun As Integer
        Meisai = 1
        Gokei = 2
    End Enum

    ''' <summary>
    ''' All (8) and NoColor (9) sit apart from the colour values 0 to 3, so a range check of 0 to 3
    ''' covers only real colours.
    ''' </summary>
    Public Enum ClipNoteColorType As Integer
        White = 0
        Red = 1
        Yellow = 2
        Blue = 3
        All = 8
        NoColor = 9
        ' Names for the same colours used by the sticky-note button and the search conditions.
        YellowGreen = 0
        Green = 0
        Pink = 1
        LightYellow = 2
        SkyBlue = 3
        AllColor = 8
        NotAppoint = 9
        NonColor = 9
        ' The note was peeled off.
        Del = 10
        ' "No colour" (9) and orange (2, the third note image) under the names of the journal
        ' list, the format settings and the error search settings.
        NotSet = 9
        None = 9
        Non = 9
        NO_SELECT = 9
        NoDisplay = 9
        なし = 9
        Orange = 2
        ' The note colours as the journal entry (Zaimu2) stores them (FusenColorKbn "0" to "3"), the
        ' deleted note, and "no note / no condition" under further names.
        StandardClipNote = 0
        GreenClipNote = 1
        VioletClipNote = 2
        RedClipNote = 3
        Delete = 10
        NoneNote = 10
        ClipNoteColorDefault = 9
        ColorCancel = 9
        Initial = 9
        KARA = 9
        NoSelect = 9
        NoSetting = 9
        NoneColor = 9
        SEARCH = 9
        UnSet = 9
        NoData = 9
        Cream = 9
        LightPink = 9
        CreamGreen = 9
        LightPurple = 9
        ' The colour of a sticky note whose colour is not stored (the journal screens' default).
        BLACK = 9
        ' The ledger search's colour filter before one is picked: no colour filter.
        DefaultNone = 9
    End Enum

    ''' <summary>
    ''' Shares its name with Invoice.ColorPattern; qualify references so the nested enum is not
    ''' confused with this one.
    ''' </summary>
    Public Enum ColorPattern As Integer
        KazeiKbnBackColor_40 = 14745599
        KazeiKbnBackColor_50 = 16777116
        KazeiKbnBackColor_60 = 16758465
        KansetsuhiWarning_Pattern0 = 14471935
        KansetsuhiWarning_Pattern1 = 14214392
        KansetsuhiWarning_Pattern2 = 11258560
        ShohizeiKazeiKbn40 = 14745599
        ShohizeiKazeiKbn50 = 16777116
        ShohizeiKazeiKbn60 = 16758465
        KAZEI_KBN_40 = 14745599
        KAZEI_KBN_50 = 16777116
        KAZEI_KBN_60 = 16758465
        ColorPattern_44 = 14745599
        ColorPattern_45 = 16777116
        ColorPattern_46 = 16758465
    End Enum

    ''' <summary>
    ''' Values jump from 7 to 80, 90 and 99, so do not treat the range as contiguous when looping or
    ''' validating.
    ''' </summary>
    Public Enum FintechStaticStatus As Integer
        None = 0
        Imported = 1
        UnableAnalyze = 2
        DuplicateCheck = 3
        NeedDuplicateCheck = 4
        OverWriteCheck = 5
        CancelDelete = 6
        CancelNoSlip = 7
        UserAdd = 80
        ImportCompleted = 90
        ImportError = 99
    End Enum

    ''' <summary>
    ''' Comma-separated code lists without spaces; splitting on commas gives 8 codes for Ver27_0 and
    ''' 9 for Ver27_2. Match whole tokens, since a substring test for "6" would also hit "16".
    ''' </summary>
    Public Structure InvalidKazeiKbnFillter
        Public Const Ver27_0 As String = "16,26,46,47,56,57,66,67"
        Public Const Ver27_2 As String = "42,43,44,52,53,54,62,63,64"
    End Structure

    Public Enum KeyPress As Integer
        Plus = 0
        Minus = 1
        ' "+" adds a compound line, "-" a single-entry line (transfer slip entry).
        Plus_Add = 0
        FukugoKariPlus = 0
        Minus_Edit = 1
        TanisuFurikae = 1
    End Enum

    ''' <summary>
    ''' TokiMiman is 9, not 2, so the values do not form a contiguous range.
    ''' </summary>
    Public Enum KiKbn As Integer
        Yokuki = 0
        Toki = 1
        TokiMiman = 9
        ' The settlement months after the year end (13 and on), the same period as Yokuki.
        Kessan = 0
        Yokki = 0
        KianTsu = 0
        NewKi = 0
        TOUKI = 1
        TsukiTsu = 1
        KEIJO = 1
        Mishime = 1
        Mikai = 2
        Kbn_None = 10
        [Flag] = 11
        ZenkiOrToki = 12
        SystemUseKi = 13
        ChoneKeikasochi = 14
        カレント期 = 15
        ' The period after the year end (GetTsukiInfo 0); budget months of the next term.
        KamikiTyuukann = 0
        ' The current fiscal year (GetTsukiInfo 1, C_ZaiTsukisu accounting months 1-13, and the
        ' year-end date in GetZeiritsuValidDate).
        Kaikei = 1
        KariKikan = 1
        Second = 1
        Shimai = 1
        EndOfYear = 1
        Year = 1
        ' The year before the current one (GetTsukiInfo 2).
        Zenki = 2
        ' Tax-rate periods: a slip dated after ToJigyoNendo is ToJiki/Kichu (the year after,
        ' GetZeiritsuValidDate +3 months), any other slip ToTouki/Kimatsu.
        ToJiki = 0
        Kichu = 0
        ToTouki = 1
        Kimatsu = 1
        ' The current fiscal year: CF balances (M_ZaiCFZaimuZandaka KiKbn "1"), month editors,
        ' and the consumption-tax form period.
        ToujitsuDenpyou = 1
        ' The journal screens' month selector dates the current term's months by it (083
        ' frmZaiSwShiwakeInputBase.7.vb GetGetsujiSelectorFromDate/ToDate: it gives the
        ' calculation 1, the current year's months 1-13; any other term the next year's).
        KESSAN_1KI = 1
        Ki1 = 1
        Fudosanchi = 1
        ' The next term (0): the widest tax-rate date (GetZeiritsuValidDate), a slip dated after
        ' ToJigyoNendo (Kako), the journal tax guide (extended cut-offs), the settlement months
        ' (+13) and the journal error check's 翌期 (optOutputKbn1, which its screen maps to 0).
        YokkiKessan = 0
        Kako = 0
        AllKB = 0
        Shiwake = 0
        KisyoKeisan = 0
        KiKbn0 = 0
        KOREIJI = 0
        AllDeta = 0
        Kincho = 0
        ' The slip-date tax-rate guide of the error search settings (widest date, as Kako).
        DENPYO = 0
        ' The month editors of the Hj totals: 翌期 (Chokugo, Jigyou) against 当期 (Tsuki).
        Chokugo = 0
        Jigyou = 0
        ' The current term (1): a slip up to ToJigyoNendo, the check-period month editors and the
        ' journal error check's 当期 (optOutputKbn0, which its screen maps to 1).
        GenKi = 1
        Kitou = 1
        Creating = 1
        Tsuki = 1
        ' No term given (as Kbn_None).
        NoneKian = 10
        ' More names of the month editors and the tax-rate date, from their callers: the next term (0)
        ' for 翌期 radios, month counts that add 13 (or KessanTsuki) outside the current term, and the
        ' widest tax-rate date (GetZeiritsuValidDate of imports, masters and search settings).
        Yoki = 0
        Yokii = 0
        allTerm = 0
        KessanKi = 0
        Tsunokei = 0
        Honnen = 0
        Kouki = 0
        Zen = 0
        Menu = 0
        Kitsuki = 0
        Toshi = 0
        Nenji = 0
        [Next] = 0
        Standard = 0
        Zeiritsu = 0
        Zensouki = 0
        Saishin = 0
        IND = 0
        KI_KBN = 0
        SikinKeijou = 0
        ToMonth = 0
        JukinShiire = 0
        Invoice = 0
        Zaimu = 0
        ' The current term (1): 当期 radios, month counts used as they stand, the current-term
        ' consumption tax and the tax class guides of the master screens.
        forthcomingTerm = 1
        Tooki = 1
        Tou = 1
        ToTou = 1
        Tougi = 1
        Kiou = 1
        Tokizan = 1
        TouyonenEigyonenKobetu = 1
        Chokutsuki = 1
        Yobi = 1
        Zaigen = 1
        HonkiFw = 1
        Jikki = 1
        Kari = 1
        KiKbn1 = 1
        Tanki = 1
        Gessho = 1
        KaishiZandaka = 1
        KiKbn_Getsuji = 1
        Jigyo = 1
        Kikan = 1
        NowKi = 1
        ToujitsuKi = 1
        ToujitsuNarabini = 1
        Zaimu2 = 1
        Zaimusyo = 1
        Invalid = 1
        ShigyoKi = 1
        KiKbnGetsuji = 1
        ' The years before the current one (2): 前期/前々期 radios and year combos, 前年.
        NendoKessan = 2
        Zentoki = 2
        Zentsuki = 2
        ZenkinoNarabi = 2
        KiKbn_Zenki = 2
        Zennen = 2
        ' The current year under the names of the Sh/Bm output screens and the journal base (当期 = 1, 翌期 = 0).
        Hanki = 1
        Nennji = 0
        Gessji = 1
        Kihon = 1
        ' The month selector of the balance input follows the year chosen in its combo (1 当期, else 翌期).
        HaraidashiJigyouKi = 1
        HaraidashiHoukatsuShiyou = 0
    End Enum

    ''' <summary>
    ''' The dataVersion passed to ZandakaRecalcOnly (0 by default).
    ''' </summary>
    Public Enum ZandakaCalculateLogicKbn As Integer
        [Default] = 0
    End Enum

    ''' <summary>
    ''' The KiKbn of M_ZaiCFZandaka that a program writes (CF calculation: the current year).
    ''' </summary>
    Public Enum ProgramKbn As Integer
        CfCalc = 1
    End Enum

    ''' <summary>
    ''' 部門or科目 (0=部門) as NenkanToTsukigakuCalc takes it.
    ''' </summary>
    Public Enum BumonKbn As Integer
        Bumon = 0
    End Enum

    ''' <summary>
    ''' KbnNameID of M_ZaiKbnNameInfo (88: the securities categories of frmZaiMsKusYukashoken).
    ''' </summary>
    Public Enum KbnNameID As Integer
        YukashokenKbn = 88
    End Enum

    ''' <summary>
    ''' Numbered from 0 without gaps; append new members at the end so existing numbers stay
    ''' unchanged.
    ''' </summary>
    Public Enum UpdateMaster As Integer
        BasicInfo = 0
        KanjoKamoku = 1
        HojoKamoku = 2
        Bumon = 3
        TekiyoRenso = 4
        TekiyoKey = 5
        TekiyoCode = 6
        TekiyoRensoKey = 7
        TekiyoRensoCode = 8
        TekiyoKeyCode = 9
        TekiyoRensoKeyCode = 10
        ShiwakeJisho = 11
        KazeiKbn = 12
        KakuninMark = 13
        KakuteiTsuki = 14
        Shiwake = 15
        M_ZaiBunsanControl = 16
        確定 = 14
        仕訳 = 15
        ShiwakeI = 17
        Kamoku = 18
        Hojo = 19
        Jisho = 20
        Master = 21
        ZaiBasicInfo = 22
        ZaiFwKazeiKbn = 23
        ZAI_UPDMST_MS = 24
        TekiyoAll = 25
        TorihikisakiInfo = 26
        ZaiShiwakeTa = 27
        Shiharai_Nyukin = 28
        ShiwakeJishoZeiritsuChikan = 29
        ShiwakeStatus = 30
        SpShiwakeTable = 31
        M_Kigyo_Zaimu = 32
        M_Zaimu_Kanjo_Kamoku = 33
        M_Zaimu_Hojo_Kamoku = 34
        M_Zaimu_Bumon_Kanri = 35
        M_Zaimu_Teki_Renso = 36
        M_Zaimu_Teki_Key = 37
        M_Zaimu_Teki_Code = 38
        M_Zaimu_Teki_Renso_Key = 39
        M_Zaimu_Teki_Renso_Code = 40
        M_Zaimu_Teki_Key_Code = 41
        M_Zaimu_Teki_Renso_Key_Code = 42
        M_Zaimu_Tannitsu_Jisho = 43
        M_Zaimu_Shohizei = 44
        T_Zaimu_Kessanki = 45
        Zandaka = 46
        UpdateMasterHCurrent = 47
        ZAI_SW_TEKIYO_RENSO = 48
        ZAI_SW_TEKIYO_KEY = 49
        ZAI_SW_TEKIYO_CODE = 50
        MultiUser = 51
        KianDateHaneiInsert = 52
        ShiwakeSakujo = 53
        Project_Master = 54
        KyotsuhiBumon = 55
        BM = 56
    End Enum


    ''' <summary>No row (the month-balance input marks no previous month with it).</summary>
    Public Const VALUE_MINUS_ONE As Integer = -1

    ''' <summary>NaibuTorihikiKbn of the journal search patterns: 0 all, 1 with, 2 without internal transactions.</summary>
    Public Const NaibuTorihikiKbnAll As String = "0"
    Public Const NaibuTorihikiKbnNaibu As String = "1"
    Public Const NaibuTorihikiKbnExceptNaibu As String = "2"

    ''' <summary>DeleteKbn of the journal search patterns: 0 all, 1 only slips to delete, 2 only the others.</summary>
    Public Const DeleteKbnAll As String = "0"
    Public Const DeleteKbnKasen As String = "1"
    Public Const DeleteKbnNasi As String = "2"

    ''' <summary>The ProcessKbn of ZaiFw2AppointZandakaData (0: the plain balance read).</summary>
    Public Enum ProcessKbn As Integer
        ProcessKbn0 = 0
    End Enum

    ''' <summary>Tax class codes by kind: Huka (不課税) is the code 0.</summary>
    Public Enum Kazei As Integer
        Huka = 0
    End Enum

    ''' <summary>Settlement slips in the department allocation output (ZaiBmHaifugakuOutputCreateLogic): 1 with, 0 without.</summary>
    Public Enum KessanShiwakeHyoji As Integer
        Nashi = 0
        Ari = 1
    End Enum

    ''' <summary>Amounts of the department allocation output: 1 the month's amounts (発生), 2 the running totals (累計).</summary>
    Public Enum HasseiKarutai As Integer
        Hassei = 1
        Karutai = 2
    End Enum

    ''' <summary>Amount unit of the department allocation output: 0 yen, 1 thousands.</summary>
    Public Enum KingakuTaniKbn As Integer
        Yen = 0
        SenYen = 1
    End Enum


    ''' <summary>No internal ID (the guides test for -1).</summary>
    Public Const NAIBUID_NULL As Integer = -1

    ''' <summary>
    ''' The rows the journal search works on, by the calling screen: the single-entry rows of the journal
    ''' entry (0), the book rows of the cash book (1), the compound rows of the transfer slip (2).
    ''' </summary>
    Public Enum HyojiKeishiki As Integer
        Tannitsu = 0
        Chobo = 1
        Fukugo = 2
    End Enum

    ''' <summary>The month selector's mode in the journal holders: 0 months, 1 months with settlement, 2 the year.</summary>
    Public Enum ShoriTsukiKbn As Integer
        ShoriTsukiKbnGestuji = 0
        ShoriTsukiKbnKessan = 1
        ShoriTsukiKbnNenji = 2
        Getsuji = 0
        GetsujiKessan = 1
        Nenji = 2
    End Enum

    ''' <summary>
    ''' The closing kind of the closing statements (frmZaiKsInputShiji: 0 year-end, 1 interim, 2 quarterly);
    ''' Zensha asks the month table for the current year (GetTsukiInfo 1).
    ''' </summary>
    Public Enum KessanKbn As Integer
        KessanKai = 0
        ChukanKikan = 1
        Rinjikai = 2
        Zensha = 1
    End Enum

    ''' <summary>The period the journal list reads its months for (GetTsukiInfo): the current year.</summary>
    Public Enum InputKbn As Integer
        Nyuryoku = 1
    End Enum


    ''' <summary>The text an editable tax amount shows for zero.</summary>
    Public Const Zero As String = "0"

    ''' <summary>
    ''' The error text the transfer slip passes when it only recolours its claim-kind boxes: none, so no error
    ''' mark is set (SetSeikyuKbnBackColor marks an error for any other text).
    ''' </summary>
    Public Const SeikyuKbn As String = ""

    ''' <summary>
    ''' The claim kinds of the invoice special cases the transfer slip looks for (SeikyuKbn codes):
    ''' 特例税額, 特例税額(込み), 外貨税特例. None of them is in the seeded claim kinds, so the slip
    ''' leaves its claim boxes as they are.
    ''' </summary>
    Public Const SkTokuReZei As String = "4"
    Public Const SkTokuReKom As String = "5"
    Public Const SkGaikazeiTokuRe As String = "6"

    ''' <summary>
    ''' The background colours (ARGB) of a claim-kind box by its control kind 1, 2 and 3: the colours the
    ''' other journal screens give the same kinds (Invoice.ColorPattern Tokurei, Keikasochi, KeikasochiKimatsu).
    ''' </summary>
    Public Const BackColorYellow As Integer = &HFFFFFF00
    Public Const BackColorRed As Integer = &HFFFF8C00
    Public Const BackColorPink As Integer = &HFF9ACD32

    ''' <summary>
    ''' The row kind (GyoKbn) of the consumption tax error list: 1 the journal rows in error, the rows
    ''' whose slips the error list dialog shows (028 ZaiShKeisanOutputCreateLogic takes GyoKbn = 1 too).
    ''' </summary>
    Public Enum ChgGyoKbn As Integer
        SiireLoadBill = 1
    End Enum

    ''' <summary>
    ''' The cash-book codes of the receipt import's name matching (068 frmZaiFtReceiptDataImport):
    ''' the YosoKbn of the account a receipt is paid from (Debit, a deposit: 31112…) and of the card
    ''' payable it is charged to (Credit: 4…). The full codes are not in the callers: the plainest
    ''' 14-digit codes of those two groups, in the form of the cash code 31111120000000.
    ''' </summary>
    Public NotInheritable Class Suitocho
        Private Sub New()
        End Sub

        Public NotInheritable Class YosoKbn
            Private Sub New()
            End Sub

            Public Const Debit As String = "31112000000000"
            Public Const Credit As String = "40000000000000"
        End Class
    End Class

    ''' <summary>Active of the fintech categories and accounts (Integer): 1 in use.</summary>
    Public Enum Active As Integer
        Yes = 1
    End Enum

End Class
