''' <summary>
''' 在庫消費税設定情報取得クラス
''' </summary>
''' <remarks>過去書類の消費税設定がすでに変更されている場合に対応するため
''' 2015年の消費税増税時に制作（案件番号10178）</remarks>
Public Class ZaiShohizeiSetting
#Region "プライベート変数定義"
    ''' <summary>増税前情報</summary>
    Private earlyData As ShohizeiInfo
    ''' <summary>増税後情報</summary>
    Private laterData As ShohizeiInfo
    ''' <summary>増税前消費税の適用開始日</summary>
    Private applyDate As Date = Nothing
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' 消費税設定情報のコンストラクタ
    ''' </summary>
    ''' <param name="komonsakiInfo">顧問先情報データ</param>
    ''' <param name="basicInfo">基本情報データ</param>
    ''' <param name="earlyShohizeiInfo">増税前消費税情報（LoadZaiKomonsakiInfoByKeyの中でCmmKomonsakiEarlyShohizeiInfoの初期化を行っているため）</param>
    Public Sub New(ByVal komonsakiInfo As CmmKomonsakiInfoData, ByVal basicInfo As ZaiBasicInfoData, ByVal earlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData)
        ' Early settings exist only when an early-tax record was passed and its table holds at
        ' least one row; otherwise earlyData and applyDate keep their defaults, and
        ' GetShohizeiSetting then answers every date with laterData.
        If Not earlyShohizeiInfo Is Nothing AndAlso earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then
            ' The early instance starts from the current client and basic-info records and then
            ' takes values from the early record, so any field the early record does not replace
            ' still holds the current value.
            earlyData = New ShohizeiInfo(komonsakiInfo, earlyShohizeiInfo, basicInfo)
            ' Only the first row is read, and its ApplyDate becomes the boundary between early and
            ' later settings; any further rows are ignored.
            applyDate = earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0).ApplyDate
        End If
        ' The later settings are always built, from the current client and basic-info records
        ' alone, so GetShohizeiSetting has something to return whether or not early settings
        ' exist.
        laterData = New ShohizeiInfo(komonsakiInfo, basicInfo)
        komonsakiInfo = Nothing
        basicInfo = Nothing
        earlyShohizeiInfo = Nothing
    End Sub
#End Region

#Region "メソッド定義"
    ''' <summary>
    ''' ターゲットの日付に応じた消費税設定を返却します
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    Public Function GetShohizeiSetting(ByVal targetDate As Date) As ShohizeiInfo
        ' 適用開始日が設定されていないか
        ' ターゲット日付が適用開始日以降（等しい場合も含めて）であれば増税後消費税設定を返す
        If applyDate = Nothing OrElse targetDate >= applyDate Then
            ' Comparing a Date with Nothing compares it with Date.MinValue, so an unset boundary
            ' sends every date here; because the test is >=, a target equal to the boundary day
            ' also gets the later settings, e.g. boundary day D returns laterData for D and every
            ' later day.
            Return laterData
        Else
            ' Reached only for a target strictly before the boundary, and the boundary is set only
            ' in the same branch that builds earlyData, so earlyData has been assigned whenever
            ' this line runs.
            Return earlyData
        End If
    End Function
#End Region

    ''' <summary>
    ''' Holds one snapshot of consumption-tax settings: every value is copied in a constructor and
    ''' exposed only through read-only properties, so an instance does not change after it is built.
    ''' </summary>
    Public Class ShohizeiInfo
#Region "プロパティ定義"
        ''' <summary>課税区分</summary>
        Private _KazeiKbn As String
        ''' <summary>消費税処理方式</summary>
        Private _ShohizeiShoriHoho As String
        ''' <summary>仕入控除按分区分</summary>
        Private _ShirekojoAnbunKbn As Boolean
        ''' <summary>消費税額端数処理</summary>
        Private _ShohizeigakuHasuShori As String
        ''' <summary>事業分類区分</summary>
        Private _JigyobunruiKbn As Boolean
        ''' <summary>事業分類区分1</summary>
        Private _JigyoKbn1 As Boolean
        ''' <summary>事業分類名1</summary>
        Private _JigyoName1 As String
        ''' <summary>事業分類区分2</summary>
        Private _JigyoKbn2 As Boolean
        ''' <summary>事業分類名2</summary>
        Private _JigyoName2 As String
        ''' <summary>事業分類区分3</summary>
        Private _JigyoKbn3 As Boolean
        ''' <summary>事業分類名3</summary>
        Private _JigyoName3 As String
        ''' <summary>事業分類区分4</summary>
        Private _JigyoKbn4 As Boolean
        ''' <summary>事業分類名4</summary>
        Private _JigyoName4 As String
        ''' <summary>事業分類区分5</summary>
        Private _JigyoKbn5 As Boolean
        ''' <summary>事業分類名5</summary>
        Private _JigyoName5 As String
        ''' <summary>事業分類区分6</summary>
        Private _JigyoKbn6 As Boolean
        ''' <summary>事業分類名6</summary>
        Private _JigyoName6 As String
        ''' <summary>純通割合</summary>
        Private _JunzuruWariai As Decimal

        ''' <summary>免税事業者用消費税計算</summary>
        Private _MenzeiShohizeiCalcKbn As Boolean
        ''' <summary>事業分類計算方法</summary>
        Private _JigyobunruiHohoKbn As String
        ''' <summary>ダイレクト納付区分</summary>
        Private _DirectDebitKbn As String
        ''' <summary>消費税計算方法区分</summary>
        ''' <remarks>Kazeiだけでなくどのデータベースでもこの方法を使う場合は親クラスで保持する変数へ移行してください</remarks>
        Private _ShohizeiCalcMethodKbn As String

        ''' <summary>仕訳課対チェックレベル</summary>
        Private _ShiwakeKazeiCheckLevelKbn As String

        ''' <summary>年一括計算区分</summary>
        Private _NenIkkatsuKeisanHoho As Boolean
        ''' <summary>年一括計算区分</summary>
        Private _NenIkkatsuKeisanType As Boolean

        ''' <summary>計算方法新税率適用期間</summary>
        Private _UseBeforeTermNewTax As Int32
        ''' <summary>免税事業者判定</summary>
        Private _IsMenzei As Boolean

        ''' <summary>
        ''' Each property below returns its backing field unchanged and computes nothing; the fields
        ''' are filled by SetStanderd and, for early instances, by the overlay in the three-argument
        ''' constructor.
        ''' </summary>
        Public ReadOnly Property KazeiKbn As String
            Get
                Return _KazeiKbn
            End Get
        End Property

        Public ReadOnly Property ShohizeiShoriHoho As String
            Get
                Return _ShohizeiShoriHoho
            End Get
        End Property

        Public ReadOnly Property ShirekojoAnbunKbn As Boolean
            Get
                Return _ShirekojoAnbunKbn
            End Get
        End Property

        Public ReadOnly Property ShohizeigakuHasuShori As String
            Get
                Return _ShohizeigakuHasuShori
            End Get
        End Property

        Public ReadOnly Property JigyobunruiKbn As Boolean
            Get
                Return _JigyobunruiKbn
            End Get
        End Property

        Public ReadOnly Property JigyoKbn1 As Boolean
            Get
                Return _JigyoKbn1
            End Get
        End Property

        Public ReadOnly Property JigyoName1 As String
            Get
                Return _JigyoName1
            End Get
        End Property

        Public ReadOnly Property JigyoKbn2 As Boolean
            Get
                Return _JigyoKbn2
            End Get
        End Property

        Public ReadOnly Property JigyoName2 As String
            Get
                Return _JigyoName2
            End Get
        End Property

        Public ReadOnly Property JigyoKbn3 As Boolean
            Get
                Return _JigyoKbn3
            End Get
        End Property

        Public ReadOnly Property JigyoName3 As String
            Get
                Return _JigyoName3
            End Get
        End Property

        Public ReadOnly Property JigyoKbn4 As Boolean
            Get
                Return _JigyoKbn4
            End Get
        End Property

        Public ReadOnly Property JigyoName4 As String
            Get
                Return _JigyoName4
            End Get
        End Property

        Public ReadOnly Property JigyoKbn5 As Boolean
            Get
                Return _JigyoKbn5
            End Get
        End Property

        Public ReadOnly Property JigyoName5 As String
            Get
                Return _JigyoName5
            End Get
        End Property

        Public ReadOnly Property JigyoKbn6 As Boolean
            Get
                Return _JigyoKbn6
            End Get
        End Property

        Public ReadOnly Property JigyoName6 As String
            Get
                Return _JigyoName6
            End Get
        End Property

        Public ReadOnly Property JunzuruWariai As Decimal
            Get
                Return _JunzuruWariai
            End Get
        End Property

        Public ReadOnly Property MenzeiShohizeiCalcKbn As Boolean
            Get
                Return _MenzeiShohizeiCalcKbn
            End Get
        End Property

        Public ReadOnly Property JigyobunruiHohoKbn As String
            Get
                Return _JigyobunruiHohoKbn
            End Get
        End Property

        Public ReadOnly Property DirectDebitKbn As String
            Get
                Return _DirectDebitKbn
            End Get
        End Property

        Public ReadOnly Property ShohizeiCalcMethodKbn As String
            Get
                Return _ShohizeiCalcMethodKbn
            End Get
        End Property

        Public ReadOnly Property ShiwakeKazeiCheckLevelKbn As String
            Get
                Return _ShiwakeKazeiCheckLevelKbn
            End Get
        End Property

        Public ReadOnly Property NenIkkatsuKeisanHoho As Boolean
            Get
                Return _NenIkkatsuKeisanHoho
            End Get
        End Property

        Public ReadOnly Property NenIkkatsuKeisanType As Boolean
            Get
                Return _NenIkkatsuKeisanType
            End Get
        End Property

        Public ReadOnly Property UseBeforeTermNewTax As Int32
            Get
                Return _UseBeforeTermNewTax
            End Get
        End Property

        ''' <summary>
        ''' Derived rather than read from any record: each constructor sets it from the final
        ''' KazeiKbn and MenzeiShohizeiCalcKbn values.
        ''' </summary>
        Public ReadOnly Property IsMenzei As Boolean
            Get
                Return _IsMenzei
            End Get
        End Property
#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="komonsakiInfo">顧問先情報データ</param>
        ''' <param name="basicInfo">基本情報データ</param>
        Public Sub New(ByVal komonsakiInfo As CmmKomonsakiInfoData, ByVal basicInfo As ZaiBasicInfoData)
            ' Fills every field from the current records first; the exempt test below reads those
            ' values, so it must run after this call.
            SetStanderd(komonsakiInfo, basicInfo)

            ' Exempt only when the tax category is "0" and the exempt-calculation flag is off; for
            ' example KazeiKbn "0" with MenzeiShohizeiCalcKbn True gives False, and KazeiKbn "1"
            ' gives False whatever the flag.
            If _KazeiKbn = "0" AndAlso _MenzeiShohizeiCalcKbn = False Then
                _IsMenzei = True
            Else
                _IsMenzei = False
            End If

            komonsakiInfo = Nothing
            basicInfo = Nothing
        End Sub

        ''' <summary>
        ''' Shared by both constructors: takes the category, processing, rounding and business-type
        ''' fields from the client table and the calculation and check settings from the basic-info
        ''' table, reading row 0 of each, so each table needs at least one row.
        ''' </summary>
        Private Sub SetStanderd(ByVal komonsakiInfo As CmmKomonsakiInfoData, ByVal basicInfo As ZaiBasicInfoData)
            ' Only the first client row is read; any other rows are ignored.
            With komonsakiInfo.M_CmmKomonsakiInfo(0)
                _KazeiKbn = .KazeiKbn
                _ShohizeiShoriHoho = .ShohizeiShoriHoho
                _ShirekojoAnbunKbn = .ShirekojoAnbunKbn
                _ShohizeigakuHasuShori = .ShohizeigakuHasuShori
                _JigyobunruiKbn = .JigyobunruiKbn
                _JigyoKbn1 = .JigyoKbn1
                _JigyoName1 = .JigyoName1
                _JigyoKbn2 = .JigyoKbn2
                _JigyoName2 = .JigyoName2
                _JigyoKbn3 = .JigyoKbn3
                _JigyoName3 = .JigyoName3
                _JigyoKbn4 = .JigyoKbn4
                _JigyoName4 = .JigyoName4
                _JigyoKbn5 = .JigyoKbn5
                _JigyoName5 = .JigyoName5
                _JigyoKbn6 = .JigyoKbn6
                _JigyoName6 = .JigyoName6
                _JunzuruWariai = .JunzuruWariai
            End With
            ' Of these basic-info values only MenzeiShohizeiCalcKbn, JigyobunruiHohoKbn and
            ' ShohizeiCalcMethodKbn can be replaced by the early overlay; DirectDebitKbn,
            ' ShiwakeKazeiCheckLevelKbn, both NenIkkatsu flags and UseBeforeTermNewTax are
            ' identical in early and later instances.
            With basicInfo.M_ZaiBasicInfo(0)
                _MenzeiShohizeiCalcKbn = .MenzeiShohizeiCalcKbn
                _JigyobunruiHohoKbn = .JigyobunruiHohoKbn
                _DirectDebitKbn = .DirectDebitKbn
                _ShohizeiCalcMethodKbn = .ShohizeiCalcMethodKbn
                _ShiwakeKazeiCheckLevelKbn = .ShiwakeKazeiCheckLevelKbn
                _NenIkkatsuKeisanHoho = .NenIkkatsuKeisanHoho
                _NenIkkatsuKeisanType = .NenIkkatsuKeisanType
                _UseBeforeTermNewTax = .UseBeforeTermNewTax
            End With
        End Sub

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="komonsakiInfo">顧問先情報データ</param>
        ''' <param name="earlyShohizeiInfo">消費税情報データ</param>
        ''' <param name="basicInfo">基本情報データ</param>
        Public Sub New(ByVal komonsakiInfo As CmmKomonsakiInfoData, ByVal earlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData, ByVal basicInfo As ZaiBasicInfoData)
            ' Starts from the current values so that whatever the overlay below leaves alone, such
            ' as ShohizeiShoriHoho and ShohizeigakuHasuShori, matches the later settings.
            SetStanderd(komonsakiInfo, basicInfo)

            ' 課税区分が変わっていないか、もしくは免税事業者の場合消費税情報を設定する
            If earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0).KazeiKbn = komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn _
            OrElse earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0).KazeiKbn = "0" Then
                ' In this branch only the category, the exempt-calculation flag and the
                ' calculation method come from the early record, while apportionment, the
                ' business-type flags and names and the ratio stay current; for example current
                ' "1" with early "0", or current "1" with early "1", lands here.
                _KazeiKbn = earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0).KazeiKbn
                _MenzeiShohizeiCalcKbn = earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0).MenzeiShohizeiCalcKbn
                _ShohizeiCalcMethodKbn = earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0).ShohizeiCalcMethodKbn
            Else
                ' Categories differ and the early one is not "0", e.g. current "0" with early "1":
                ' the early record then also replaces the apportionment flag, all six
                ' business-type flags and names, the ratio and the business-type calculation
                ' method.
                With earlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0)
                    _KazeiKbn = .KazeiKbn
                    _ShirekojoAnbunKbn = .ShirekojoAnbunKbn
                    _JigyobunruiKbn = .JigyobunruiKbn
                    _JigyoKbn1 = .JigyoKbn1
                    _JigyoName1 = .JigyoName1
                    _JigyoKbn2 = .JigyoKbn2
                    _JigyoName2 = .JigyoName2
                    _JigyoKbn3 = .JigyoKbn3
                    _JigyoName3 = .JigyoName3
                    _JigyoKbn4 = .JigyoKbn4
                    _JigyoName4 = .JigyoName4
                    _JigyoKbn5 = .JigyoKbn5
                    _JigyoName5 = .JigyoName5
                    _JigyoKbn6 = .JigyoKbn6
                    _JigyoName6 = .JigyoName6
                    _JunzuruWariai = .JunzuruWariai
                    _MenzeiShohizeiCalcKbn = .MenzeiShohizeiCalcKbn
                    _JigyobunruiHohoKbn = .JigyobunruiHohoKbn
                    _ShohizeiCalcMethodKbn = .ShohizeiCalcMethodKbn
                End With
            End If

            ' Repeats the exempt test after the overlay, so IsMenzei reflects the early category
            ' and flag rather than the current ones; moving it above the overlay would give the
            ' current record's answer.
            If _KazeiKbn = "0" AndAlso _MenzeiShohizeiCalcKbn = False Then
                _IsMenzei = True
            Else
                _IsMenzei = False
            End If

            earlyShohizeiInfo = Nothing
            basicInfo = Nothing
        End Sub
#End Region
    End Class
End Class
