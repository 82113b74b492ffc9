' Holds the shared codes for the consumption-tax calculation and the objects that carry its
' results between callers. Several constants line up by value and must change together. The
' form-code strings "0" to "6" match the numeric members of ShinkokushoYoshikiKbn. The tax-type
' codes "0" to "2" appear in three places with the same meaning. ZaiShHonsokuCalcData keeps one
' DataSet per work table and maps each work-table name constant to its DataSet, and its shared
' name-list functions return only names that this mapping resolves.
' ZaiShJigyokubunbetsuOutputResultData is a plain holder whose sets stay Nothing until whoever
' builds it assigns them.
Option Explicit On
Option Strict On

''' <summary>
''' Most nested classes below have a private constructor, so they cannot be created from outside and
''' are used only through their Shared constants and functions.
''' </summary>
Public Class ZaiShConst
    ''' <summary>
    ''' 課税区分：簡易課税 (KomonsakiKazeiKubun.KaniKazei と同じコード)
    ''' </summary>
    Public Const KazeiKbnKaniKazei As String = "1"

    ''' <summary>
    ''' 消費税申告書様式区分
    ''' </summary>
    Public Class ShohizeiShinkokushoYoshikiKubun
        ''' <summary>
        ''' Codes run "0" to "6" in the same order and with the same numbers as
        ''' ShinkokushoYoshikiKbn, e.g. R02April "5" corresponds to Reiwa2Nen4Gatsu = 5. Under
        ''' Option Strict On, going from one to the other needs an explicit conversion, and a new
        ''' form needs both a code here and a matching enum member.
        ''' </summary>
        Public Const H09April As String = "0"
        Public Const H26April As String = "1"
        Public Const H27April As String = "2"
        Public Const H27October As String = "3"
        Public Const R01October As String = "4"
        Public Const R02April As String = "5"
        Public Const R05October As String = "6"

        ''' <summary>
        ''' Private so the class cannot be instantiated; its constants are read through the class
        ''' name.
        ''' </summary>
        Private Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' 付表様式区分
    ''' </summary>
    ''' <remarks>単一税率か、複数税率かの区分</remarks>
    Public Class FuhyoYoshikiKubun
        ''' <summary>
        ''' Stored as strings, so a stored value is compared against these constants, not against
        ''' the numbers 0 or 1.
        ''' </summary>
        Public Const ZeiritsuTanitsu As String = "0"
        Public Const ZeiritsuFukusu As String = "1"
        Private Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' 事業者の課税事業者区分
    ''' </summary>
    Public Class KomonsakiKazeiKubun
        ''' <summary>
        ''' The same three codes appear as ZaiShDataConst.ShohizeiKazeiKubunMenzei, Kanni and
        ''' Honsoku; the two checks below classify a stored code against them.
        ''' </summary>
        Public Const Menzei As String = "0"
        Public Const KaniKazei As String = "1"
        Public Const HonsokuKazei As String = "2"
        Private Sub New()
        End Sub

        ''' <summary>
        ''' 簡易課税かどうか
        ''' </summary>
        Public Shared Function IsKaniKazei(ByVal kazeuKubun As String) As Boolean
            ' Equals is called on the constant, not on the argument, so a Nothing argument gives
            ' False instead of throwing. The match is exact and case-sensitive: "1" gives True,
            ' while " 1" or "01" gives False.
            Dim result As Boolean = False
            If KaniKazei.Equals(kazeuKubun) Then
                result = True
            End If
            Return result
        End Function

        ''' <summary>
        ''' 一般課税かどうか
        ''' </summary>
        Public Shared Function IsIppanKazei(ByVal kazeuKubun As String) As Boolean
            ' Counts both "0" and "2" and leaves only "1" out, so for the three known codes the
            ' result is the opposite of IsKaniKazei. For any other string, including Nothing, both
            ' functions return False.
            Dim result As Boolean = False
            ' The array literal is built on every call and searched with Enumerable.Contains using
            ' default string equality, e.g. "2" gives True and "1" gives False.
            If {Menzei, HonsokuKazei}.Contains(kazeuKubun) Then
                result = True
            End If
            Return result
        End Function

    End Class

    ''' <summary>
    ''' 還付様式区分
    ''' </summary>
    Public Class KanpuYoshikiKubun
        ''' <summary>
        ''' As with the other nested classes here, callers compare stored values against these
        ''' string constants rather than the literal text.
        ''' </summary>
        Public Const ShiireKojoMeisai As String = "0"
        Public Const KanpuShinkokuMeisai As String = "1"
        Private Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' The base values 0 to 5 and the total 9 stand apart from the pairs 11 to 18. In each pair the
    ''' odd value is a 控除 member and the next even value is the 返還 member for the same percentage,
    ''' e.g. Kojo50 = 13 and Henkan50 = 14.
    ''' </summary>
    Public Enum ShiireKamotsuKbn
        '課税売上対応区分
        Shiire = 0
        Kamotsu = 1
        Henkan = 2
        Tanaoroshi = 3
        Tokushi = 4
        TokuHen = 5
        Gokei = 9

        Kojo80 = 11
        Henkan80 = 12
        Kojo50 = 13
        Henkan50 = 14
        Kojo70 = 15
        Henkan70 = 16
        Kojo30 = 17
        Henkan30 = 18

        '同じ区分の別名（呼び出し側の名前）
        None = Shiire
        Henkanhin = Henkan
        ShiharaiTaikaTento = Tokushi
        ShiharaiTaikaChukai = TokuHen
        ShiireUriage80 = Kojo80
        HenkanKin80 = Henkan80
        ShiireUriage50 = Kojo50
        HenkanKin50 = Henkan50
        ShiireUriage70 = Kojo70
        HenkanKin70 = Henkan70
        ShiireUriage30 = Kojo30
        HenkanKin30 = Henkan30
    End Enum

    ''' <summary>
    ''' 新形式申告区分
    ''' </summary>
    Public Enum ShinkokushoYoshikiKbn
        ''' <summary>
        ''' Later forms have larger numbers, so an ordered comparison such as &gt;=
        ''' Reiwa1stNen10Gatsu selects that form and every later one. Kanni and Sonota at 7 and 8
        ''' are also larger and pass the same test.
        ''' </summary>
        Heisei9Nen4Gatsu = 0
        Heisei26Nen4Gatsu = 1
        Heisei27Nen4Gatsu = 2
        Heisei27Nen10Gatsu = 3
        Reiwa1stNen10Gatsu = 4 '令和元年10月1日新様式

        Reiwa2Nen4Gatsu = 5 '2020/03/26 令和2年4月から新申告書様式変更

        Reiwa5Nen10Gatsu = 6 '令和5年10月1日新様式

        '同じ様式の別名（呼び出し側の名前）
        Shinkokusho_OLD_YOSHIKI = Heisei9Nen4Gatsu
        Shinkokusho_1ST_YOSHIKI = Heisei26Nen4Gatsu
        Shinkokusho_2ND_YOSHIKI = Heisei27Nen4Gatsu
        Shinkokusho_3RD_YOSHIKI = Heisei27Nen10Gatsu
        Shinkokusho_4TH_YOSHIKI = Reiwa1stNen10Gatsu
        Shinkokusho_5TH_YOSHIKI = Reiwa2Nen4Gatsu
        Shinkokusho_6TH_YOSHIKI = Reiwa5Nen10Gatsu
        Tanitsu = Heisei9Nen4Gatsu
        Kukubun20Per = Heisei26Nen4Gatsu
        Kukubun30Per = Heisei27Nen4Gatsu
        Kukubun100Per = Heisei27Nen10Gatsu
        Kukubun10Per8Per = Reiwa1stNen10Gatsu
        Kukubun10Per8PerKeigen = Reiwa2Nen4Gatsu
        Chowa1Gou = Heisei9Nen4Gatsu
        Chowa2Gou = Heisei26Nen4Gatsu
        Chowa3Gou = Heisei27Nen4Gatsu
        Chowa3GouGenmen = Heisei27Nen10Gatsu
        Chowa4Gou = Reiwa1stNen10Gatsu
        Chowa5Gou = Reiwa2Nen4Gatsu
        yr24_aug = Heisei9Nen4Gatsu
        yr24_sep = Heisei26Nen4Gatsu
        yr24_nov_26_mar = Heisei27Nen4Gatsu
        yr99_dec = Heisei27Nen10Gatsu
        Hon19kou = Heisei26Nen4Gatsu
        Hon19kou2 = Heisei27Nen4Gatsu
        Hon23kouKikansetto = Heisei27Nen10Gatsu
        Hon26Kou = Reiwa1stNen10Gatsu
        Hon30Kou = Reiwa5Nen10Gatsu
        Bunkatsu_Kojin = Reiwa1stNen10Gatsu
        Bunkatsu_Hojin = Reiwa2Nen4Gatsu
        Reiwa2Nen_New_AfterPlan = Reiwa2Nen4Gatsu

        '期間から決まらない区分（様式の値と重ならない番号）
        Kanni = 7
        Sonota = 8
    End Enum

    ''' <summary>
    ''' Members fall into numeric ranges: 0 to 16 for the base items, 50 to 67 and 80 to 109 for the
    ''' recalculated items, 200 to 215 for the grid kinds, and 999 for Any. The gaps between ranges
    ''' let a range gain members without renumbering another.
    ''' </summary>
    Public Enum ShohizeiUchiwakeID
        'ベース
        KazeiHyojun = 0                    '付表２-    (3)
        KashiDaoreKaishu = 1               '付表２-    (4)
        KazeiShiire = 2                    '付表２-    (1)
        KazeiKamotsu = 3                   '付表２-    (2)
        HenkantoTaika = 4                  '付表２-    (5)
        KashiDaoreZeigaku = 5              '付表２-    (4)-2
        KazeiShiireHenkan = 6              '付表２-    (5)-2
        Tanaoroshi = 7                     '付表２-    (7)-3
        KazeiShiire80PerKojo = 8           '付表２-    (15)or(81)
        KazeiShiireHenkan80PerKojo = 9     '付表２-    (5)-3
        KazeiShiire50PerKojo = 10          '付表２-    (23)or(88)
        KazeiShiireHenkan50PerKojo = 11    '付表２-    (5)-4
        KazeiShiire70PerKojo = 12          'ZaiS2Kojo70
        KazeiShiireHenkan70PerKojo = 13    'ZaiS2Knp70
        KazeiShiire30PerKojo = 14          'ZaiS2Kojo30
        KazeiShiireHenkan30PerKojo = 15    'ZaiS2Knp30
        '課税仕入れ（及び課税貨物）※控除対象仕入れ税額計算表２の表(15)(16)及び表(23)(24)を含む
        KazeiShiireOyobiKazeiKamotsu = 16  '付表２-(6)+(13)

        '再集計（新様式付表22)
        ShiireKazei = 50
        ShiireHiKazei = 51
        Shiire = 52
        KamotsuKazei = 53
        KamotsuHiKazei = 54
        Kamotsu = 55
        HenkanKazei = 56
        HenkanHiKazei = 57
        Henkan = 58
        TanaoroshiKazei = 59
        TanaoroshiHiKazei = 60
        TanaoroshiMeisai = 61
        KazeiTokuteiKazeiShiire = 62
        HiKazeiTokuteiKazeiShiire = 63
        TokuteiKazeiShiire = 64
        KazeiTokuteiKazeiShiireHenkan = 65
        HiKazeiTokuteiKazeiShiireHenkan = 66
        TokuteiKazeiShiireHenkan = 67

        ''' <summary>
        ''' The same threes continue from 80 to 109 for 貨物. 国税 comes first, then 地方消費税, then the 80,
        ''' 50, 70 and 30 percent 控除 purchases with their 返還, e.g. KamotsuShiireKazei50PerKojo 92,
        ''' KamotsuShiireHiKazei50PerKojo 93, KamotsuShiire50PerKojo 94.
        ''' </summary>
        KamotsuKazeiKokuzei = 80
        KamotsuHiKazeiKokuzei = 81
        KamotsuKokuzei = 82
        KamotsuKazeiChihoShohizei = 83
        KamotsuHiKazeiChihoShohizei = 84
        KamotsuChihoShohizei = 85
        KamotsuShiireKazei80PerKojo = 86
        KamotsuShiireHiKazei80PerKojo = 87
        KamotsuShiire80PerKojo = 88
        KamotsuHenkanKazei80PerKojo = 89
        KamotsuHenkanHiKazei80PerKojo = 90
        KamotsuHenkan80PerKojo = 91
        KamotsuShiireKazei50PerKojo = 92
        KamotsuShiireHiKazei50PerKojo = 93
        KamotsuShiire50PerKojo = 94
        KamotsuHenkanKazei50PerKojo = 95
        KamotsuHenkanHiKazei50PerKojo = 96
        KamotsuHenkan50PerKojo = 97
        KamotsuShiireKazei70PerKojo = 98
        KamotsuShiireHiKazei70PerKojo = 99
        KamotsuShiire70PerKojo = 100
        KamotsuHenkanKazei70PerKojo = 101
        KamotsuHenkanHiKazei70PerKojo = 102
        KamotsuHenkan70PerKojo = 103
        KamotsuShiireKazei30PerKojo = 104
        KamotsuShiireHiKazei30PerKojo = 105
        KamotsuShiire30PerKojo = 106
        KamotsuHenkanKazei30PerKojo = 107
        KamotsuHenkanHiKazei30PerKojo = 108
        KamotsuHenkan30PerKojo = 109

        ' The grid kinds inside the breakdown screen's sales and purchase sheets (each its own value).
        ZaiKcShohizeiTsukeUriage = 200
        ZaiKcShohizeiTsukeSonotaUriage = 201
        ZaiKcShohizeiTsukeKadoKenUriage = 202
        ZaiKcShohizeiTsukeYushutsuMenjo = 203
        ZaiKcShohizeiKomiUriage = 204
        ZaiKcShohizeiKomiYushutsuMenjo = 205
        ZaiKcShohizeiKomiB = 206
        ZaiKcShohizeiKomiYushutsuMenjoB = 207
        ZaiKcShohizeiKomiC = 208
        ZaiKcShohizeiKomiYushutsuMenjoC = 209
        ZaiKcShohizeiKomiD = 210
        ZaiKcShohizeiKomiYushutsuMenjoD = 211
        ZaiKcShohizeiKeisanUriageUchiwakehyou = 212
        ZaiKcShohizeiKeisanUriageUchiwakehyou1 = 213
        ZaiKcShohizeiKeisanDetail = 214
        ZaiKcShohizeiKeisanDetailUriage = 215

        ''' <summary>
        ''' 999 lies outside every range, so it cannot coincide with a real breakdown item.
        ''' </summary>
        Any = 999
    End Enum

    ''' <summary>The period (Kikan 1 to 3) of the divided consumption-tax periods (C_ZaiDivideJudgement.Kikan).</summary>
    Public Enum ZaiShKeisanKbn As Integer
        ''' <summary>
        ''' Numbering starts at 1, so an unassigned variable of this type holds 0, which matches no
        ''' member; 0 therefore means no period has been set.
        ''' </summary>
        Kikan1 = 1
        Kikan2 = 2
        Kikan3 = 3
    End Enum
End Class

''' <summary>
''' 消費税データクラス定数クラス
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("11.1.0")>
Public Class ZaiShDataConst
    ''' <summary>
    ''' The sales/purchase, 集計表, 科目 and 課税区分 codes below all start at "0", and "0" means something
    ''' different in each group. A stored value must be compared with the constants of its own
    ''' group.
    ''' </summary>
    Public Const UriageShiireKubunUriage As String = "0"
    Public Const UriageShiireKubunShiire As String = "1"

    ''' <summary>
    ''' Only two members with explicit values; casting any other integer to this type compiles but
    ''' yields an unnamed value.
    ''' </summary>
    Public Enum YosoBetsuShutsuryokuIchiKubun
        UriageYosoGokei = 16
        ShiireYosoGokei = 40
    End Enum

    Public Const ShukeiHyoKubunKazeiTorihiki As String = "0"
    Public Const ShukeiHyoKubunKazeiShiire As String = "1"
    Public Const ShukeiHyoKubunTokuteiKazeiShiire As String = "2"
    Public Const ShukeiHyoKubunKazeiKamotsu As String = "3"
    Public Const KamokuKubunKanjoKamoku As String = "0"
    Public Const KamokuKubunHojoKamoku As String = "1"
    ''' <summary>
    ''' These are the same codes as ZaiShConst.KomonsakiKazeiKubun, so
    ''' KomonsakiKazeiKubun.IsKaniKazei(ShohizeiKazeiKubunKanni) returns True.
    ''' </summary>
    Public Const ShohizeiKazeiKubunMenzei As String = "0"
    Public Const ShohizeiKazeiKubunKanni As String = "1"
    Public Const ShohizeiKazeiKubunHonsoku As String = "2"
End Class

''' <summary>
''' Keeps each work table's data in its own DataSet field behind a read/write property. A setter
''' replaces the reference held, so a caller still holding the old DataSet keeps an object that is
''' no longer returned here.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("11.1.0")>
Public Class ZaiShHonsokuCalcData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' Every field starts as an empty DataSet, so a getter returns a usable object unless Nothing
    ''' has been assigned through its setter.
    ''' </summary>
    Private m_Fhyo2IppanDs As New DataSet
    Private m_ShinkokushoIppanDs As New DataSet
    Private m_ShzBaseDs As New DataSet

    ''' <summary>
    ''' These sets, like the V272 sets further down, have no table-name constant and are reached
    ''' only through their properties, never through GetMatchDataSetProperty.
    ''' </summary>
    Private m_Shz8perFhyo1Ds As New DataSet
    Private m_Shz8perFhyo2Ds As New DataSet
    Private m_Shz8perFhyo22Ds As New DataSet
    Private m_Shz8perShinkokushoIppanDs As New DataSet

    '2016/11/15 新様式参照用
    '10%計算ワークテーブルを持っており、そこからデータの受け渡しをする
    Public Const TableName10PerFuhyo11 As String = "T_Shz10PerFhyo1_1Ippan"              '新様式付表1-1
    Public Const TableName10PerFuhyo12 As String = "T_Shz10PerFhyo1_2Ippan"              '新様式付表1-2
    Public Const TableName10PerFuhyo21 As String = "T_Shz10PerFhyo2_1Ippan"              '新様式付表2-1
    Public Const TableName10PerFuhyo22 As String = "T_Shz10PerFhyo2_2Ippan"              '新様式付表2-2
    Public Const TableName10PerShinkokushoIppan As String = "T_Shz10PerShinkokushoIppan" '新様式申告書
    Public Const TableName10PerKazeihyojun As String = "T_Shz10PerKazeihyojun"           '新様式課税仕入れ計算表
    Public Const TableName10PerT05x01 As String = "T_Shz10PerT05x01x"                    '新様式 控除仕入れ税額計算表①
    Public Const TableName10PerT05x02 As String = "T_Shz10PerT05x02x"                    '新様式 控除仕入れ税額計算表②
    Public Const TableName10PerT05x03 As String = "T_Shz10PerT05x03x"                    '新様式 控除仕入れ税額計算表③

    '2023/10/04 新様式番号用
    Public Const TableNameVR030Fuhyo13 As String = "T_ShzVR030Fhyo1_3Ippan"             '新様式付表1-3
    Public Const TableNameVR030Fuhyo21 As String = "T_ShzVR030Fhyo2_1Ippan"             '新様式付表2-1
    Public Const TableNameVR030Fuhyo22 As String = "T_ShzVR030Fhyo2_2Ippan"             '新様式付表2-2
    Public Const TableNameVR030Fuhyo23 As String = "T_ShzVR030Fhyo2_3Ippan"             '新様式付表2-3

    ''' <summary>
    ''' Differs from TableName10PerShinkokushoIppan, so the two 申告書 tables resolve to different
    ''' DataSets.
    ''' </summary>
    Public Const TableNameVR051ShinkokushoIppan As String = "T_ShzVR051ShinkokushoIppan"    '新様式申告書 ※VR051と030では名称に差異あり(記録No.657から）
    Public Const TableNameVR051Fhyo21 As String = "T_ShzVR051Fhyo2_1Ippan"             '新様式付表2-1
    Public Const TableNameVR051Fhyo22 As String = "T_ShzVR051Fhyo2_2Ippan"             '新様式付表2-2
    Public Const TableNameVR051Fhyo23 As String = "T_ShzVR051Fhyo2_3Ippan"             '新様式付表2-3
    Public Const TableNameVR051Fhyo6 As String = "T_ShzVR051Fhyo6x"                    '新様式附表6

    '2020年度改正対応
    Private _ShzV272Fhyo1Ds As New DataSet
    Private _ShzV272Fhyo2Ds As New DataSet
    Private _ShzV272Fhyo22Ds As New DataSet
    Private _ShzV272ShinkokushoIppanDs As New DataSet
    Private _ShzV272TokuKazeiShiireDs As New DataSet

    '10%分テーブル
    Private _Shz10PerFuhyo11Ds As New DataSet
    Private _Shz10PerFuhyo12Ds As New DataSet
    Private _Shz10PerFuhyo21Ds As New DataSet
    Private _Shz10PerFuhyo22Ds As New DataSet
    Private _Shz10PerShinkokushoIppanDs As New DataSet
    Private _Shz10PerKazeihyojunDs As New DataSet
    Private _Shz10PerT05x01xDs As New DataSet
    Private _Shz10PerT05x02xDs As New DataSet
    Private _Shz10PerT05x03xDs As New DataSet

    '新様式申告書(VR30)
    Private _ShzVR030Fuhyo13Ds As New DataSet
    Private _ShzVR030Fuhyo21Ds As New DataSet
    Private _ShzVR030Fuhyo22Ds As New DataSet
    Private _ShzVR030Fuhyo23Ds As New DataSet

    '新様式申告書(VR51)
    Private _ShzVR051ShinkokushoIppanDs As New DataSet
    Private _ShzVR051Fhyo21Ds As New DataSet
    Private _ShzVR051Fhyo22Ds As New DataSet
    Private _ShzVR051Fhyo23Ds As New DataSet
    Private _ShzVR051Fhyo6xDs As New DataSet

    ''' <summary>
    ''' Each property below only reads or replaces its field without checks. Assigning Nothing is
    ''' accepted, and later readers then receive Nothing.
    ''' </summary>
    Public Property Fhyo2IppanDs() As DataSet
        Get
            Return Me.m_Fhyo2IppanDs
        End Get
        Set(ByVal Value As DataSet)
            Me.m_Fhyo2IppanDs = Value
        End Set
    End Property
    Public Property ShinkokushoIppanDs() As DataSet
        Get
            Return Me.m_ShinkokushoIppanDs
        End Get
        Set(ByVal Value As DataSet)
            Me.m_ShinkokushoIppanDs = Value
        End Set
    End Property
    Public Property ShzBaseDs() As DataSet
        Get
            Return Me.m_ShzBaseDs
        End Get
        Set(ByVal Value As DataSet)
            Me.m_ShzBaseDs = Value
        End Set
    End Property
    Public Property Shz8perFhyo1Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo1Ds
        End Get
        Set(ByVal Value As DataSet)
            Me.m_Shz8perFhyo1Ds = Value
        End Set
    End Property
    Public Property Shz8perFhyo2Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo2Ds
        End Get
        Set(ByVal Value As DataSet)
            Me.m_Shz8perFhyo2Ds = Value
        End Set
    End Property
    Public Property Shz8perFhyo22Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo22Ds
        End Get
        Set(ByVal Value As DataSet)
            Me.m_Shz8perFhyo22Ds = Value
        End Set
    End Property

    Public Property Shz8perShinkokushoIppanDs() As DataSet
        Get
            Return Me.m_Shz8perShinkokushoIppanDs
        End Get
        Set(ByVal Value As DataSet)
            Me.m_Shz8perShinkokushoIppanDs = Value
        End Set
    End Property

    '2020年度改正
    '2020/07/01 令和対応
    Public Property ShzV272Fhyo1Ds() As DataSet
        Get
            Return Me._ShzV272Fhyo1Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzV272Fhyo1Ds = Value
        End Set
    End Property

    Public Property ShzV272Fhyo2Ds() As DataSet
        Get
            Return Me._ShzV272Fhyo2Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzV272Fhyo2Ds = Value
        End Set
    End Property

    Public Property ShzV272Fhyo22Ds() As DataSet
        Get
            Return Me._ShzV272Fhyo22Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzV272Fhyo22Ds = Value
        End Set
    End Property

    Public Property ShzV272ShinkokushoIppanDs() As DataSet
        Get
            Return Me._ShzV272ShinkokushoIppanDs
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzV272ShinkokushoIppanDs = Value
        End Set
    End Property

    Public Property ShzV272TokuKazeiShiireDs() As DataSet
        Get
            Return Me._ShzV272TokuKazeiShiireDs
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzV272TokuKazeiShiireDs = Value
        End Set
    End Property

    Public Property Shz10PerFuhyo11Ds() As DataSet
        Get
            Return Me._Shz10PerFuhyo11Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerFuhyo11Ds = Value
        End Set
    End Property

    Public Property Shz10PerFuhyo12Ds() As DataSet
        Get
            Return Me._Shz10PerFuhyo12Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerFuhyo12Ds = Value
        End Set
    End Property
    Public Property Shz10PerFuhyo21Ds() As DataSet
        Get
            Return Me._Shz10PerFuhyo21Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerFuhyo21Ds = Value
        End Set
    End Property
    Public Property Shz10PerFuhyo22Ds() As DataSet
        Get
            Return Me._Shz10PerFuhyo22Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerFuhyo22Ds = Value
        End Set
    End Property
    Public Property Shz10PerShinkokushoIppanDs() As DataSet
        Get
            Return Me._Shz10PerShinkokushoIppanDs
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerShinkokushoIppanDs = Value
        End Set
    End Property
    Public Property Shz10PerKazeihyojunDs() As DataSet
        Get
            Return Me._Shz10PerKazeihyojunDs
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerKazeihyojunDs = Value
        End Set
    End Property
    Public Property Shz10PerT05x01xDs() As DataSet
        Get
            Return Me._Shz10PerT05x01xDs
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerT05x01xDs = Value
        End Set
    End Property
    Public Property Shz10PerT05x02xDs() As DataSet
        Get
            Return Me._Shz10PerT05x02xDs
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerT05x02xDs = Value
        End Set
    End Property
    Public Property Shz10PerT05x03xDs() As DataSet
        Get
            Return Me._Shz10PerT05x03xDs
        End Get
        Set(ByVal Value As DataSet)
            Me._Shz10PerT05x03xDs = Value
        End Set
    End Property
    Public Property ShzVR030Fuhyo13Ds() As DataSet
        Get
            Return Me._ShzVR030Fuhyo13Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR030Fuhyo13Ds = Value
        End Set
    End Property
    Public Property ShzVR030Fuhyo21Ds() As DataSet
        Get
            Return Me._ShzVR030Fuhyo21Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR030Fuhyo21Ds = Value
        End Set
    End Property
    Public Property ShzVR030Fuhyo22Ds() As DataSet
        Get
            Return Me._ShzVR030Fuhyo22Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR030Fuhyo22Ds = Value
        End Set
    End Property
    Public Property ShzVR030Fuhyo23Ds() As DataSet
        Get
            Return Me._ShzVR030Fuhyo23Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR030Fuhyo23Ds = Value
        End Set
    End Property
    Public Property ShzVR051ShinkokushoIppanDs() As DataSet
        Get
            Return Me._ShzVR051ShinkokushoIppanDs
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR051ShinkokushoIppanDs = Value
        End Set
    End Property
    Public Property ShzVR051Fhyo21Ds() As DataSet
        Get
            Return Me._ShzVR051Fhyo21Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR051Fhyo21Ds = Value
        End Set
    End Property
    Public Property ShzVR051Fhyo22Ds() As DataSet
        Get
            Return Me._ShzVR051Fhyo22Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR051Fhyo22Ds = Value
        End Set
    End Property
    Public Property ShzVR051Fhyo23Ds() As DataSet
        Get
            Return Me._ShzVR051Fhyo23Ds
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR051Fhyo23Ds = Value
        End Set
    End Property

    Public Property ShzVR051Fhyo6xDs() As DataSet
        Get
            Return Me._ShzVR051Fhyo6xDs
        End Get
        Set(ByVal Value As DataSet)
            Me._ShzVR051Fhyo6xDs = Value
        End Set
    End Property

    ''' <summary>
    ''' インスタンス変数のデータセット情報を返す
    ''' </summary>
    ''' <remarks>1レコードのみの時は年度の参照コストが大きいため開発性を重視としてデータセットにて受け渡しする</remarks>
    Public Function GetMatchDataSetProperty(targetTableName As String) As DataSet
        ' No Option Compare is given, so Select Case compares strings in the default binary,
        ' case-sensitive way. A name must match a constant's text exactly.
        Select Case targetTableName

            ' Each branch returns through the property getter, so a DataSet assigned with a setter
            ' is what comes back, not the one created with the object.
            Case TableName10PerFuhyo11
                Return Me.Shz10PerFuhyo11Ds
            Case TableName10PerFuhyo12
                Return Me.Shz10PerFuhyo12Ds
            Case TableName10PerFuhyo21
                Return Me.Shz10PerFuhyo21Ds
            Case TableName10PerFuhyo22
                Return Me.Shz10PerFuhyo22Ds
            Case TableName10PerShinkokushoIppan
                Return Me.Shz10PerShinkokushoIppanDs
            Case TableName10PerKazeihyojun
                Return Me.Shz10PerKazeihyojunDs
            Case TableName10PerT05x01
                Return Me.Shz10PerT05x01xDs
            Case TableName10PerT05x02
                Return Me.Shz10PerT05x02xDs
            Case TableName10PerT05x03
                Return Me.Shz10PerT05x03xDs

            Case TableNameVR030Fuhyo13
                Return Me.ShzVR030Fuhyo13Ds
            Case TableNameVR030Fuhyo21
                Return Me.ShzVR030Fuhyo21Ds
            Case TableNameVR030Fuhyo22
                Return Me.ShzVR030Fuhyo22Ds
            Case TableNameVR030Fuhyo23
                Return Me.ShzVR030Fuhyo23Ds

            Case TableNameVR051ShinkokushoIppan
                Return Me.ShzVR051ShinkokushoIppanDs
            Case TableNameVR051Fhyo21
                Return Me.ShzVR051Fhyo21Ds
            Case TableNameVR051Fhyo22
                Return Me.ShzVR051Fhyo22Ds
            Case TableNameVR051Fhyo23
                Return Me.ShzVR051Fhyo23Ds
            Case TableNameVR051Fhyo6
                Return Me.ShzVR051Fhyo6xDs
        End Select
        ' Reached for an unknown name, for Nothing, and for the 8% and V272 sets, which have no
        ' name, so callers check for Nothing before using the result.
        Return Nothing
    End Function

    ''' <summary>
    ''' 10%計算の新様式に対応するワークテーブルを取得する
    ''' </summary>
    Public Shared Function Get10PerTableNames() As String()
        ' An upper bound of 8 gives nine elements, indexes 0 to 8. A new array is built on every
        ' call, so a caller may change it without affecting others. Every name in it has a Case in
        ' GetMatchDataSetProperty, so looping over the list and fetching each set never fails on
        ' an unknown name.
        Dim table10PerNames(8) As String
        table10PerNames(0) = TableName10PerFuhyo11
        table10PerNames(1) = TableName10PerFuhyo12
        table10PerNames(2) = TableName10PerFuhyo21
        table10PerNames(3) = TableName10PerFuhyo22
        table10PerNames(4) = TableName10PerShinkokushoIppan
        table10PerNames(5) = TableName10PerKazeihyojun
        table10PerNames(6) = TableName10PerT05x01
        table10PerNames(7) = TableName10PerT05x02
        table10PerNames(8) = TableName10PerT05x03
        Return table10PerNames
    End Function

    ''' <summary>
    ''' 10%計算の新様式に対応するワークテーブルを取得する
    ''' </summary>
    Public Shared Function GetVR030TableNames() As String()
        ' Upper bound 10, eleven names: the 10% 付表1-1 and 1-2, then VR030 付表1-3 and 2-1 to 2-3 in
        ' place of the 10% 付表2-1 and 2-2. It ends with the same 申告書, 課税標準 and three T05x tables as
        ' Get10PerTableNames.
        Dim table10PerNames(10) As String
        table10PerNames(0) = TableName10PerFuhyo11
        table10PerNames(1) = TableName10PerFuhyo12
        table10PerNames(2) = TableNameVR030Fuhyo13
        table10PerNames(3) = TableNameVR030Fuhyo21
        table10PerNames(4) = TableNameVR030Fuhyo22
        table10PerNames(5) = TableNameVR030Fuhyo23
        table10PerNames(6) = TableName10PerShinkokushoIppan
        table10PerNames(7) = TableName10PerKazeihyojun
        table10PerNames(8) = TableName10PerT05x01
        table10PerNames(9) = TableName10PerT05x02
        table10PerNames(10) = TableName10PerT05x03
        Return table10PerNames
    End Function

    ''' <summary>
    ''' 10%計算の新様式(令和5年10月1日)に対応するワークテーブルを取得する
    ''' </summary>
    Public Shared Function GetVR051TableNames() As String()
        ' Also eleven names. It keeps 付表1-1, 1-2 and VR030 付表1-3, then uses the VR051 付表2-1 to
        ' 2-3, 付表6 and 申告書 names, then 課税標準, T05x01 and T05x02. Array positions therefore do not
        ' match those of GetVR030TableNames, and callers should not index the two lists alike.
        Dim table10PerNames(10) As String
        table10PerNames(0) = TableName10PerFuhyo11
        table10PerNames(1) = TableName10PerFuhyo12
        table10PerNames(2) = TableNameVR030Fuhyo13
        table10PerNames(3) = TableNameVR051Fhyo21
        table10PerNames(4) = TableNameVR051Fhyo22
        table10PerNames(5) = TableNameVR051Fhyo23
        table10PerNames(6) = TableNameVR051Fhyo6
        table10PerNames(7) = TableNameVR051ShinkokushoIppan
        table10PerNames(8) = TableName10PerKazeihyojun
        table10PerNames(9) = TableName10PerT05x01
        table10PerNames(10) = TableName10PerT05x02
        Return table10PerNames
    End Function

End Class

''' <summary>
''' Unlike ZaiShHonsokuCalcData, these fields start as Nothing, so each one must be assigned before
''' its property is read.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.0.0")>
Public Class ZaiShJigyokubunbetsuOutputResultData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' False until set; nothing in the class ties this flag to whether the DataSets below hold
    ''' data.
    ''' </summary>
    Private m_OutputDataFlg As Boolean = False
    ''' <summary>
    ''' Typed style data rather than a DataSet, and also Nothing until assigned.
    ''' </summary>
    Private m_OutputStyleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    Private m_JigyokubunbetsuOutputHeaderDs As DataSet
    Private m_JigyokubunbetsuOutputMeisaiDs As DataSet
    Private m_JigyokubunbetsuOutputGokei1Ds As DataSet
    Private m_JigyokubunbetsuOutputGokei2Ds As DataSet

    Public Property OutputDataFlg() As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
    End Property
    Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property

    Public Property JigyokubunbetsuOutputHeaderDs() As DataSet
        Get
            Return m_JigyokubunbetsuOutputHeaderDs
        End Get
        Set(ByVal Value As DataSet)
            m_JigyokubunbetsuOutputHeaderDs = Value
        End Set
    End Property
    Public Property JigyokubunbetsuOutputMeisaiDs() As DataSet
        Get
            Return m_JigyokubunbetsuOutputMeisaiDs
        End Get
        Set(ByVal Value As DataSet)
            m_JigyokubunbetsuOutputMeisaiDs = Value
        End Set
    End Property
    Public Property JigyokubunbetsuOutputGokei1Ds() As DataSet
        Get
            Return m_JigyokubunbetsuOutputGokei1Ds
        End Get
        Set(ByVal Value As DataSet)
            m_JigyokubunbetsuOutputGokei1Ds = Value
        End Set
    End Property
    Public Property JigyokubunbetsuOutputGokei2Ds() As DataSet
        Get
            Return m_JigyokubunbetsuOutputGokei2Ds
        End Get
        Set(ByVal Value As DataSet)
            m_JigyokubunbetsuOutputGokei2Ds = Value
        End Set
    End Property
End Class
