' Carries the results of one output run back on top of ResultData: a has-output flag, an output
' style, one header array, thirteen detail arrays, an office name, an array number and an industry
' code. Each property passes straight through to its field, so a setter stores the given reference
' and a getter returns that same object or array, with no copy, check or derived value. Unlike the
' sibling result classes here, no field is created at construction: every reference starts as
' Nothing, the flag as False and HairetsuNumber as 0. No link between the arrays is enforced, so
' callers decide which ones to fill and must handle the empty ones.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' <para>経営内容調データクラス(KB用)</para>
''' </summary>
''' <remarks>経営内容調の出力データクラスです。</remarks>
<ClassVersionAttribute("1.0.0")>
 Public Class ZaiKbKeieiNaiyoShirabeOutputResultData
     Inherits ResultData

     ''' <summary>
     ''' False by default. This class never changes it, so it reflects only what the producer of the
     ''' result assigned.
     ''' </summary>
     Private m_OutputDataFlg As Boolean                                  '//柔軟: OutputDataFlg→AUXIL-AREA.出力データセット有無データセットフラグ→AUXIL-AREA.OUTPUT-DATA-FLG
     ''' <summary>
     ''' Declared without New, so OutputStyleDs returns Nothing on a fresh instance and must be
     ''' assigned before any member of the style is read.
     ''' </summary>
     Private m_OutputStyleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData       '//柔軟: OutputStyleDs→AUXIL-AREA.出力体裁_設定情報DS→AUXIL-AREA.OUTPUT-STYLE-DS
     ''' <summary>
     ''' A single header array serves all the detail arrays below, and its length is not tied to any
     ''' of theirs.
     ''' </summary>
     Private m_KeieiNaiyoShirabeHeaderDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiNaiyoShirabeHeaderData()   '//柔軟: KeieiNaiyoShirabeHeaderDs→AUXIL-AREA.経営内容調ヘッダ情報
     ''' <summary>
     ''' The eight Keiei detail arrays, from this one through m_KeieiSonnekiBunkitenMeisai, each use
     ''' a distinct element type and are assigned one by one.
     ''' </summary>
     Private m_KeieiUriageKeikakuMeisaiDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiUriageKeikakuMeisaiData()  '//柔軟: KeieiUriageKeikakuMeisaiDs→AUXIL-AREA.経営売上計画明細情報
     Private m_KeieiSeisanseiMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiSeisanseiMeisaiData()          '//柔軟: KeieiSeisanseiMeisai→AUXIL-AREA.経営生産性明細情報
     Private m_KeieiZaimuNaiyoMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiZaimuNaiyoMeisaiData()        '//柔軟: KeieiZaimuNaiyoMeisai→AUXIL-AREA.経営財務内容明細情報
     Private m_KeieiKatsudoShuekiMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiKatsudoShuekiMeisaiData()    '//柔軟: KeieiKatsudoShuekiMeisai→AUXIL-AREA.経営活動収益明細情報
     Private m_KeieiShikinguriMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiShikinguriMeisaiData()  '//柔軟: KeieiShikinguriMeisai→AUXIL-AREA.経営資金繰り明細情報
     Private m_KeieiTaishakuTaishoMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiTaishakuTaishoMeisaiData()  '//柔軟: KeieiTaishakuTaishoMeisai→AUXIL-AREA.経営貸借対照明細情報
     Private m_KeieiHitsuyoUriageMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiHitsuyoUriageMeisaiData()  '//柔軟: KeieiHitsuyoUriageMeisai→AUXIL-AREA.経営必要売上明細情報
     Private m_KeieiSonnekiBunkitenMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiSonnekiBunkitenMeisaiData()   '//柔軟: KeieiSonnekiBunkitenMeisai→AUXIL-AREA.経営損益分岐点明細情報
     ''' <summary>
     ''' The five Igyo detail arrays sit beside the Keiei ones. Nothing here links GyoshuKbn to
     ''' which group is filled, so both groups may be set, or neither.
     ''' </summary>
     Private m_IgyoShunyuUchiwakeMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData()        '//柔軟: IgyoShunyuUchiwakeMeisai→AUXIL-AREA.医業収入内訳明細情報
     Private m_IgyoShuekiKeikatoMikomiMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShuekiKeikatoMikomiMeisaiData()  '//柔軟: IgyoShuekiKeikatoMikomiMeisai→AUXIL-AREA.医業収益経過見込明細情報
     Private m_IgyoSuiteiShotokuKeisanMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoSuiteiShotokuKeisanMeisaiData()        '//柔軟: IgyoSuiteiShotokuKeisanMeisai→AUXIL-AREA.医業推定所得計算明細情報
     Private m_IgyoShikinguriJissekiMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData()      '//柔軟: IgyoShikinguriJissekiMeisai→AUXIL-AREA.医業資金繰り実績明細情報
     Private m_IgyoKeieiBunsekiMeisai As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoKeieiBunsekiMeisaiData()            '//柔軟: IgyoKeieiBunsekiMeisai→AUXIL-AREA.医業経営分析明細情報
     ''' <summary>
     ''' Nothing by default. In VB an equality test against "" is True for Nothing, but calling a
     ''' member such as Length on it throws.
     ''' </summary>
     Private m_JimushoName As String                                              '//柔軟: JimushoName→AUXIL-AREA.JIMUSHO-NAME (*事務所情報Wkより設定)
     ''' <summary>
     ''' A plain Integer starting at 0. The setter takes any value, including negatives, and nothing
     ''' here compares it with an array length.
     ''' </summary>
     Private m_HairetsuNumber As Integer                                          '//柔軟: HairetsuNumber→AUXIL-AREA.配列番号
     ''' <summary>
     ''' Industry code stored as given; Nothing until assigned.
     ''' </summary>
     Private m_GyoshuKbn As String

     ''' <summary>出力データセット有無データセットフラグ</summary>
     ''' <value>.</value>
     ''' <returns>出力データセット有無データセットフラグ</returns>
     ''' <remarks>出力データセット有無データセットフラグ</remarks>
     Public Property OutputDataFlg() As Boolean
         Get
             Return Me.m_OutputDataFlg
         End Get
         Set(ByVal Value As Boolean)
             ' Setting the flag has no side effect on the arrays; they keep whatever they held.
             Me.m_OutputDataFlg = Value
         End Set
     End Property

     ''' <summary>出力体裁データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.OutputStyleDS→AUXIL.OUTPUT-STYLE-DS</value>
     ''' <returns>出力体裁データセット</returns>
     ''' <remarks></remarks>
     Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
         Get
             ' Returns the same style instance the caller assigned, so changes made through it are
             ' seen by every holder of this result.
             Return Me.m_OutputStyleDs
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
             ' Assigning Nothing is accepted and returns the property to its initial state.
             Me.m_OutputStyleDs = Value
         End Set
     End Property

     ''' <summary>経営内容調ヘッダ情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.EigyoNaiyoShirabeHeaderDs→AUXIL.対象データセットゴーストメッセージテキスト</value>
     ''' <returns>経営内容調ヘッダ情報データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiNaiyoShirabeHeaderDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiNaiyoShirabeHeaderData()
         Get
             ' Returns the array itself, not a copy, so replacing an element through it changes
             ' what this result holds.
             Return Me.m_KeieiNaiyoShirabeHeaderDs
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiNaiyoShirabeHeaderData())
             ' Stores the caller's array reference, so later changes the caller makes to that
             ' array show up here.
             Me.m_KeieiNaiyoShirabeHeaderDs = Value
         End Set
     End Property

     ''' <summary>経営売上計画明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiUriageKeikakuMeisaiDs→AUXIL.経営売上計画明細情報</value>
     ''' <returns>経営売上計画明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiUriageKeikakuMeisaiDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiUriageKeikakuMeisaiData()
         Get
             ' Gives back the array exactly as set, including Nothing or a zero-length array, so
             ' check both before indexing.
             Return Me.m_KeieiUriageKeikakuMeisaiDs
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiUriageKeikakuMeisaiData())
             Me.m_KeieiUriageKeikakuMeisaiDs = Value
         End Set
     End Property

     ''' <summary>経営生産性明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiSeisanseiMeisai→AUXIL.経営生産性</value>
     ''' <returns>経営生産性明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiSeisanseiMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiSeisanseiMeisaiData()
         Get
             Return Me.m_KeieiSeisanseiMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiSeisanseiMeisaiData())
             ' For example, after KeieiSeisanseiMeisai = arr and then arr(0) = x,
             ' KeieiSeisanseiMeisai(0) is x, because both names refer to one array.
             Me.m_KeieiSeisanseiMeisai = Value
         End Set
     End Property

     ''' <summary>経営財務内容データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiZaimuNaiyoMeisai→AUXIL.経営財務内容</value>
     ''' <returns>経営財務内容データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiZaimuNaiyoMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiZaimuNaiyoMeisaiData()
         Get
             Return Me.m_KeieiZaimuNaiyoMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiZaimuNaiyoMeisaiData())
             Me.m_KeieiZaimuNaiyoMeisai = Value
         End Set
     End Property

     ''' <summary>経営活動収益明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiKatsudoShuekiMeisai→AUXIL.経営活動収益</value>
     ''' <returns>経営活動収益明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiKatsudoShuekiMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiKatsudoShuekiMeisaiData()
         Get
             Return Me.m_KeieiKatsudoShuekiMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiKatsudoShuekiMeisaiData())
             Me.m_KeieiKatsudoShuekiMeisai = Value
         End Set
     End Property

     ''' <summary>経営資金繰り明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiShikinguriMeisai→AUXIL.経営資金繰り</value>
     ''' <returns>経営資金繰り明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiShikinguriMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiShikinguriMeisaiData()
         Get
             ' KeieiShikinguriMeisai and IgyoShikinguriJissekiMeisai are separate fields of
             ' different types, so filling one leaves the other Nothing.
             Return Me.m_KeieiShikinguriMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiShikinguriMeisaiData())
             Me.m_KeieiShikinguriMeisai = Value
         End Set
     End Property

     ''' <summary>経営貸借対照明細データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiTaishakuTaishoMeisai→AUXIL.経営貸借対照</value>
     ''' <returns>経営貸借対照明細データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiTaishakuTaishoMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiTaishakuTaishoMeisaiData()
         Get
             ' Indexing a Nothing array throws NullReferenceException, and index 0 of an empty
             ' array throws IndexOutOfRangeException.
             Return Me.m_KeieiTaishakuTaishoMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiTaishakuTaishoMeisaiData())
             Me.m_KeieiTaishakuTaishoMeisai = Value
         End Set
     End Property

     ''' <summary>経営必要売上明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiHitsuyoUriageMeisai→AUXIL.経営必要売上</value>
     ''' <returns>経営必要売上明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiHitsuyoUriageMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiHitsuyoUriageMeisaiData()
         Get
             Return Me.m_KeieiHitsuyoUriageMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiHitsuyoUriageMeisaiData())
             Me.m_KeieiHitsuyoUriageMeisai = Value
         End Set
     End Property

     ''' <summary>経営損益分岐点明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.KeieiSonnekiBunkitenMeisai→AUXIL.経営損益分岐点</value>
     ''' <returns>経営損益分岐点明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property KeieiSonnekiBunkitenMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiSonnekiBunkitenMeisaiData()
         Get
             Return Me.m_KeieiSonnekiBunkitenMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeieiSonnekiBunkitenMeisaiData())
             Me.m_KeieiSonnekiBunkitenMeisai = Value
         End Set
     End Property

     ''' <summary>医業収入内訳明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.IgyoShunyuUchiwakeMeisai→AUXIL.医業収入内訳</value>
     ''' <returns>医業収入内訳明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property IgyoShunyuUchiwakeMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData()
         Get
             ' The Igyo getters below work the same way: each returns its field unchanged, with no
             ' fallback to a Keiei array.
             Return Me.m_IgyoShunyuUchiwakeMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData())
             Me.m_IgyoShunyuUchiwakeMeisai = Value
         End Set
     End Property

     ''' <summary>医業収益経過見込明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.IgyoShuekiKeikatoMikomiMeisai→AUXIL.医業収益経過見込</value>
     ''' <returns>医業収益経過見込明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property IgyoShuekiKeikatoMikomiMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShuekiKeikatoMikomiMeisaiData()
         Get
             Return Me.m_IgyoShuekiKeikatoMikomiMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShuekiKeikatoMikomiMeisaiData())
             Me.m_IgyoShuekiKeikatoMikomiMeisai = Value
         End Set
     End Property

     ''' <summary>医業推定所得計算明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.IgyoSuiteiShotokuKeisanMeisai→AUXIL.医業推定所得計算</value>
     ''' <returns>医業推定所得計算明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property IgyoSuiteiShotokuKeisanMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoSuiteiShotokuKeisanMeisaiData()
         Get
             Return Me.m_IgyoSuiteiShotokuKeisanMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoSuiteiShotokuKeisanMeisaiData())
             Me.m_IgyoSuiteiShotokuKeisanMeisai = Value
         End Set
     End Property

     ''' <summary>医業資金繰り実績明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.IgyoShikinguriJissekiMeisai→AUXIL.医業資金繰り実績</value>
     ''' <returns>医業資金繰り実績明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property IgyoShikinguriJissekiMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData()
         Get
             Return Me.m_IgyoShikinguriJissekiMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData())
             Me.m_IgyoShikinguriJissekiMeisai = Value
         End Set
     End Property

     ''' <summary>医業経営分析明細情報データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.IgyoKeieiBunsekiMeisai→AUXIL.医業経営分析</value>
     ''' <returns>医業経営分析明細情報データセット</returns>
     ''' <remarks></remarks>
     Public Property IgyoKeieiBunsekiMeisai() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoKeieiBunsekiMeisaiData()
         Get
             Return Me.m_IgyoKeieiBunsekiMeisai
         End Get
         Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiIgyoKeieiBunsekiMeisaiData())
             Me.m_IgyoKeieiBunsekiMeisai = Value
         End Set
     End Property

     ''' <summary>事務所名称</summary>
     ''' <value>REFERENCE SS01.JIMUSHO-NAME→AUXIL-AREA.JIMUSHO-NAME</value>
     ''' <returns>事務所名称</returns>
     ''' <remarks></remarks>
     Public Property JimushoName() As String
         Get
             ' Returns Nothing unless assigned; no default office name is supplied.
             Return Me.m_JimushoName
         End Get
         Set(ByVal Value As String)
             Me.m_JimushoName = Value
         End Set
     End Property

     ''' <summary>配列番号</summary>
     ''' <value>REFERENCE XX01.HAIRETSU-NUMBER→AUXIL-AREA.HAIRETSU-NUMBER</value>
     ''' <returns>配列番号</returns>
     ''' <remarks></remarks>
     Public Property HairetsuNumber() As Integer
         Get
             ' Reads 0 on a fresh instance, and 0 is also a storable value, so 0 alone does not
             ' show whether it was set.
             Return Me.m_HairetsuNumber
         End Get
         Set(ByVal Value As Integer)
             ' Any Integer is stored; no bound check against the arrays happens on assignment.
             Me.m_HairetsuNumber = Value
         End Set
     End Property

 ''' <summary>業種区分</summary>
 ''' <value>.</value>
 ''' <returns>業種区分</returns>
 ''' <remarks></remarks>
 Public Property GyoshuKbn() As String
   Get
     ' Returns the industry code as stored, with no trimming or other normalization.
     Return Me.m_GyoshuKbn
   End Get
   Set(value As String)
     Me.m_GyoshuKbn = value
   End Set
 End Property
End Class
