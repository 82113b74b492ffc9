' Bundles many typed DataSet objects into one container that can be flattened into a single
' DataSet and rebuilt from one. Each member set is created eagerly at construction, exposed
' through a read/write property, and reachable by its class name through FindDataSet. ToDataSet
' copies one main DataTable from each member into a fresh DataSet. FromDataSet looks up each of
' those tables by the same TableName in an incoming DataSet and merges it back into the matching
' member, and Dispose disposes each member. A new member therefore needs a field or property, a
' FindDataSet case, a ToDataSet copy, a FromDataSet merge and a Dispose call, or it drops out of
' the round trip.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports System.Data

''' <summary>
''' <para>財務データセット</para>
''' </summary>
Public Class ZaiTransferLogicData
  Inherits ResultData
  Implements IDisposable

#Region "データセット"
  ''' <summary>
  ''' Each member set below is created here at construction, so every property returns an empty,
  ''' ready instance before anything is loaded. The initializers run as part of construction, after
  ''' the ResultData base constructor. ToDataSet, FromDataSet and Dispose dereference these fields
  ''' without checking for Nothing, so they rely on this eager creation. If a setter later stores
  ''' Nothing, those three methods throw NullReferenceException when they reach that member, while
  ''' FindDataSet simply returns Nothing for its key.
  ''' </summary>
  Private mZaiBasicInfo As ZaiBasicInfoData = New ZaiBasicInfoData
  ''' <summary>
  ''' ToDataSet adds the copied tables and Dispose disposes the sets in this declaration order.
  ''' FromDataSet looks each table up by name, so reordering fields changes only the table order in
  ''' the flattened DataSet, not what gets merged back.
  ''' </summary>
  Private mZaiKanjoKamoku As ZaiKanjoKamokuData = New ZaiKanjoKamokuData
  ''' <summary>
  ''' Keep each member in the same relative position here and in FindDataSet, ToDataSet, FromDataSet
  ''' and Dispose. Comparing the five lists side by side is the quickest way to catch a member added
  ''' in one place but not the others.
  ''' </summary>
  Private mZaiYoso As ZaiYosoData = New ZaiYosoData
  ''' <summary>
  ''' Each set here exposes one main table through a property named M_ followed by the class name
  ''' without its Data suffix, for example M_ZaiKamokuZandaka here. ToDataSet copies that table, and
  ''' FromDataSet uses its TableName as the lookup key in the incoming DataSet.
  ''' </summary>
  Private mZaiKamokuZandaka As ZaiKamokuZandakaData = New ZaiKamokuZandakaData
  ''' <summary>
  ''' A set used in this class must be returnable as a DataSet, since FindDataSet hands each one
  ''' back as its DataSet result. It must also offer Merge and Dispose, which FromDataSet and
  ''' Dispose call on it.
  ''' </summary>
  Private mZaiKamokuNenIkkatsu As ZaiKamokuNenIkkatsuData = New ZaiKamokuNenIkkatsuData
  Private mZaiHojoKamoku As ZaiHojoKamokuData = New ZaiHojoKamokuData
  Private mZaiHojoZandaka As ZaiHojoZandakaData = New ZaiHojoZandakaData
  Private mZaiHojoNenIkkatsu As ZaiHojoNenIkkatsuData = New ZaiHojoNenIkkatsuData
  Private mZaiGokeiKamoku As ZaiGokeiKamokuData = New ZaiGokeiKamokuData
  Private mZaiYosan As ZaiYosanData = New ZaiYosanData
  Private mZaiChohyoOrder As ZaiChohyoOrderData = New ZaiChohyoOrderData
  Private mZaiChohyoInyoKamoku As ZaiChohyoInyoKamokuData = New ZaiChohyoInyoKamokuData
  Private mZaiGokeiUchiwake As ZaiGokeiUchiwakeData = New ZaiGokeiUchiwakeData
  Private mZaiPrintYoyaku As ZaiPrintYoyakuData = New ZaiPrintYoyakuData
  Private mZaiTekiyoRenso As ZaiTekiyoRensoData = New ZaiTekiyoRensoData
  Private mZaiTekiyoKey As ZaiTekiyoKeyData = New ZaiTekiyoKeyData
  Private mZaiTekiyoKeyMeisai As ZaiTekiyoKeyMeisaiData = New ZaiTekiyoKeyMeisaiData
  Private mZaiTekiyoCode As ZaiTekiyoCodeData = New ZaiTekiyoCodeData
  Private mZaiBumonNinzuMenseki As ZaiBumonNinzuMensekiData = New ZaiBumonNinzuMensekiData
  Private mZaiBumonKamokuZandaka As ZaiBumonKamokuZandakaData = New ZaiBumonKamokuZandakaData
  Private mZaiBumonHaifuHassei As ZaiBumonHaifuHasseiData = New ZaiBumonHaifuHasseiData
  Private mZaiBumonKamokuNenIkkatsu As ZaiBumonKamokuNenIkkatsuData = New ZaiBumonKamokuNenIkkatsuData
  Private mZaiBumonHojoKamokuZandaka As ZaiBumonHojoKamokuZandakaData = New ZaiBumonHojoKamokuZandakaData
  Private mZaiBumonHojoNenIkkatsu As ZaiBumonHojoNenIkkatsuData = New ZaiBumonHojoNenIkkatsuData
  Private mZaiBumonYosan As ZaiBumonYosanData = New ZaiBumonYosanData
  Private mZaiBumonHaifuShukei As ZaiBumonHaifuShukeiData = New ZaiBumonHaifuShukeiData
  Private mZaiHaifuKijun As ZaiHaifuKijunData = New ZaiHaifuKijunData
  Private mZaiBumonHaifuritsu As ZaiBumonHaifuritsuData = New ZaiBumonHaifuritsuData
  Private mZaiHaifuritsuSanshutsuKamoku As ZaiHaifuritsuSanshutsuKamokuData = New ZaiHaifuritsuSanshutsuKamokuData
  Private mZaiInputSettei As ZaiInputSetteiData = New ZaiInputSetteiData
  Private mZaiShiwakeKakuteiTsuki As ZaiShiwakeKakuteiTsukiData = New ZaiShiwakeKakuteiTsukiData
  Private mZaiMotoChoSearchPattern As ZaiMotoChoSearchPatternData = New ZaiMotoChoSearchPatternData
  Private mZaiNikkiChoRenzokuSearchPattern As ZaiNikkiChoRenzokuSearchPatternData = New ZaiNikkiChoRenzokuSearchPatternData
  Private mZaiShiwakeErrCheck As ZaiShiwakeErrCheckData = New ZaiShiwakeErrCheckData
  Private mZaiOutputStyle As ZaiOutputStyleData = New ZaiOutputStyleData
  Private mZaiShiwakeJisho As ZaiShiwakeJishoData = New ZaiShiwakeJishoData
  Private mZaiShiwakeJishoMeisai As ZaiShiwakeJishoMeisaiData = New ZaiShiwakeJishoMeisaiData
  Private mZaiKazeiKbn As ZaiKazeiKbnData = New ZaiKazeiKbnData
  Private mZaiKakuninMark As ZaiKakuninMarkData = New ZaiKakuninMarkData
  Private mZaiZenshaNinzu As ZaiZenshaNinzuData = New ZaiZenshaNinzuData
  Private mZaiOutputMargin As ZaiOutputMarginData = New ZaiOutputMarginData
  Private mZaiReportCategory As ZaiReportCategoryData = New ZaiReportCategoryData
  Private mZaiKoteihiHiritsu As ZaiKoteihiHiritsuData = New ZaiKoteihiHiritsuData
  Private mZaiShikinGuri As ZaiShikinGuriData = New ZaiShikinGuriData
  Private mZaiKessansho As ZaiKessanshoData = New ZaiKessanshoData
  Private mZaiKessanshoKabunushi As ZaiKessanshoKabunushiData = New ZaiKessanshoKabunushiData
  Private mZaiKessanshoRiekikinShobun As ZaiKessanshoRiekikinShobunData = New ZaiKessanshoRiekikinShobunData
  Private mZaiKessanshoRiekikinShobunName As ZaiKessanshoRiekikinShobunNameData = New ZaiKessanshoRiekikinShobunNameData
  Private mZaiKessanshoChukiDai As ZaiKessanshoChukiDaiData = New ZaiKessanshoChukiDaiData
  Private mZaiKessanshoChukiSho As ZaiKessanshoChukiShoData = New ZaiKessanshoChukiShoData
  Private mZaiKessanshoYakuinKansayaku As ZaiKessanshoYakuinKansayakuData = New ZaiKessanshoYakuinKansayakuData
  Private mZaiHonshitenGappeiKomonsaki As ZaiHonshitenGappeiKomonsakiData = New ZaiHonshitenGappeiKomonsakiData
  Private mZaiZenkiZenzenkiShohizeigaku As ZaiZenkiZenzenkiShohizeigakuData = New ZaiZenkiZenzenkiShohizeigakuData
  Private mZaiWarningSettei As ZaiWarningSetteiData = New ZaiWarningSetteiData
  'キャッシュフロー系データ
  Private mZaiCFKanjoKamoku As ZaiCFKanjoKamokuData = New ZaiCFKanjoKamokuData
  ''' <summary>
  ''' The members from mZaiCFKanjoKamoku down to mZaiCFZandaka form one block that appears in the
  ''' same order in FindDataSet, ToDataSet, FromDataSet and Dispose. A new member of this block
  ''' needs an entry in each of them.
  ''' </summary>
  Private mZaiCFHojoKamoku As ZaiCFHojoKamokuData = New ZaiCFHojoKamokuData
  Private mZaiCFChoseiKamoku As ZaiCFChoseiKamokuData = New ZaiCFChoseiKamokuData
  Private mZaiCFChoseiKamokuInyoSettei As ZaiCFChoseiKamokuInyoSetteiData = New ZaiCFChoseiKamokuInyoSetteiData
  Private mZaiCFZaimuZandaka As ZaiCFZaimuZandakaData = New ZaiCFZaimuZandakaData
  Private mZaiCFKamoku As ZaiCFKamokuData = New ZaiCFKamokuData
  Private mZaiCFKamokuInyoSettei As ZaiCFKamokuInyoSetteiData = New ZaiCFKamokuInyoSetteiData
  Private mZaiCFZandaka As ZaiCFZandakaData = New ZaiCFZandakaData

  Private mZaiNikkeiHyoKamokuInfo As ZaiNikkeiHyoKamokuInfoData = New ZaiNikkeiHyoKamokuInfoData
  Private mZaiShzErrCheckTsukibetsuJokyo As ZaiShzErrCheckTsukibetsuJokyoData = New ZaiShzErrCheckTsukibetsuJokyoData
  ''' <summary>
  ''' Its property ZaiVerifyItemCheckSettei carries only a trailing comment instead of an XML
  ''' summary. It still follows the same get/set pattern and has its own FindDataSet key.
  ''' </summary>
  Private mZaiVerifyItemCheckSettei As ZaiVerifyItemCheckSetteiData = New ZaiVerifyItemCheckSetteiData
  Private mZaiFukaInfoShiyo As ZaiFukaInfoShiyoData = New ZaiFukaInfoShiyoData
  Private mZaiFukaInfoKamokuSettei As ZaiFukaInfoKamokuSetteiData = New ZaiFukaInfoKamokuSetteiData

  Private mZaiKakuchoKanjoKus As ZaiKakuchoKanjoKusData = New ZaiKakuchoKanjoKusData
  Private mZaiKakuchoHojoKus As ZaiKakuchoHojoKusData = New ZaiKakuchoHojoKusData
  Private mZaiShohinUriageKamoku As ZaiShohinUriageKamokuData = New ZaiShohinUriageKamokuData
  Private mZaiProjectInfo As ZaiProjectInfoData = New ZaiProjectInfoData
  Private mZaiProjectKamokuZandaka As ZaiProjectKamokuZandakaData = New ZaiProjectKamokuZandakaData
  Private mZaiProjectHaifuHassei As ZaiProjectHaifuHasseiData = New ZaiProjectHaifuHasseiData
  Private mZaiProjectHaifuRitsu As ZaiProjectHaifuRitsuData = New ZaiProjectHaifuRitsuData
  Private mZaiProjectYosan As ZaiProjectYosanData = New ZaiProjectYosanData
  Private mZaiProjectChohyoName As ZaiProjectChohyoNameData = New ZaiProjectChohyoNameData
  Private mZaiProjectGenkaKamoku As ZaiProjectGenkaKamokuData = New ZaiProjectGenkaKamokuData
  ''' <summary>
  ''' The field name carries a Data suffix, while the property is ZaiZandakaPopup and the main table
  ''' is M_ZaiZandakaPopup. The FindDataSet key is the class name "ZaiZandakaPopupData", not the
  ''' property or field name.
  ''' </summary>
  Private mZaiZandakaPopupData As ZaiZandakaPopupData = New ZaiZandakaPopupData
  ''' <summary>
  ''' The field name lacks the Zai prefix used by its neighbours. The property is
  ''' ZaiZeiritsuCustomInfo, the main table is M_ZaiZeiritsuCustomInfo and the FindDataSet key is
  ''' "ZaiZeiritsuCustomInfoData", so search for those names as well when tracing its uses.
  ''' </summary>
  Private mZeiritsuCustomInfoData As ZaiZeiritsuCustomInfoData = New ZaiZeiritsuCustomInfoData
#End Region

#Region "プロパティ"
  ''' <summary>
  ''' <para>⇒［基本］）</para>
  ''' </summary>
  Public Property ZaiBasicInfo() As ZaiBasicInfoData
    Get
      ' Returns the held instance itself, not a copy. Rows a caller adds or changes through it are
      ' exactly what ToDataSet copies out later and what FindDataSet hands back for the same key.
      Return Me.mZaiBasicInfo
    End Get
    Set(ByVal Value As ZaiBasicInfoData)
      ' Replaces the held instance, and the setter does not dispose the previous one. A caller
      ' that swaps sets keeps ownership of the old set, while the new one becomes the instance
      ' that Dispose later disposes.
      Me.mZaiBasicInfo = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>科目情報</para>
  ''' </summary>
  Public Property ZaiKanjoKamoku() As ZaiKanjoKamokuData
    Get
      Return Me.mZaiKanjoKamoku
    End Get
    Set(ByVal Value As ZaiKanjoKamokuData)
      ' FromDataSet merges into whatever instance this field holds at call time. Assigning a new
      ' set before calling FromDataSet routes the incoming rows into that new set instead of the
      ' old one.
      Me.mZaiKanjoKamoku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>予想情報</para>
  ''' </summary>
  Public Property ZaiYoso() As ZaiYosoData
    Get
      Return Me.mZaiYoso
    End Get
    Set(ByVal Value As ZaiYosoData)
      ' Assigning a set whose main table has another TableName changes the name under which
      ' ToDataSet copies it and the name FromDataSet looks for in the incoming DataSet. Both ends
      ' of a transfer must therefore agree on the table names.
      Me.mZaiYoso = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>科目別残高情報</para>
  ''' </summary>
  Public Property ZaiKamokuZandaka() As ZaiKamokuZandakaData
    Get
      Return Me.mZaiKamokuZandaka
    End Get
    Set(ByVal Value As ZaiKamokuZandakaData)
      ' An assigned set keeps whatever rows it already holds. FromDataSet later merges into those
      ' rows rather than replacing them, so a reused set can end up with rows from both sources.
      Me.mZaiKamokuZandaka = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>科目年累計情報</para>
  ''' </summary>
  Public Property ZaiKamokuNenIkkatsu() As ZaiKamokuNenIkkatsuData
    Get
      Return Me.mZaiKamokuNenIkkatsu
    End Get
    Set(ByVal Value As ZaiKamokuNenIkkatsuData)
      ' The setter accepts Nothing without a check. After that, FindDataSet returns Nothing for
      ' this key, and ToDataSet, FromDataSet and Dispose throw NullReferenceException when they
      ' reach this member.
      Me.mZaiKamokuNenIkkatsu = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>補助科目情報</para>
  ''' </summary>
  Public Property ZaiHojoKamoku() As ZaiHojoKamokuData
    Get
      Return Me.mZaiHojoKamoku
    End Get
    Set(ByVal Value As ZaiHojoKamokuData)
      Me.mZaiHojoKamoku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>補助科目残高情報</para>
  ''' </summary>
  Public Property ZaiHojoZandaka() As ZaiHojoZandakaData
    Get
      Return Me.mZaiHojoZandaka
    End Get
    Set(ByVal Value As ZaiHojoZandakaData)
      ' The property type is the specific typed set, so only an instance of that class or a
      ' subclass can be installed here. FindDataSet, by contrast, returns the same object widened
      ' to DataSet.
      Me.mZaiHojoZandaka = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>補助科目年累計情報</para>
  ''' </summary>
  Public Property ZaiHojoNenIkkatsu() As ZaiHojoNenIkkatsuData
    Get
      Return Me.mZaiHojoNenIkkatsu
    End Get
    Set(ByVal Value As ZaiHojoNenIkkatsuData)
      ' Dispose calls Dispose on the instance held here at that moment but leaves the field
      ' pointing to it. The property still returns the disposed set afterward.
      Me.mZaiHojoNenIkkatsu = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>合計科目情報</para>
  ''' </summary>
  Public Property ZaiGokeiKamoku() As ZaiGokeiKamokuData
    Get
      Return Me.mZaiGokeiKamoku
    End Get
    Set(ByVal Value As ZaiGokeiKamokuData)
      ' FromDataSet uses DataSet.Merge with a single DataTable. That call keeps existing rows,
      ' updates rows whose primary key matches an incoming row, appends the rest, and adds
      ' incoming columns the target table lacks. A table with no primary key therefore gains
      ' duplicate rows if the same data is merged into it twice.
      Me.mZaiGokeiKamoku = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>予算情報</para>
  ''' </summary>
  Public Property ZaiYosan() As ZaiYosanData
    Get
      Return Me.mZaiYosan
    End Get
    Set(ByVal Value As ZaiYosanData)
      ' Only a reference is stored, so the same set can be installed in two containers at once.
      ' Disposing either container then disposes the shared set, and rows merged through one are
      ' visible through the other.
      Me.mZaiYosan = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>帳票オーダー情報</para>
  ''' </summary>
  Public Property ZaiChohyoOrder() As ZaiChohyoOrderData
    Get
      Return Me.mZaiChohyoOrder
    End Get
    Set(ByVal Value As ZaiChohyoOrderData)
      ' Replacing a set raises no notification. Code that cached the old instance from the getter
      ' keeps using it and will not see rows that FromDataSet later merges into the new one.
      Me.mZaiChohyoOrder = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>帳票印字科目情報</para>
  ''' </summary>
  Public Property ZaiChohyoInyoKamoku() As ZaiChohyoInyoKamokuData
    Get
      Return Me.mZaiChohyoInyoKamoku
    End Get
    Set(ByVal Value As ZaiChohyoInyoKamokuData)
      Me.mZaiChohyoInyoKamoku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>合計科目内訳設定情報</para>
  ''' </summary>
  Public Property ZaiGokeiUchiwake() As ZaiGokeiUchiwakeData
    Get
      Return Me.mZaiGokeiUchiwake
    End Get
    Set(ByVal Value As ZaiGokeiUchiwakeData)
      Me.mZaiGokeiUchiwake = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>印刷予約情報</para>
  ''' </summary>
  Public Property ZaiPrintYoyaku() As ZaiPrintYoyakuData
    Get
      Return Me.mZaiPrintYoyaku
    End Get
    Set(ByVal Value As ZaiPrintYoyakuData)
      Me.mZaiPrintYoyaku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>摘要連想情報</para>
  ''' </summary>
  Public Property ZaiTekiyoRenso() As ZaiTekiyoRensoData
    Get
      Return Me.mZaiTekiyoRenso
    End Get
    Set(ByVal Value As ZaiTekiyoRensoData)
      Me.mZaiTekiyoRenso = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>摘要キー情報</para>
  ''' </summary>
  Public Property ZaiTekiyoKey() As ZaiTekiyoKeyData
    Get
      Return Me.mZaiTekiyoKey
    End Get
    Set(ByVal Value As ZaiTekiyoKeyData)
      Me.mZaiTekiyoKey = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>摘要キー明細情報</para>
  ''' </summary>
  Public Property ZaiTekiyoKeyMeisai() As ZaiTekiyoKeyMeisaiData
    Get
      Return Me.mZaiTekiyoKeyMeisai
    End Get
    Set(ByVal Value As ZaiTekiyoKeyMeisaiData)
      Me.mZaiTekiyoKeyMeisai = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>摘要コード情報</para>
  ''' </summary>
  Public Property ZaiTekiyoCode() As ZaiTekiyoCodeData
    Get
      Return Me.mZaiTekiyoCode
    End Get
    Set(ByVal Value As ZaiTekiyoCodeData)
      Me.mZaiTekiyoCode = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門人数・面積情報</para>
  ''' </summary>
  Public Property ZaiBumonNinzuMenseki() As ZaiBumonNinzuMensekiData
    Get
      Return Me.mZaiBumonNinzuMenseki
    End Get
    Set(ByVal Value As ZaiBumonNinzuMensekiData)
      Me.mZaiBumonNinzuMenseki = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門別科目残高情報</para>
  ''' </summary>
  Public Property ZaiBumonKamokuZandaka() As ZaiBumonKamokuZandakaData
    Get
      Return Me.mZaiBumonKamokuZandaka
    End Get
    Set(ByVal Value As ZaiBumonKamokuZandakaData)
      Me.mZaiBumonKamokuZandaka = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門別配賦発生情報</para>
  ''' </summary>
  Public Property ZaiBumonHaifuHassei() As ZaiBumonHaifuHasseiData
    Get
      Return Me.mZaiBumonHaifuHassei
    End Get
    Set(ByVal Value As ZaiBumonHaifuHasseiData)
      Me.mZaiBumonHaifuHassei = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門別科目年累計情報</para>
  ''' </summary>
  Public Property ZaiBumonKamokuNenIkkatsu() As ZaiBumonKamokuNenIkkatsuData
    Get
      Return Me.mZaiBumonKamokuNenIkkatsu
    End Get
    Set(ByVal Value As ZaiBumonKamokuNenIkkatsuData)
      Me.mZaiBumonKamokuNenIkkatsu = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門別補助科目残高情報</para>
  ''' </summary>
  Public Property ZaiBumonHojoKamokuZandaka() As ZaiBumonHojoKamokuZandakaData
    Get
      Return Me.mZaiBumonHojoKamokuZandaka
    End Get
    Set(ByVal Value As ZaiBumonHojoKamokuZandakaData)
      Me.mZaiBumonHojoKamokuZandaka = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門別補助科目年累計情報</para>
  ''' </summary>
  Public Property ZaiBumonHojoNenIkkatsu() As ZaiBumonHojoNenIkkatsuData
    Get
      Return Me.mZaiBumonHojoNenIkkatsu
    End Get
    Set(ByVal Value As ZaiBumonHojoNenIkkatsuData)
      Me.mZaiBumonHojoNenIkkatsu = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>部門別予算情報</para>
  ''' </summary>
  Public Property ZaiBumonYosan() As ZaiBumonYosanData
    Get
      Return Me.mZaiBumonYosan
    End Get
    Set(ByVal Value As ZaiBumonYosanData)
      Me.mZaiBumonYosan = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門別配賦集計情報</para>
  ''' </summary>
  Public Property ZaiBumonHaifuShukei() As ZaiBumonHaifuShukeiData
    Get
      Return Me.mZaiBumonHaifuShukei
    End Get
    Set(ByVal Value As ZaiBumonHaifuShukeiData)
      Me.mZaiBumonHaifuShukei = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>配賦基準情報</para>
  ''' </summary>
  Public Property ZaiHaifuKijun() As ZaiHaifuKijunData
    Get
      Return Me.mZaiHaifuKijun
    End Get
    Set(ByVal Value As ZaiHaifuKijunData)
      Me.mZaiHaifuKijun = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>部門配賦率情報</para>
  ''' </summary>
  Public Property ZaiBumonHaifuritsu() As ZaiBumonHaifuritsuData
    Get
      Return Me.mZaiBumonHaifuritsu
    End Get
    Set(ByVal Value As ZaiBumonHaifuritsuData)
      Me.mZaiBumonHaifuritsu = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>配賦率算出科目情報</para>
  ''' </summary>
  Public Property ZaiHaifuritsuSanshutsuKamoku() As ZaiHaifuritsuSanshutsuKamokuData
    Get
      Return Me.mZaiHaifuritsuSanshutsuKamoku
    End Get
    Set(ByVal Value As ZaiHaifuritsuSanshutsuKamokuData)
      Me.mZaiHaifuritsuSanshutsuKamoku = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>入力設定情報</para>
  ''' </summary>
  Public Property ZaiInputSettei() As ZaiInputSetteiData
    Get
      Return Me.mZaiInputSettei
    End Get
    Set(ByVal Value As ZaiInputSetteiData)
      Me.mZaiInputSettei = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>支払計上請求確定対象月情報</para>
  ''' </summary>
  Public Property ZaiShiwakeKakuteiTsuki() As ZaiShiwakeKakuteiTsukiData
    Get
      Return Me.mZaiShiwakeKakuteiTsuki
    End Get
    Set(ByVal Value As ZaiShiwakeKakuteiTsukiData)
      Me.mZaiShiwakeKakuteiTsuki = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>元帳検索パターン情報</para>
  ''' </summary>
  Public Property ZaiMotoChoSearchPattern() As ZaiMotoChoSearchPatternData
    Get
      Return Me.mZaiMotoChoSearchPattern
    End Get
    Set(ByVal Value As ZaiMotoChoSearchPatternData)
      Me.mZaiMotoChoSearchPattern = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>日記帳連想検索パターン情報</para>
  ''' </summary>
  Public Property ZaiNikkiChoRenzokuSearchPattern() As ZaiNikkiChoRenzokuSearchPatternData
    Get
      Return Me.mZaiNikkiChoRenzokuSearchPattern
    End Get
    Set(ByVal Value As ZaiNikkiChoRenzokuSearchPatternData)
      Me.mZaiNikkiChoRenzokuSearchPattern = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>仕訳エラーチェックパターン情報</para>
  ''' </summary>
  Public Property ZaiShiwakeErrCheck() As ZaiShiwakeErrCheckData
    Get
      Return Me.mZaiShiwakeErrCheck
    End Get
    Set(ByVal Value As ZaiShiwakeErrCheckData)
      Me.mZaiShiwakeErrCheck = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>出力スタイル情報</para>
  ''' </summary>
  Public Property ZaiOutputStyle() As ZaiOutputStyleData
    Get
      Return Me.mZaiOutputStyle
    End Get
    Set(ByVal Value As ZaiOutputStyleData)
      Me.mZaiOutputStyle = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>仕訳辞書情報</para>
  ''' </summary>
  Public Property ZaiShiwakeJisho() As ZaiShiwakeJishoData
    Get
      Return Me.mZaiShiwakeJisho
    End Get
    Set(ByVal Value As ZaiShiwakeJishoData)
      Me.mZaiShiwakeJisho = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>仕訳辞書明細情報</para>
  ''' </summary>
  Public Property ZaiShiwakeJishoMeisai() As ZaiShiwakeJishoMeisaiData
    Get
      Return Me.mZaiShiwakeJishoMeisai
    End Get
    Set(ByVal Value As ZaiShiwakeJishoMeisaiData)
      Me.mZaiShiwakeJishoMeisai = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>課税区分情報</para>
  ''' </summary>
  Public Property ZaiKazeiKbn() As ZaiKazeiKbnData
    Get
      Return Me.mZaiKazeiKbn
    End Get
    Set(ByVal Value As ZaiKazeiKbnData)
      Me.mZaiKazeiKbn = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>確認マーク情報</para>
  ''' </summary>
  Public Property ZaiKakuninMark() As ZaiKakuninMarkData
    Get
      Return Me.mZaiKakuninMark
    End Get
    Set(ByVal Value As ZaiKakuninMarkData)
      Me.mZaiKakuninMark = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>全社人数情報</para>
  ''' </summary>
  Public Property ZaiZenshaNinzu() As ZaiZenshaNinzuData
    Get
      Return Me.mZaiZenshaNinzu
    End Get
    Set(ByVal Value As ZaiZenshaNinzuData)
      Me.mZaiZenshaNinzu = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>出力固定マージン情報</para>
  ''' </summary>
  Public Property ZaiOutputMargin() As ZaiOutputMarginData
    Get
      Return Me.mZaiOutputMargin
    End Get
    Set(ByVal Value As ZaiOutputMarginData)
      Me.mZaiOutputMargin = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>レポートカテゴリ情報</para>
  ''' </summary>
  Public Property ZaiReportCategory() As ZaiReportCategoryData
    Get
      Return Me.mZaiReportCategory
    End Get
    Set(ByVal Value As ZaiReportCategoryData)
      Me.mZaiReportCategory = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>固定費率情報</para>
  ''' </summary>
  Public Property ZaiKoteihiHiritsu() As ZaiKoteihiHiritsuData
    Get
      Return Me.mZaiKoteihiHiritsu
    End Get
    Set(ByVal Value As ZaiKoteihiHiritsuData)
      Me.mZaiKoteihiHiritsu = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>資金繰り情報</para>
  ''' </summary>
  Public Property ZaiShikinGuri() As ZaiShikinGuriData
    Get
      Return Me.mZaiShikinGuri
    End Get
    Set(ByVal Value As ZaiShikinGuriData)
      Me.mZaiShikinGuri = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>決算書情報</para>
  ''' </summary>
  Public Property ZaiKessansho() As ZaiKessanshoData
    Get
      Return Me.mZaiKessansho
    End Get
    Set(ByVal Value As ZaiKessanshoData)
      Me.mZaiKessansho = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>決算書株主情報</para>
  ''' </summary>
  Public Property ZaiKessanshoKabunushi() As ZaiKessanshoKabunushiData
    Get
      Return Me.mZaiKessanshoKabunushi
    End Get
    Set(ByVal Value As ZaiKessanshoKabunushiData)
      Me.mZaiKessanshoKabunushi = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>決算書利益金処分情報</para>
  ''' </summary>
  Public Property ZaiKessanshoRiekikinShobun() As ZaiKessanshoRiekikinShobunData
    Get
      Return Me.mZaiKessanshoRiekikinShobun
    End Get
    Set(ByVal Value As ZaiKessanshoRiekikinShobunData)
      Me.mZaiKessanshoRiekikinShobun = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>決算書利益金処分名称情報</para>
  ''' </summary>
  Public Property ZaiKessanshoRiekikinShobunName() As ZaiKessanshoRiekikinShobunNameData
    Get
      Return Me.mZaiKessanshoRiekikinShobunName
    End Get
    Set(ByVal Value As ZaiKessanshoRiekikinShobunNameData)
      Me.mZaiKessanshoRiekikinShobunName = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>決算書注記（大）情報</para>
  ''' </summary>
  Public Property ZaiKessanshoChukiDai() As ZaiKessanshoChukiDaiData
    Get
      Return Me.mZaiKessanshoChukiDai
    End Get
    Set(ByVal Value As ZaiKessanshoChukiDaiData)
      Me.mZaiKessanshoChukiDai = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>決算書注記（小）情報</para>
  ''' </summary>
  Public Property ZaiKessanshoChukiSho() As ZaiKessanshoChukiShoData
    Get
      Return Me.mZaiKessanshoChukiSho
    End Get
    Set(ByVal Value As ZaiKessanshoChukiShoData)
      Me.mZaiKessanshoChukiSho = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>決算書役員監査役情報</para>
  ''' </summary>
  Public Property ZaiKessanshoYakuinKansayaku() As ZaiKessanshoYakuinKansayakuData
    Get
      Return Me.mZaiKessanshoYakuinKansayaku
    End Get
    Set(ByVal Value As ZaiKessanshoYakuinKansayakuData)
      Me.mZaiKessanshoYakuinKansayaku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>本支店合併コメント情報</para>
  ''' </summary>
  Public Property ZaiHonshitenGappeiKomonsaki() As ZaiHonshitenGappeiKomonsakiData
    Get
      Return Me.mZaiHonshitenGappeiKomonsaki
    End Get
    Set(ByVal Value As ZaiHonshitenGappeiKomonsakiData)
      Me.mZaiHonshitenGappeiKomonsaki = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>前期前々期消費税額情報</para>
  ''' </summary>
  Public Property ZaiZenkiZenzenkiShohizeigaku() As ZaiZenkiZenzenkiShohizeigakuData
    Get
      Return Me.mZaiZenkiZenzenkiShohizeigaku
    End Get
    Set(ByVal Value As ZaiZenkiZenzenkiShohizeigakuData)
      Me.mZaiZenkiZenzenkiShohizeigaku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>ワーニング設定情報</para>
  ''' </summary>
  Public Property ZaiWarningSettei() As ZaiWarningSetteiData
    Get
      Return Me.mZaiWarningSettei
    End Get
    Set(ByVal Value As ZaiWarningSetteiData)
      Me.mZaiWarningSettei = Value
    End Set
  End Property

  'キャッシュフロー系
  ''' <summary>
  ''' <para>CF勘定科目情報</para>
  ''' </summary>
  Public Property ZaiCFKanjoKamoku() As ZaiCFKanjoKamokuData
    Get
      Return Me.mZaiCFKanjoKamoku
    End Get
    Set(ByVal Value As ZaiCFKanjoKamokuData)
      Me.mZaiCFKanjoKamoku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>CF補助科目情報</para>
  ''' </summary>
  Public Property ZaiCFHojoKamoku() As ZaiCFHojoKamokuData
    Get
      Return Me.mZaiCFHojoKamoku
    End Get
    Set(ByVal Value As ZaiCFHojoKamokuData)
      Me.mZaiCFHojoKamoku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>CF調整科目情報</para>
  ''' </summary>
  Public Property ZaiCFChoseiKamoku() As ZaiCFChoseiKamokuData
    Get
      Return Me.mZaiCFChoseiKamoku
    End Get
    Set(ByVal Value As ZaiCFChoseiKamokuData)
      Me.mZaiCFChoseiKamoku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>CF調整科目印字設定情報</para>
  ''' </summary>
  Public Property ZaiCFChoseiKamokuInyoSettei() As ZaiCFChoseiKamokuInyoSetteiData
    Get
      Return Me.mZaiCFChoseiKamokuInyoSettei
    End Get
    Set(ByVal Value As ZaiCFChoseiKamokuInyoSetteiData)
      Me.mZaiCFChoseiKamokuInyoSettei = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>CF財務残高情報</para>
  ''' </summary>
  Public Property ZaiCFZaimuZandaka() As ZaiCFZaimuZandakaData
    Get
      Return Me.mZaiCFZaimuZandaka
    End Get
    Set(ByVal Value As ZaiCFZaimuZandakaData)
      Me.mZaiCFZaimuZandaka = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>CF科目情報</para>
  ''' </summary>
  Public Property ZaiCFKamoku() As ZaiCFKamokuData
    Get
      Return Me.mZaiCFKamoku
    End Get
    Set(ByVal Value As ZaiCFKamokuData)
      Me.mZaiCFKamoku = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>CF科目印字設定情報</para>
  ''' </summary>
  Public Property ZaiCFKamokuInyoSettei() As ZaiCFKamokuInyoSetteiData
    Get
      Return Me.mZaiCFKamokuInyoSettei
    End Get
    Set(ByVal Value As ZaiCFKamokuInyoSetteiData)
      Me.mZaiCFKamokuInyoSettei = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>CF残高情報</para>
  ''' </summary>
  Public Property ZaiCFZandaka() As ZaiCFZandakaData
    Get
      Return Me.mZaiCFZandaka
    End Get
    Set(ByVal Value As ZaiCFZandakaData)
      Me.mZaiCFZandaka = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>日経科目情報</para>
  ''' </summary>
  Public Property ZaiNikkeiHyoKamokuInfo() As ZaiNikkeiHyoKamokuInfoData
    Get
      Return Me.mZaiNikkeiHyoKamokuInfo
    End Get
    Set(ByVal Value As ZaiNikkeiHyoKamokuInfoData)
      Me.mZaiNikkeiHyoKamokuInfo = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>税額エラーチェック月別情報</para>
  ''' </summary>
  Public Property ZaiShzErrCheckTsukibetsuJokyo() As ZaiShzErrCheckTsukibetsuJokyoData
    Get
      Return Me.mZaiShzErrCheckTsukibetsuJokyo
    End Get
    Set(ByVal Value As ZaiShzErrCheckTsukibetsuJokyoData)
      Me.mZaiShzErrCheckTsukibetsuJokyo = Value
    End Set
  End Property

  ''' <summary>
  ''' Reads and writes mZaiVerifyItemCheckSettei with the same pattern as the documented properties.
  ''' FindDataSet reaches it by the key "ZaiVerifyItemCheckSetteiData", and ToDataSet copies its
  ''' M_ZaiVerifyItemCheckSettei table.
  ''' </summary>
  Public Property ZaiVerifyItemCheckSettei() As ZaiVerifyItemCheckSetteiData '⇒［マスタ確認］）
    Get
      Return Me.mZaiVerifyItemCheckSettei
    End Get
    Set(ByVal Value As ZaiVerifyItemCheckSetteiData)
      Me.mZaiVerifyItemCheckSettei = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>付加情報・使用項目情報</para>
  ''' </summary>
  Public Property ZaiFukaInfoShiyo() As ZaiFukaInfoShiyoData
    Get
      Return Me.mZaiFukaInfoShiyo
    End Get
    Set(ByVal Value As ZaiFukaInfoShiyoData)
      Me.mZaiFukaInfoShiyo = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>付加情報科目設定情報</para>
  ''' </summary>
  Public Property ZaiFukaInfoKamokuSettei() As ZaiFukaInfoKamokuSetteiData
    Get
      Return Me.mZaiFukaInfoKamokuSettei
    End Get
    Set(ByVal Value As ZaiFukaInfoKamokuSetteiData)
      Me.mZaiFukaInfoKamokuSettei = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>拡張項目漢字情報</para>
  ''' </summary>
  Public Property ZaiKakuchoKanjoKus() As ZaiKakuchoKanjoKusData
    Get
      Return Me.mZaiKakuchoKanjoKus
    End Get
    Set(ByVal Value As ZaiKakuchoKanjoKusData)
      Me.mZaiKakuchoKanjoKus = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>拡張項目補助情報</para>
  ''' </summary>
  Public Property ZaiKakuchoHojoKus() As ZaiKakuchoHojoKusData
    Get
      Return Me.mZaiKakuchoHojoKus
    End Get
    Set(ByVal Value As ZaiKakuchoHojoKusData)
      Me.mZaiKakuchoHojoKus = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>商品売上科目情報</para>
  ''' </summary>
  Public Property ZaiShohinUriageKamoku() As ZaiShohinUriageKamokuData
    Get
      Return Me.mZaiShohinUriageKamoku
    End Get
    Set(ByVal Value As ZaiShohinUriageKamokuData)
      Me.mZaiShohinUriageKamoku = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>プロジェクト情報</para>
  ''' </summary>
  Public Property ZaiProjectInfo() As ZaiProjectInfoData
    Get
      Return Me.mZaiProjectInfo
    End Get
    Set(ByVal Value As ZaiProjectInfoData)
      Me.mZaiProjectInfo = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>プロジェクト科目別残高情報</para>
  ''' </summary>
  Public Property ZaiProjectKamokuZandaka() As ZaiProjectKamokuZandakaData
    Get
      Return Me.mZaiProjectKamokuZandaka
    End Get
    Set(ByVal Value As ZaiProjectKamokuZandakaData)
      Me.mZaiProjectKamokuZandaka = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>プロジェクト配賦発生情報</para>
  ''' </summary>
  Public Property ZaiProjectHaifuHassei() As ZaiProjectHaifuHasseiData
    Get
      Return Me.mZaiProjectHaifuHassei
    End Get
    Set(ByVal Value As ZaiProjectHaifuHasseiData)
      Me.mZaiProjectHaifuHassei = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>プロジェクト配賦率情報</para>
  ''' </summary>
  Public Property ZaiProjectHaifuRitsu() As ZaiProjectHaifuRitsuData
    Get
      Return Me.mZaiProjectHaifuRitsu
    End Get
    Set(ByVal Value As ZaiProjectHaifuRitsuData)
      Me.mZaiProjectHaifuRitsu = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>プロジェクト予算情報</para>
  ''' </summary>
  Public Property ZaiProjectYosan() As ZaiProjectYosanData
    Get
      Return Me.mZaiProjectYosan
    End Get
    Set(ByVal Value As ZaiProjectYosanData)
      Me.mZaiProjectYosan = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>プロジェクト帳票名情報</para>
  ''' </summary>
  Public Property ZaiProjectChohyoName() As ZaiProjectChohyoNameData
    Get
      Return Me.mZaiProjectChohyoName
    End Get
    Set(ByVal Value As ZaiProjectChohyoNameData)
      Me.mZaiProjectChohyoName = Value
    End Set
  End Property
  ''' <summary>
  ''' <para>プロジェクト原価科目情報</para>
  ''' </summary>
  Public Property ZaiProjectGenkaKamoku() As ZaiProjectGenkaKamokuData
    Get
      Return Me.mZaiProjectGenkaKamoku
    End Get
    Set(ByVal Value As ZaiProjectGenkaKamokuData)
      Me.mZaiProjectGenkaKamoku = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>残高ポップアップ情報</para>
  ''' </summary>
  Public Property ZaiZandakaPopup() As ZaiZandakaPopupData
    Get
      ' Backed by mZaiZandakaPopupData, whose name differs from the property. FindDataSet,
      ' ToDataSet, FromDataSet and Dispose all go through that field, so an instance set here is
      ' the one they use.
      Return Me.mZaiZandakaPopupData
    End Get
    Set(ByVal Value As ZaiZandakaPopupData)
      Me.mZaiZandakaPopupData = Value
    End Set
  End Property

  ''' <summary>
  ''' <para>税率カスタム情報</para>
  ''' </summary>
  Public Property ZaiZeiritsuCustomInfo() As ZaiZeiritsuCustomInfoData
    Get
      ' Backed by mZeiritsuCustomInfoData. FindDataSet, ToDataSet, FromDataSet and Dispose all
      ' read that field, so an instance assigned here replaces the one they work on.
      Return Me.mZeiritsuCustomInfoData
    End Get
    Set(ByVal Value As ZaiZeiritsuCustomInfoData)
      Me.mZeiritsuCustomInfoData = Value
    End Set
  End Property

  ''' <summary>
  ''' From here on the members are auto-implemented properties with initializers. Each has an
  ''' implicit backing field filled at construction, so like the fields above it holds an instance
  ''' unless a caller assigns Nothing. FindDataSet, ToDataSet, FromDataSet and Dispose read these
  ''' through the property getters rather than through a field.
  ''' </summary>
  Public Property ZaiFintechInfo() As ZaiFintechInfoData = New ZaiFintechInfoData
  ''' <summary>
  ''' These properties have no XML summaries. Their role is described only by the comments at their
  ''' FindDataSet, ToDataSet and FromDataSet entries.
  ''' </summary>
  Public Property ZaiFintechMappingReceipt() As ZaiFintechMappingReceiptData = New ZaiFintechMappingReceiptData
  Public Property ZaiFintechMappingAccount() As ZaiFintechMappingAccountData = New ZaiFintechMappingAccountData
  Public Property ZaiFintechMappingBank() As ZaiFintechMappingBankData = New ZaiFintechMappingBankData
  Public Property ZaiFintechBankFileMappingAccount() As ZaiFintechBankFileMappingAccountData = New ZaiFintechBankFileMappingAccountData
  Public Property ZaiFintechMappingBankFile() As ZaiFintechMappingBankFileData = New ZaiFintechMappingBankFileData

  ''' <summary>
  ''' <para>色表示設定情報</para>
  ''' </summary>
  Public Property ZaiColorDisplaySetting() As ZaiColorDisplaySettingData = New ZaiColorDisplaySettingData

  ''' <summary>
  ''' <para>e-Tax 勘定科目マッピング情報</para>
  ''' </summary>
  Public Property ZaiEtaxKanjoKamokuMapping() As ZaiEtaxKanjoKamokuMappingData = New ZaiEtaxKanjoKamokuMappingData
  ''' <summary>
  ''' <para>参照・編集用受信情報</para>
  ''' </summary>
  Public Property ZaiHistoryMaster() As ZaiHistoryMasterData = New ZaiHistoryMasterData

  ''' <summary>
  ''' <para>取引先利用状況取得情報</para>
  ''' </summary>
  Public Property ZaiTorihikisakiUseStatusInfo() As ZaiTorihikisakiUseStatusInfoData = New ZaiTorihikisakiUseStatusInfoData

  ''' <summary>
  ''' <para>外部連携選択情報</para>
  ''' </summary>
  Public Property ZaiSharedImportSelectInfo() As ZaiSharedImportSelectInfoData = New ZaiSharedImportSelectInfoData

  ''' <summary>
  ''' <para>科目取込マッピング情報</para>
  ''' </summary>
  Public Property ZaiSharedImportMapping() As ZaiSharedImportMappingData = New ZaiSharedImportMappingData


#End Region

#Region "メソッド"
  ''' <summary>
  ''' データセットの検索を行う
  ''' </summary>
  ''' <param name="typeDataSetId">データセット種別</param>
  ''' <returns>見つかったデータセット</returns>
  Public Function FindDataSet(ByVal typeDataSetId As String) As DataSet
    ' Maps a string key to the live member set using plain Select Case string comparison. The key
    ' is the member's class name, not its property name, so "ZaiZandakaPopupData" reaches the
    ' ZaiZandakaPopup property's instance. The result is the held instance itself, typed as
    ' DataSet, so callers needing the typed tables must cast it back, and changes they make go
    ' straight into this container.
    Select Case typeDataSetId
      ' Each Case returns the current value of the field or property, so an instance installed
      ' through a setter is what comes back here. The cases follow the order of the member
      ' declarations.
      Case "ZaiBasicInfoData"
        '基本
        Return Me.mZaiBasicInfo
      Case "ZaiKanjoKamokuData"
        '科目情報
        Return Me.mZaiKanjoKamoku
      Case "ZaiYosoData"
        '予想情報
        Return Me.mZaiYoso
      Case "ZaiKamokuZandakaData"
        '科目別残高情報
        Return Me.mZaiKamokuZandaka
      Case "ZaiKamokuNenIkkatsuData"
        '科目年累計情報
        Return Me.mZaiKamokuNenIkkatsu
      Case "ZaiHojoKamokuData"
        '補助科目情報
        Return Me.mZaiHojoKamoku
      Case "ZaiHojoZandakaData"
        '補助科目残高情報
        Return Me.mZaiHojoZandaka
      Case "ZaiHojoNenIkkatsuData"
        '補助科目年累計情報
        Return Me.mZaiHojoNenIkkatsu
      Case "ZaiGokeiKamokuData"
        '合計科目情報
        Return Me.mZaiGokeiKamoku
      Case "ZaiYosanData"
        '予算情報
        Return Me.mZaiYosan
      Case "ZaiChohyoOrderData"
        '帳票オーダー情報
        Return Me.mZaiChohyoOrder
      Case "ZaiChohyoInyoKamokuData"
        '帳票印字科目情報
        Return Me.mZaiChohyoInyoKamoku
      Case "ZaiGokeiUchiwakeData"
        '合計科目内訳設定情報
        Return Me.mZaiGokeiUchiwake
      Case "ZaiPrintYoyakuData"
        '印刷予約情報
        Return Me.mZaiPrintYoyaku
      Case "ZaiTekiyoRensoData"
        '摘要連想検索情報
        Return Me.mZaiTekiyoRenso
      Case "ZaiTekiyoKeyData"
        '摘要キー情報
        Return Me.mZaiTekiyoKey
      Case "ZaiTekiyoKeyMeisaiData"
        '摘要キー明細情報
        Return Me.mZaiTekiyoKeyMeisai
      Case "ZaiTekiyoCodeData"
        '摘要コード情報
        Return Me.mZaiTekiyoCode
      Case "ZaiBumonNinzuMensekiData"
        '部門人数・面積情報
        Return Me.mZaiBumonNinzuMenseki
      Case "ZaiBumonKamokuZandakaData"
        '部門別科目残高情報
        Return Me.mZaiBumonKamokuZandaka
      Case "ZaiBumonHaifuHasseiData"
        '部門別配賦発生情報
        Return Me.mZaiBumonHaifuHassei
      Case "ZaiBumonKamokuNenIkkatsuData"
        '部門別科目年累計情報 
        Return Me.mZaiBumonKamokuNenIkkatsu
      Case "ZaiBumonHojoKamokuZandakaData"
        '部門別補助科目残高情報
        Return Me.mZaiBumonHojoKamokuZandaka
      Case "ZaiBumonHojoNenIkkatsuData"
        '部門別補助科目年累計情報
        Return Me.mZaiBumonHojoNenIkkatsu
      Case "ZaiBumonYosanData"
        '部門別予算情報
        Return Me.mZaiBumonYosan
      Case "ZaiBumonHaifuShukeiData"
        '部門別配賦集計情報
        Return Me.mZaiBumonHaifuShukei
      Case "ZaiHaifuKijunData"
        ' 配賦基準情報
        Return Me.mZaiHaifuKijun
      Case "ZaiBumonHaifuritsuData"
        '部門配賦率情報
        Return Me.mZaiBumonHaifuritsu
      Case "ZaiHaifuritsuSanshutsuKamokuData"
        '配賦率算出科目情報
        Return Me.mZaiHaifuritsuSanshutsuKamoku
      Case "ZaiInputSetteiData"
        '入力設定情報
        Return Me.mZaiInputSettei
      Case "ZaiShiwakeKakuteiTsukiData"
        '支払計上請求確定対象月情報
        Return Me.mZaiShiwakeKakuteiTsuki
      Case "ZaiMotoChoSearchPatternData"
        '元帳検索パターン情報
        Return Me.mZaiMotoChoSearchPattern
      Case "ZaiNikkiChoRenzokuSearchPatternData"
        '日記帳連続検索パターン情報
        Return Me.mZaiNikkiChoRenzokuSearchPattern
      Case "ZaiShiwakeErrCheckData"
        '仕訳エラーチェックパターン情報
        Return Me.mZaiShiwakeErrCheck
      Case "ZaiOutputStyleData"
        '出力スタイル情報
        Return Me.mZaiOutputStyle
      Case "ZaiShiwakeJishoData"
        '仕訳辞書情報
        Return Me.mZaiShiwakeJisho
      Case "ZaiShiwakeJishoMeisaiData"
        '仕訳辞書明細情報
        Return Me.mZaiShiwakeJishoMeisai
      Case "ZaiKazeiKbnData"
        '課税区分情報
        Return Me.mZaiKazeiKbn
      Case "ZaiKakuninMarkData"
        '確認マーク情報
        Return Me.mZaiKakuninMark
      Case "ZaiZenshaNinzuData"
        '全社人数情報
        Return Me.mZaiZenshaNinzu
      Case "ZaiOutputMarginData"
        '出力固定マージン情報
        Return Me.mZaiOutputMargin
      Case "ZaiReportCategoryData"
        'レポートカテゴリ情報
        Return Me.mZaiReportCategory
      Case "ZaiKoteihiHiritsuData"
        '固定費率情報
        Return Me.mZaiKoteihiHiritsu
      Case "ZaiShikinGuriData"
        '資金繰り情報
        Return Me.mZaiShikinGuri
      Case "ZaiKessanshoData"
        '決算書情報
        Return Me.mZaiKessansho
      Case "ZaiKessanshoKabunushiData"
        '決算書株主情報
        Return Me.mZaiKessanshoKabunushi
      Case "ZaiKessanshoRiekikinShobunData"
        '決算書利益金処分情報
        Return Me.mZaiKessanshoRiekikinShobun
      Case "ZaiKessanshoRiekikinShobunNameData"
        '決算書利益金処分名称情報
        Return Me.mZaiKessanshoRiekikinShobunName
      Case "ZaiKessanshoChukiDaiData"
        '決算書注記（大）情報
        Return Me.mZaiKessanshoChukiDai
      Case "ZaiKessanshoChukiShoData"
        '決算書注記（小）情報
        Return Me.mZaiKessanshoChukiSho
      Case "ZaiKessanshoYakuinKansayakuData"
        '決算書役員監査役情報
        Return Me.mZaiKessanshoYakuinKansayaku
      Case "ZaiHonshitenGappeiKomonsakiData"
        '本支店合併コメント情報
        Return Me.mZaiHonshitenGappeiKomonsaki
      Case "ZaiZenkiZenzenkiShohizeigakuData"
        '前期前々期消費税額情報
        Return Me.mZaiZenkiZenzenkiShohizeigaku
      Case "ZaiWarningSetteiData"
        'ワーニング設定情報
        Return Me.mZaiWarningSettei

      'キャッシュフロー系
      Case "ZaiCFKanjoKamokuData"
        'ＣF勘定科目情報
        Return Me.mZaiCFKanjoKamoku
      ' Select Case takes the first matching Case, so a key duplicated further down could never be
      ' reached. Each key in this list appears once, and the blank lines between runs of cases
      ' have no effect on matching.
      Case "ZaiCFHojoKamokuData"
        'ＣF補助科目情報
        Return Me.mZaiCFHojoKamoku
      Case "ZaiCFChoseiKamokuData"
        'ＣF調整科目情報
        Return Me.mZaiCFChoseiKamoku
      Case "ZaiCFChoseiKamokuInyoSetteiData"
        'ＣF調整科目印字設定情報
        Return Me.mZaiCFChoseiKamokuInyoSettei
      Case "ZaiCFZaimuZandakaData"
        'ＣF財務残高情報
        Return Me.mZaiCFZaimuZandaka

      Case "ZaiCFKamokuData"
        'ＣF科目情報
        Return Me.mZaiCFKamoku
      Case "ZaiCFKamokuInyoSetteiData"
        'ＣF科目印字設定情報
        Return Me.mZaiCFKamokuInyoSettei
      Case "ZaiCFZandakaData"
        'ＣF残高情報
        Return Me.mZaiCFZandaka

      Case "ZaiNikkeiHyoKamokuInfoData"
        '日経科目情報
        Return Me.mZaiNikkeiHyoKamokuInfo

      Case "ZaiShzErrCheckTsukibetsuJokyoData"
        '税額エラーチェック月別状況情報
        Return Me.mZaiShzErrCheckTsukibetsuJokyo

      Case "ZaiVerifyItemCheckSetteiData" '⇒［マスタ確認］）
        'マスタ確認項目チェック設定情報
        Return Me.mZaiVerifyItemCheckSettei

      Case "ZaiFukaInfoShiyoData"
        '付加情報・使用項目情報
        Return Me.mZaiFukaInfoShiyo
      Case "ZaiFukaInfoKamokuSetteiData"
        '付加情報科目設定情報
        Return Me.mZaiFukaInfoKamokuSettei
      Case "ZaiKakuchoKanjoKusData"
        '拡張項目漢字情報
        Return Me.mZaiKakuchoKanjoKus
      Case "ZaiKakuchoHojoKusData"
        '拡張項目補助情報
        Return Me.mZaiKakuchoHojoKus
      Case "ZaiShohinUriageKamokuData"
        '商品売上科目情報
        Return Me.mZaiShohinUriageKamoku

      Case "ZaiProjectInfoData"
        'プロジェクト情報
        Return Me.mZaiProjectInfo
      Case "ZaiProjectKamokuZandakaData"
        'プロジェクト科目別残高情報
        Return Me.mZaiProjectKamokuZandaka
      Case "ZaiProjectHaifuHasseiData"
        'プロジェクト配賦発生情報
        Return Me.mZaiProjectHaifuHassei
      Case "ZaiProjectHaifuRitsuData"
        'プロジェクト配賦率情報
        Return Me.mZaiProjectHaifuRitsu
      Case "ZaiProjectYosanData"
        'プロジェクト予算情報
        Return Me.mZaiProjectYosan
      Case "ZaiProjectChohyoNameData"
        'プロジェクト帳票名情報
        Return Me.mZaiProjectChohyoName
      Case "ZaiProjectGenkaKamokuData"
        'プロジェクト原価科目情報
        Return Me.mZaiProjectGenkaKamoku
      ' The key is the class name "ZaiZandakaPopupData", while the property is ZaiZandakaPopup.
      ' Callers must pass the class name.
      Case "ZaiZandakaPopupData"
        '残高ポップアップ情報
        Return Me.mZaiZandakaPopupData
      ' The key keeps the Zai prefix that the field name mZeiritsuCustomInfoData drops. Callers
      ' pass "ZaiZeiritsuCustomInfoData".
      Case "ZaiZeiritsuCustomInfoData"
        '税率カスタム情報
        Return Me.mZeiritsuCustomInfoData

      ' From this case on, the members are auto-implemented properties, so each Case returns the
      ' property value rather than a field. The result is still the same live instance.
      Case "ZaiFintechInfoData"
        'Fintech連携情報
        Return Me.ZaiFintechInfo
      Case "ZaiFintechMappingReceiptData"
        'card_holderとreceiptの紐づけ情報
        Return Me.ZaiFintechMappingReceipt
      Case "ZaiFintechMappingAccountData"
        'カード取引時の勘定科目を保持するテーブル
        Return Me.ZaiFintechMappingAccount
      Case "ZaiFintechMappingBankData"
        '科目情報と銀行情報を関連付ける情報
        Return Me.ZaiFintechMappingBank
      Case "ZaiFintechBankFileMappingAccountData"
        '銀行ファイル出力時の、仮払金・仮受金設定情報
        Return Me.ZaiFintechBankFileMappingAccount
      Case "ZaiFintechMappingBankFileData"
        '銀行ファイルヘッダー情報を保持する情報
        Return Me.ZaiFintechMappingBankFile
      Case "ZaiColorDisplaySettingData"
        ' 色表示設定情報
        Return Me.ZaiColorDisplaySetting
      Case "ZaiEtaxKanjoKamokuMappingData"
        'e-Tax 勘定科目マッピング情報
        Return Me.ZaiEtaxKanjoKamokuMapping
      Case "ZaiHistoryMasterData"
        '参照・編集用受信情報
        Return Me.ZaiHistoryMaster

      Case "ZaiTorihikisakiUseStatusInfoData"
        '取引先利用状況取得情報
        Return Me.ZaiTorihikisakiUseStatusInfo

      Case "ZaiSharedImportSelectInfoData"
        '外部連携選択情報
        Return Me.ZaiSharedImportSelectInfo

      ' A new member's case must go above Case Else, which VB requires to be the last clause of
      ' the Select block.
      Case "ZaiSharedImportMappingData"
        '科目取込マッピング情報
        Return Me.ZaiSharedImportMapping

      ' Any key matching none of the names above ends here, including a Nothing key.
      Case Else
        ' Debug.Assert(False) reports an assertion failure only in Debug builds. Calls to Debug
        ' methods are removed in Release builds, where the method just returns Nothing.
        Debug.Assert(False)
        ' Callers must check for Nothing here. Passing the result on to code that reads its Tables
        ' would otherwise throw NullReferenceException.
        Return Nothing
    End Select
  End Function

  ''' <summary>
  ''' <para>全データセットをまとめたデータセットを作成</para>
  ''' </summary>
  ''' <returns>全データセットをまとめたデータセット</returns>
  Public Function ToDataSet() As DataSet
    ' Builds a new DataSet holding a copy of each member's main DataTable, in member declaration
    ' order; ret is created with the default name "NewDataSet". DataTable.Copy is needed because a
    ' DataTable can belong to only one DataSet, so adding a member's own table would throw
    ' ArgumentException. The copies are detached, so later edits on either side do not affect the
    ' other. Table names must be distinct across members, since Tables.Add throws
    ' DuplicateNameException on a repeated name. Only the M_ table of each member is added, and no
    ' DataRelation is created in ret.
    Dim ret As DataSet

    ' データセットを作成
    ret = New DataSet

    '［基本］）
    ret.Tables.Add(Me.mZaiBasicInfo.M_ZaiBasicInfo.Copy)
    '科目情報
    ret.Tables.Add(Me.mZaiKanjoKamoku.M_ZaiKanjoKamoku.Copy)
    '予想情報
    ret.Tables.Add(Me.mZaiYoso.M_ZaiYoso.Copy)
    '科目別残高情報
    ret.Tables.Add(Me.mZaiKamokuZandaka.M_ZaiKamokuZandaka.Copy)
    '科目年累計情報
    ret.Tables.Add(Me.mZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.Copy)
    '補助科目情報
    ret.Tables.Add(Me.mZaiHojoKamoku.M_ZaiHojoKamoku.Copy)
    '補助科目残高情報 
    ret.Tables.Add(Me.mZaiHojoZandaka.M_ZaiHojoZandaka.Copy)
    '補助科目年累計情報
    ret.Tables.Add(Me.mZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.Copy)
    '合計科目情報
    ret.Tables.Add(Me.mZaiGokeiKamoku.M_ZaiGokeiKamoku.Copy)
    '予算情報
    ret.Tables.Add(Me.mZaiYosan.M_ZaiYosan.Copy)
    '帳票オーダー情報
    ret.Tables.Add(Me.mZaiChohyoOrder.M_ZaiChohyoOrder.Copy)
    '帳票印字科目情報
    ret.Tables.Add(Me.mZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.Copy)
    '合計科目内訳設定情報
    ret.Tables.Add(Me.mZaiGokeiUchiwake.M_ZaiGokeiUchiwake.Copy)
    '印刷予約情報
    ret.Tables.Add(Me.mZaiPrintYoyaku.M_ZaiPrintYoyaku.Copy)
    '摘要連想検索情報
    ret.Tables.Add(Me.mZaiTekiyoRenso.M_ZaiTekiyoRenso.Copy)
    '摘要キー情報
    ret.Tables.Add(Me.mZaiTekiyoKey.M_ZaiTekiyoKey.Copy)
    '摘要キー明細情報
    ret.Tables.Add(Me.mZaiTekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Copy)
    '摘要コード情報
    ret.Tables.Add(Me.mZaiTekiyoCode.M_ZaiTekiyoCode.Copy)
    '部門人数・面積情報
    ret.Tables.Add(Me.mZaiBumonNinzuMenseki.M_ZaiBumonNinzuMenseki.Copy)
    '部門別科目残高情報
    ret.Tables.Add(Me.mZaiBumonKamokuZandaka.M_ZaiBumonKamokuZandaka.Copy)
    '部門別配賦発生情報
    ret.Tables.Add(Me.mZaiBumonHaifuHassei.M_ZaiBumonHaifuHassei.Copy)
    '部門別科目年累計情報 
    ret.Tables.Add(Me.mZaiBumonKamokuNenIkkatsu.M_ZaiBumonKamokuNenIkkatsu.Copy)
    '部門別補助科目残高情報
    ret.Tables.Add(Me.mZaiBumonHojoKamokuZandaka.M_ZaiBumonHojoKamokuZandaka.Copy)
    '部門別補助科目年累計情報
    ret.Tables.Add(Me.mZaiBumonHojoNenIkkatsu.M_ZaiBumonHojoNenIkkatsu.Copy)
    '部門別予算情報
    ret.Tables.Add(Me.mZaiBumonYosan.M_ZaiBumonYosan.Copy)
    '部門別配賦集計情報
    ret.Tables.Add(Me.mZaiBumonHaifuShukei.M_ZaiBumonHaifuShukei.Copy)
    ' 配賦基準情報
    ret.Tables.Add(Me.mZaiHaifuKijun.M_ZaiHaifuKijun.Copy)
    '部門配賦率情報
    ret.Tables.Add(Me.mZaiBumonHaifuritsu.M_ZaiBumonHaifuritsu.Copy)
    '配賦率算出科目情報
    ret.Tables.Add(Me.mZaiHaifuritsuSanshutsuKamoku.M_ZaiHaifuritsuSanshutsuKamoku.Copy)
    '入力設定情報
    ret.Tables.Add(Me.mZaiInputSettei.M_ZaiInputSettei.Copy)
    '支払計上請求確定対象月情報
    ret.Tables.Add(Me.mZaiShiwakeKakuteiTsuki.M_ZaiShiwakeKakuteiTsuki.Copy)
    '元帳検索パターン情報
    ret.Tables.Add(Me.mZaiMotoChoSearchPattern.M_ZaiMotoChoSearchPattern.Copy)
    '日記帳連続検索パターン情報
    ret.Tables.Add(Me.mZaiNikkiChoRenzokuSearchPattern.M_ZaiNikkiChoRenzokuSearchPattern.Copy)
    '仕訳エラーチェックパターン情報
    ret.Tables.Add(Me.mZaiShiwakeErrCheck.M_ZaiShiwakeErrCheck.Copy)
    '出力スタイル情報
    ret.Tables.Add(Me.mZaiOutputStyle.M_ZaiOutputStyle.Copy)
    '仕訳辞書情報
    ret.Tables.Add(Me.mZaiShiwakeJisho.M_ZaiShiwakeJisho.Copy)
    '仕訳辞書明細情報
    ret.Tables.Add(Me.mZaiShiwakeJishoMeisai.M_ZaiShiwakeJishoMeisai.Copy)
    '課税区分情報
    ret.Tables.Add(Me.mZaiKazeiKbn.M_ZaiKazeiKbn.Copy)
    '確認マーク情報
    ret.Tables.Add(Me.mZaiKakuninMark.M_ZaiKakuninMark.Copy)
    '全社人数情報
    ret.Tables.Add(Me.mZaiZenshaNinzu.M_ZaiZenshaNinzu.Copy)
    '出力固定マージン情報
    ret.Tables.Add(Me.mZaiOutputMargin.M_ZaiOutputMargin.Copy)
    'レポートカテゴリ情報
    ret.Tables.Add(Me.mZaiReportCategory.M_ZaiReportCategory.Copy)
    '固定費率情報
    ret.Tables.Add(Me.mZaiKoteihiHiritsu.M_ZaiKoteihiHiritsu.Copy)
    '資金繰り情報
    ret.Tables.Add(Me.mZaiShikinGuri.M_ZaiShikinGuri.Copy)
    '決算書情報
    ret.Tables.Add(Me.mZaiKessansho.M_ZaiKessansho.Copy)
    '決算書株主情報
    ret.Tables.Add(Me.mZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.Copy)
    '決算書利益金処分情報
    ret.Tables.Add(Me.mZaiKessanshoRiekikinShobun.M_ZaiKessanshoRiekikinShobun.Copy)
    '決算書利益金処分名称情報
    ret.Tables.Add(Me.mZaiKessanshoRiekikinShobunName.M_ZaiKessanshoRiekikinShobunName.Copy)
    '決算書注記（大）情報
    ret.Tables.Add(Me.mZaiKessanshoChukiDai.M_ZaiKessanshoChukiDai.Copy)
    '決算書注記（小）情報 
    ret.Tables.Add(Me.mZaiKessanshoChukiSho.M_ZaiKessanshoChukiSho.Copy)
    '決算書役員監査役情報
    ret.Tables.Add(Me.mZaiKessanshoYakuinKansayaku.M_ZaiKessanshoYakuinKansayaku.Copy)
    '本支店合併コメント情報
    ret.Tables.Add(Me.mZaiHonshitenGappeiKomonsaki.M_ZaiHonshitenGappeiKomonsaki.Copy)
    '前期前々期消費税額情報
    ret.Tables.Add(Me.mZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Copy)
    'ワーニング設定情報
    ret.Tables.Add(Me.mZaiWarningSettei.M_ZaiWarningSettei.Copy)
    'ＣF勘定科目情報
    ret.Tables.Add(Me.mZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku.Copy)
    'ＣF補助科目情報
    ret.Tables.Add(Me.mZaiCFHojoKamoku.M_ZaiCFHojoKamoku.Copy)
    'ＣF調整科目情報
    ret.Tables.Add(Me.mZaiCFChoseiKamoku.M_ZaiCFChoseiKamoku.Copy)
    'ＣF調整科目印字設定情報 
    ret.Tables.Add(Me.mZaiCFChoseiKamokuInyoSettei.M_ZaiCFChoseiKamokuInyoSettei.Copy)
    'ＣF財務残高情報
    ret.Tables.Add(Me.mZaiCFZaimuZandaka.M_ZaiCFZaimuZandaka.Copy)

    'ＣF科目情報
    ret.Tables.Add(Me.mZaiCFKamoku.M_ZaiCFKamoku.Copy)
    'ＣF科目印字設定情報
    ret.Tables.Add(Me.mZaiCFKamokuInyoSettei.M_ZaiCFKamokuInyoSettei.Copy)
    'ＣF残高情報
    ret.Tables.Add(Me.mZaiCFZandaka.M_ZaiCFZandaka.Copy)

    '日経科目情報
    ret.Tables.Add(Me.mZaiNikkeiHyoKamokuInfo.M_ZaiNikkeiHyoKamokuInfo.Copy)

    ' tmp is only a local alias for mZaiShzErrCheckTsukibetsuJokyo. The table copied through it is
    ' the same as one read directly from the field.
    Dim tmp As ZaiShzErrCheckTsukibetsuJokyoData = Me.mZaiShzErrCheckTsukibetsuJokyo
    '税額エラーチェック月別状況情報
    ret.Tables.Add(tmp.M_ZaiShzErrCheckTsukibetsuJokyo.Copy)
    '⇒［マスタ確認］）
    'マスタ確認項目チェック設定情報
    ret.Tables.Add(Me.mZaiVerifyItemCheckSettei.M_ZaiVerifyItemCheckSettei.Copy)
    '付加情報・使用項目情報
    ret.Tables.Add(Me.mZaiFukaInfoShiyo.M_ZaiFukaInfoShiyo.Copy)
    '付加情報科目設定情報
    ret.Tables.Add(Me.mZaiFukaInfoKamokuSettei.M_ZaiFukaInfoKamokuSettei.Copy)
    '拡張項目漢字情報
    ret.Tables.Add(Me.mZaiKakuchoKanjoKus.M_ZaiKakuchoKanjoKus.Copy)
    '拡張項目補助情報
    ret.Tables.Add(Me.mZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.Copy)
    '商品売上科目情報
    ret.Tables.Add(Me.mZaiShohinUriageKamoku.M_ZaiShohinUriageKamoku.Copy)
    'プロジェクト情報  
    ret.Tables.Add(Me.mZaiProjectInfo.M_ZaiProjectInfo.Copy)
    'プロジェクト科目別残高情報
    ret.Tables.Add(Me.mZaiProjectKamokuZandaka.M_ZaiProjectKamokuZandaka.Copy)
    'プロジェクト配賦発生情報
    ret.Tables.Add(Me.mZaiProjectHaifuHassei.M_ZaiProjectHaifuHassei.Copy)
    'プロジェクト配賦率情報
    ret.Tables.Add(Me.mZaiProjectHaifuRitsu.M_ZaiProjectHaifuRitsu.Copy)
    'プロジェクト予算情報
    ret.Tables.Add(Me.mZaiProjectYosan.M_ZaiProjectYosan.Copy)
    'プロジェクト帳票名情報
    ret.Tables.Add(Me.mZaiProjectChohyoName.M_ZaiProjectChohyoName.Copy)
    'プロジェクト原価科目情報
    ret.Tables.Add(Me.mZaiProjectGenkaKamoku.M_ZaiProjectGenkaKamoku.Copy)
    '残高ポップアップ情報
    ret.Tables.Add(Me.mZaiZandakaPopupData.M_ZaiZandakaPopup.Copy)
    '税率カスタム情報
    ret.Tables.Add(Me.mZeiritsuCustomInfoData.M_ZaiZeiritsuCustomInfo.Copy)
    'Fintech連携情報
    ret.Tables.Add(Me.ZaiFintechInfo.M_ZaiFintechInfo.Copy)
    'カード利用状況とreceiptの紐づけ情報
    ret.Tables.Add(Me.ZaiFintechMappingReceipt.M_ZaiFintechMappingReceipt.Copy)
    'カード取込時の仮払金・仮受金設定情報
    ret.Tables.Add(Me.ZaiFintechMappingAccount.M_ZaiFintechMappingAccount.Copy)
    '科目情報と銀行情報を関連付ける情報
    ret.Tables.Add(Me.ZaiFintechMappingBank.M_ZaiFintechMappingBank.Copy)
    '銀行ファイル出力時の、仮払金・仮受金設定情報 
    ret.Tables.Add(Me.ZaiFintechBankFileMappingAccount.M_ZaiFintechBankFileMappingAccount.Copy)
    '銀行ファイルヘッダー情報を保持する情報 
    ret.Tables.Add(Me.ZaiFintechMappingBankFile.M_ZaiFintechMappingBankFile.Copy)
    ' 色表示設定情報 
    ret.Tables.Add(Me.ZaiColorDisplaySetting.M_ZaiColorDisplaySetting.Copy)
    ' e-Tax 勘定科目マッピング情報 
    ret.Tables.Add(Me.ZaiEtaxKanjoKamokuMapping.M_ZaiEtaxKanjoKamokuMapping.Copy)
    ' 参照・編集用受信情報
    ret.Tables.Add(Me.ZaiHistoryMaster.M_ZaiHistoryMaster.Copy)
    ' 取引先利用状況取得情報 
    ret.Tables.Add(Me.ZaiTorihikisakiUseStatusInfo.M_ZaiTorihikisakiUseStatusInfo.Copy)
    ' 外部連携選択情報 
    ret.Tables.Add(Me.ZaiSharedImportSelectInfo.M_ZaiSharedImportSelectInfo.Copy)
    ' 科目取込マッピング情報 
    ret.Tables.Add(Me.ZaiSharedImportMapping.M_ZaiSharedImportMapping.Copy)

    ' The returned DataSet is a new object owned by the caller, and this container keeps its own
    ' sets unchanged. FromDataSet expects this shape: for each member it takes ds.Tables with that
    ' member's own TableName and merges it in. A DataSet lacking any of these names makes that
    ' lookup yield Nothing, which is then passed to Merge. A Nothing ds itself makes FromDataSet
    ' throw NullReferenceException at its first lookup.
    Return ret
  End Function

  ''' <summary>
  ''' <para>引数のデータセットに含まれる全DataTableを自身に読み込む</para>
  ''' </summary>
  ''' <param name="ds">マージ元のデータセット</param>
  Public Sub FromDataSet(ByVal ds As DataSet)
    ' データセットにマージ
    '［基本］）
    Me.mZaiBasicInfo.Merge(ds.Tables(Me.mZaiBasicInfo.M_ZaiBasicInfo.TableName))
    '科目情報
    Me.mZaiKanjoKamoku.Merge(ds.Tables(Me.mZaiKanjoKamoku.M_ZaiKanjoKamoku.TableName))
    '予想情報
    Me.mZaiYoso.Merge(ds.Tables(Me.mZaiYoso.M_ZaiYoso.TableName))
    '科目別残高情報
    Me.mZaiKamokuZandaka.Merge(ds.Tables(Me.mZaiKamokuZandaka.M_ZaiKamokuZandaka.TableName))
    '科目年累計情報
    Me.mZaiKamokuNenIkkatsu.Merge(ds.Tables(Me.mZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.TableName))
    '補助科目情報
    Me.mZaiHojoKamoku.Merge(ds.Tables(Me.mZaiHojoKamoku.M_ZaiHojoKamoku.TableName))
    '補助科目残高情報 
    Me.mZaiHojoZandaka.Merge(ds.Tables(Me.mZaiHojoZandaka.M_ZaiHojoZandaka.TableName))
    '補助科目年累計情報
    Me.mZaiHojoNenIkkatsu.Merge(ds.Tables(Me.mZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.TableName))
    '合計科目情報
    Me.mZaiGokeiKamoku.Merge(ds.Tables(Me.mZaiGokeiKamoku.M_ZaiGokeiKamoku.TableName))
    '予算情報
    Me.mZaiYosan.Merge(ds.Tables(Me.mZaiYosan.M_ZaiYosan.TableName))
    '帳票オーダー情報
    Me.mZaiChohyoOrder.Merge(ds.Tables(Me.mZaiChohyoOrder.M_ZaiChohyoOrder.TableName))
    '帳票印字科目情報
    Me.mZaiChohyoInyoKamoku.Merge(ds.Tables(Me.mZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.TableName))
    '合計科目内訳設定情報
    Me.mZaiGokeiUchiwake.Merge(ds.Tables(Me.mZaiGokeiUchiwake.M_ZaiGokeiUchiwake.TableName))
    '印刷予約情報
    Me.mZaiPrintYoyaku.Merge(ds.Tables(Me.mZaiPrintYoyaku.M_ZaiPrintYoyaku.TableName))
    '摘要連想検索情報
    Me.mZaiTekiyoRenso.Merge(ds.Tables(Me.mZaiTekiyoRenso.M_ZaiTekiyoRenso.TableName))
    '摘要キー情報
    Me.mZaiTekiyoKey.Merge(ds.Tables(Me.mZaiTekiyoKey.M_ZaiTekiyoKey.TableName))
    '摘要キー明細情報
    Me.mZaiTekiyoKeyMeisai.Merge(ds.Tables(Me.mZaiTekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.TableName))
    '摘要コード情報
    Me.mZaiTekiyoCode.Merge(ds.Tables(Me.mZaiTekiyoCode.M_ZaiTekiyoCode.TableName))
    '部門人数・面積情報
    Me.mZaiBumonNinzuMenseki.Merge(ds.Tables(Me.mZaiBumonNinzuMenseki.M_ZaiBumonNinzuMenseki.TableName))
    '部門別科目残高情報
    Me.mZaiBumonKamokuZandaka.Merge(ds.Tables(Me.mZaiBumonKamokuZandaka.M_ZaiBumonKamokuZandaka.TableName))
    '部門別配賦発生情報
    Me.mZaiBumonHaifuHassei.Merge(ds.Tables(Me.mZaiBumonHaifuHassei.M_ZaiBumonHaifuHassei.TableName))
    '部門別科目年累計情報 
    Me.mZaiBumonKamokuNenIkkatsu.Merge(ds.Tables(Me.mZaiBumonKamokuNenIkkatsu.M_ZaiBumonKamokuNenIkkatsu.TableName))
    '部門別補助科目残高情報
    Me.mZaiBumonHojoKamokuZandaka.Merge(ds.Tables(Me.mZaiBumonHojoKamokuZandaka.M_ZaiBumonHojoKamokuZandaka.TableName))
    '部門別補助科目年累計情報
    Me.mZaiBumonHojoNenIkkatsu.Merge(ds.Tables(Me.mZaiBumonHojoNenIkkatsu.M_ZaiBumonHojoNenIkkatsu.TableName))
    '部門別予算情報
    Me.mZaiBumonYosan.Merge(ds.Tables(Me.mZaiBumonYosan.M_ZaiBumonYosan.TableName))
    '部門別配賦集計情報
    Me.mZaiBumonHaifuShukei.Merge(ds.Tables(Me.mZaiBumonHaifuShukei.M_ZaiBumonHaifuShukei.TableName))
    ' 配賦基準情報
    Me.mZaiHaifuKijun.Merge(ds.Tables(Me.mZaiHaifuKijun.M_ZaiHaifuKijun.TableName))
    '部門配賦率情報
    Me.mZaiBumonHaifuritsu.Merge(ds.Tables(Me.mZaiBumonHaifuritsu.M_ZaiBumonHaifuritsu.TableName))
    '配賦率算出科目情報
    Me.mZaiHaifuritsuSanshutsuKamoku.Merge(ds.Tables(Me.mZaiHaifuritsuSanshutsuKamoku.M_ZaiHaifuritsuSanshutsuKamoku.TableName))
    '入力設定情報
    Me.mZaiInputSettei.Merge(ds.Tables(Me.mZaiInputSettei.M_ZaiInputSettei.TableName))
    '支払計上請求確定対象月情報
    Me.mZaiShiwakeKakuteiTsuki.Merge(ds.Tables(Me.mZaiShiwakeKakuteiTsuki.M_ZaiShiwakeKakuteiTsuki.TableName))
    '元帳検索パターン情報
    Me.mZaiMotoChoSearchPattern.Merge(ds.Tables(Me.mZaiMotoChoSearchPattern.M_ZaiMotoChoSearchPattern.TableName))
    '日記帳連続検索パターン情報
    Me.mZaiNikkiChoRenzokuSearchPattern.Merge(ds.Tables(Me.mZaiNikkiChoRenzokuSearchPattern.M_ZaiNikkiChoRenzokuSearchPattern.TableName))
    '仕訳エラーチェックパターン情報
    Me.mZaiShiwakeErrCheck.Merge(ds.Tables(Me.mZaiShiwakeErrCheck.M_ZaiShiwakeErrCheck.TableName))
    '出力スタイル情報
    Me.mZaiOutputStyle.Merge(ds.Tables(Me.mZaiOutputStyle.M_ZaiOutputStyle.TableName))
    '仕訳辞書情報
    Me.mZaiShiwakeJisho.Merge(ds.Tables(Me.mZaiShiwakeJisho.M_ZaiShiwakeJisho.TableName))
    '仕訳辞書明細情報
    Me.mZaiShiwakeJishoMeisai.Merge(ds.Tables(Me.mZaiShiwakeJishoMeisai.M_ZaiShiwakeJishoMeisai.TableName))
    '課税区分情報
    Me.mZaiKazeiKbn.Merge(ds.Tables(Me.mZaiKazeiKbn.M_ZaiKazeiKbn.TableName))
    '確認マーク情報
    Me.mZaiKakuninMark.Merge(ds.Tables(Me.mZaiKakuninMark.M_ZaiKakuninMark.TableName))
    '全社人数情報
    Me.mZaiZenshaNinzu.Merge(ds.Tables(Me.mZaiZenshaNinzu.M_ZaiZenshaNinzu.TableName))
    '出力固定マージン情報
    Me.mZaiOutputMargin.Merge(ds.Tables(Me.mZaiOutputMargin.M_ZaiOutputMargin.TableName))
    'レポートカテゴリ情報
    Me.mZaiReportCategory.Merge(ds.Tables(Me.mZaiReportCategory.M_ZaiReportCategory.TableName))
    '固定費率情報
    Me.mZaiKoteihiHiritsu.Merge(ds.Tables(Me.mZaiKoteihiHiritsu.M_ZaiKoteihiHiritsu.TableName))
    '資金繰り情報
    Me.mZaiShikinGuri.Merge(ds.Tables(Me.mZaiShikinGuri.M_ZaiShikinGuri.TableName))
    '決算書情報
    Me.mZaiKessansho.Merge(ds.Tables(Me.mZaiKessansho.M_ZaiKessansho.TableName))
    '決算書株主情報
    Me.mZaiKessanshoKabunushi.Merge(ds.Tables(Me.mZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.TableName))
    '決算書利益金処分情報
    Me.mZaiKessanshoRiekikinShobun.Merge(ds.Tables(Me.mZaiKessanshoRiekikinShobun.M_ZaiKessanshoRiekikinShobun.TableName))
    '決算書利益金処分名称情報
    Me.mZaiKessanshoRiekikinShobunName.Merge(ds.Tables(Me.mZaiKessanshoRiekikinShobunName.M_ZaiKessanshoRiekikinShobunName.TableName))
    '決算書注記（大）情報
    Me.mZaiKessanshoChukiDai.Merge(ds.Tables(Me.mZaiKessanshoChukiDai.M_ZaiKessanshoChukiDai.TableName))
    '決算書注記（小）情報 
    Me.mZaiKessanshoChukiSho.Merge(ds.Tables(Me.mZaiKessanshoChukiSho.M_ZaiKessanshoChukiSho.TableName))
    '決算書役員監査役情報
    Me.mZaiKessanshoYakuinKansayaku.Merge(ds.Tables(Me.mZaiKessanshoYakuinKansayaku.M_ZaiKessanshoYakuinKansayaku.TableName))
    '本支店合併コメント情報
    Me.mZaiHonshitenGappeiKomonsaki.Merge(ds.Tables(Me.mZaiHonshitenGappeiKomonsaki.M_ZaiHonshitenGappeiKomonsaki.TableName))
    '前期前々期消費税額情報
    Me.mZaiZenkiZenzenkiShohizeigaku.Merge(ds.Tables(Me.mZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.TableName))
    'ワーニング設定情報
    Me.mZaiWarningSettei.Merge(ds.Tables(Me.mZaiWarningSettei.M_ZaiWarningSettei.TableName))

    'キャッシュフロー系
    'ＣF勘定科目情報
    Me.mZaiCFKanjoKamoku.Merge(ds.Tables(Me.mZaiCFKanjoKamoku.M_ZaiCFKanjoKamoku.TableName))
    'ＣF補助科目情報
    Me.mZaiCFHojoKamoku.Merge(ds.Tables(Me.mZaiCFHojoKamoku.M_ZaiCFHojoKamoku.TableName))
    'ＣF調整科目情報
    Me.mZaiCFChoseiKamoku.Merge(ds.Tables(Me.mZaiCFChoseiKamoku.M_ZaiCFChoseiKamoku.TableName))
    'ＣF調整科目印字設定情報 
    Me.mZaiCFChoseiKamokuInyoSettei.Merge(ds.Tables(Me.mZaiCFChoseiKamokuInyoSettei.M_ZaiCFChoseiKamokuInyoSettei.TableName))
    'ＣF財務残高情報
    Me.mZaiCFZaimuZandaka.Merge(ds.Tables(Me.mZaiCFZaimuZandaka.M_ZaiCFZaimuZandaka.TableName))

    'ＣF科目情報
    Me.mZaiCFKamoku.Merge(ds.Tables(Me.mZaiCFKamoku.M_ZaiCFKamoku.TableName))
    'ＣF科目印字設定情報
    Me.mZaiCFKamokuInyoSettei.Merge(ds.Tables(Me.mZaiCFKamokuInyoSettei.M_ZaiCFKamokuInyoSettei.TableName))
    'ＣF残高情報
    Me.mZaiCFZandaka.Merge(ds.Tables(Me.mZaiCFZandaka.M_ZaiCFZandaka.TableName))

    '日経科目情報
    Me.mZaiNikkeiHyoKamokuInfo.Merge(ds.Tables(Me.mZaiNikkeiHyoKamokuInfo.M_ZaiNikkeiHyoKamokuInfo.TableName))
    '税額エラーチェック月別状況情報
    Me.mZaiShzErrCheckTsukibetsuJokyo.Merge(ds.Tables(Me.mZaiShzErrCheckTsukibetsuJokyo.M_ZaiShzErrCheckTsukibetsuJokyo.TableName))
    '⇒［マスタ確認］）
    'マスタ確認項目チェック設定情報
    Me.mZaiVerifyItemCheckSettei.Merge(ds.Tables(Me.mZaiVerifyItemCheckSettei.M_ZaiVerifyItemCheckSettei.TableName))

    '付加情報・使用項目情報
    Me.mZaiFukaInfoShiyo.Merge(ds.Tables(Me.mZaiFukaInfoShiyo.M_ZaiFukaInfoShiyo.TableName))
    '付加情報科目設定情報
    Me.mZaiFukaInfoKamokuSettei.Merge(ds.Tables(Me.mZaiFukaInfoKamokuSettei.M_ZaiFukaInfoKamokuSettei.TableName))
    '拡張項目漢字情報
    Me.mZaiKakuchoKanjoKus.Merge(ds.Tables(Me.mZaiKakuchoKanjoKus.M_ZaiKakuchoKanjoKus.TableName))
    '拡張項目補助情報
    Me.mZaiKakuchoHojoKus.Merge(ds.Tables(Me.mZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.TableName))
    '商品売上科目情報
    Me.mZaiShohinUriageKamoku.Merge(ds.Tables(Me.mZaiShohinUriageKamoku.M_ZaiShohinUriageKamoku.TableName))

    'プロジェクト情報  
    Me.mZaiProjectInfo.Merge(ds.Tables(Me.mZaiProjectInfo.M_ZaiProjectInfo.TableName))
    'プロジェクト科目別残高情報
    Me.mZaiProjectKamokuZandaka.Merge(ds.Tables(Me.mZaiProjectKamokuZandaka.M_ZaiProjectKamokuZandaka.TableName))
    'プロジェクト配賦発生情報
    Me.mZaiProjectHaifuHassei.Merge(ds.Tables(Me.mZaiProjectHaifuHassei.M_ZaiProjectHaifuHassei.TableName))
    'プロジェクト配賦率情報
    Me.mZaiProjectHaifuRitsu.Merge(ds.Tables(Me.mZaiProjectHaifuRitsu.M_ZaiProjectHaifuRitsu.TableName))
    'プロジェクト予算情報
    Me.mZaiProjectYosan.Merge(ds.Tables(Me.mZaiProjectYosan.M_ZaiProjectYosan.TableName))
    'プロジェクト帳票名情報
    Me.mZaiProjectChohyoName.Merge(ds.Tables(Me.mZaiProjectChohyoName.M_ZaiProjectChohyoName.TableName))
    'プロジェクト原価科目情報
    Me.mZaiProjectGenkaKamoku.Merge(ds.Tables(Me.mZaiProjectGenkaKamoku.M_ZaiProjectGenkaKamoku.TableName))
    '残高ポップアップ情報
    Me.mZaiZandakaPopupData.Merge(ds.Tables(Me.mZaiZandakaPopupData.M_ZaiZandakaPopup.TableName))
    '税率カスタム情報
    Me.mZeiritsuCustomInfoData.Merge(ds.Tables(Me.mZeiritsuCustomInfoData.M_ZaiZeiritsuCustomInfo.TableName))

    ' Fintech連携情報 
    Me.ZaiFintechInfo.Merge(ds.Tables(Me.ZaiFintechInfo.M_ZaiFintechInfo.TableName))
    ' Cardとreceiptの紐づけ情報
    Me.ZaiFintechMappingReceipt.Merge(ds.Tables(Me.ZaiFintechMappingReceipt.M_ZaiFintechMappingReceipt.TableName))
    ' カード取引時の勘定科目を保持するテーブル 
    Me.ZaiFintechMappingAccount.Merge(ds.Tables(Me.ZaiFintechMappingAccount.M_ZaiFintechMappingAccount.TableName))
    '科目情報と銀行情報を関連付ける情報
    Me.ZaiFintechMappingBank.Merge(ds.Tables(Me.ZaiFintechMappingBank.M_ZaiFintechMappingBank.TableName))
    '銀行ファイル出力時の、仮払金・仮受金設定情報
    Me.ZaiFintechBankFileMappingAccount.Merge(ds.Tables(Me.ZaiFintechBankFileMappingAccount.M_ZaiFintechBankFileMappingAccount.TableName))
    '銀行ファイルヘッダー情報を保持する情報
    Me.ZaiFintechMappingBankFile.Merge(ds.Tables(Me.ZaiFintechMappingBankFile.M_ZaiFintechMappingBankFile.TableName))
    ' 色表示設定情報
    Me.ZaiColorDisplaySetting.Merge(ds.Tables(Me.ZaiColorDisplaySetting.M_ZaiColorDisplaySetting.TableName))
    ' e-Tax 勘定科目マッピング情報
    Me.ZaiEtaxKanjoKamokuMapping.Merge(ds.Tables(Me.ZaiEtaxKanjoKamokuMapping.M_ZaiEtaxKanjoKamokuMapping.TableName))
    ' 参照・編集用受信情報
    Me.ZaiHistoryMaster.Merge(ds.Tables(Me.ZaiHistoryMaster.M_ZaiHistoryMaster.TableName))
    ' 取引先利用状況取得情報
    Me.ZaiTorihikisakiUseStatusInfo.Merge(ds.Tables(Me.ZaiTorihikisakiUseStatusInfo.M_ZaiTorihikisakiUseStatusInfo.TableName))
    ' 外部連携選択情報
    Me.ZaiSharedImportSelectInfo.Merge(ds.Tables(Me.ZaiSharedImportSelectInfo.M_ZaiSharedImportSelectInfo.TableName))
    ' 科目取込マッピング情報 
    Me.ZaiSharedImportMapping.Merge(ds.Tables(Me.ZaiSharedImportMapping.M_ZaiSharedImportMapping.TableName))

  End Sub

  ''' <summary>
  ''' <para>全てのデータセットを破棄する</para>
  ''' </summary>
  Public Sub Dispose() Implements IDisposable.Dispose
    '基本
    Me.mZaiBasicInfo.Dispose()
    '科目情報
    Me.mZaiKanjoKamoku.Dispose()
    '予想情報
    Me.mZaiYoso.Dispose()
    '科目別残高情報
    Me.mZaiKamokuZandaka.Dispose()
    '科目年累計情報
    Me.mZaiKamokuNenIkkatsu.Dispose()
    '補助科目情報
    Me.mZaiHojoKamoku.Dispose()
    '補助科目残高情報
    Me.mZaiHojoZandaka.Dispose()
    '補助科目年累計情報
    Me.mZaiHojoNenIkkatsu.Dispose()
    '合計科目情報
    Me.mZaiGokeiKamoku.Dispose()
    '予算情報 
    Me.mZaiYosan.Dispose()
    '帳票オーダー情報
    Me.mZaiChohyoOrder.Dispose()
    '帳票印字科目情報
    Me.mZaiChohyoInyoKamoku.Dispose()
    '合計科目内訳設定情報
    Me.mZaiGokeiUchiwake.Dispose()
    '印刷予約情報
    Me.mZaiPrintYoyaku.Dispose()
    '摘要連想検索情報
    Me.mZaiTekiyoRenso.Dispose()
    '摘要キー情報
    Me.mZaiTekiyoKey.Dispose()
    '摘要キー明細情報
    Me.mZaiTekiyoKeyMeisai.Dispose()
    '摘要コード情報
    Me.mZaiTekiyoCode.Dispose()
    '部門人数・面積情報
    Me.mZaiBumonNinzuMenseki.Dispose()
    '部門別科目残高情報
    Me.mZaiBumonKamokuZandaka.Dispose()
    '部門別配賦発生情報
    Me.mZaiBumonHaifuHassei.Dispose()
    '部門別科目年累計情報 
    Me.mZaiBumonKamokuNenIkkatsu.Dispose()
    '部門別補助科目残高情報
    Me.mZaiBumonHojoKamokuZandaka.Dispose()
    '部門別補助科目年累計情報
    Me.mZaiBumonHojoNenIkkatsu.Dispose()
    '部門別予算情報
    Me.mZaiBumonYosan.Dispose()
    '部門別配賦集計情報
    Me.mZaiBumonHaifuShukei.Dispose()
    ' 配賦基準情報
    Me.mZaiHaifuKijun.Dispose()
    '部門配賦率情報
    Me.mZaiBumonHaifuritsu.Dispose()
    '配賦率算出科目情報
    Me.mZaiHaifuritsuSanshutsuKamoku.Dispose()
    '入力設定情報
    Me.mZaiInputSettei.Dispose()
    '支払計上請求確定対象月情報
    Me.mZaiShiwakeKakuteiTsuki.Dispose()
    '元帳検索パターン情報
    Me.mZaiMotoChoSearchPattern.Dispose()
    '日記帳連続検索パターン情報
    Me.mZaiNikkiChoRenzokuSearchPattern.Dispose()
    '仕訳エラーチェックパターン情報
    Me.mZaiShiwakeErrCheck.Dispose()
    '出力スタイル情報
    Me.mZaiOutputStyle.Dispose()
    '仕訳辞書情報
    Me.mZaiShiwakeJisho.Dispose()
    '仕訳辞書明細情報
    Me.mZaiShiwakeJishoMeisai.Dispose()
    '課税区分情報
    Me.mZaiKazeiKbn.Dispose()
    '確認マーク情報
    Me.mZaiKakuninMark.Dispose()
    '全社人数情報
    Me.mZaiZenshaNinzu.Dispose()
    '出力固定マージン情報
    Me.mZaiOutputMargin.Dispose()
    'レポートカテゴリ情報
    Me.mZaiReportCategory.Dispose()
    '固定費率情報
    Me.mZaiKoteihiHiritsu.Dispose()
    '資金繰り情報
    Me.mZaiShikinGuri.Dispose()
    '決算書情報
    Me.mZaiKessansho.Dispose()
    '決算書株主情報
    Me.mZaiKessanshoKabunushi.Dispose()
    '決算書利益金処分情報
    Me.mZaiKessanshoRiekikinShobun.Dispose()
    '決算書利益金処分名称情報
    Me.mZaiKessanshoRiekikinShobunName.Dispose()
    '決算書注記（大）情報
    Me.mZaiKessanshoChukiDai.Dispose()
    '決算書注記（小）情報 
    Me.mZaiKessanshoChukiSho.Dispose()
    '決算書役員監査役情報
    Me.mZaiKessanshoYakuinKansayaku.Dispose()
    '本支店合併コメント情報
    Me.mZaiHonshitenGappeiKomonsaki.Dispose()
    '前期前々期消費税額情報
    Me.mZaiZenkiZenzenkiShohizeigaku.Dispose()
    'ワーニング設定情報
    Me.mZaiWarningSettei.Dispose()

    'キャッシュフロー系
    'ＣF勘定科目情報
    Me.mZaiCFKanjoKamoku.Dispose()
    'ＣF補助科目情報
    Me.mZaiCFHojoKamoku.Dispose()
    'ＣF調整科目情報
    Me.mZaiCFChoseiKamoku.Dispose()
    'ＣF調整科目印字設定情報
    Me.mZaiCFChoseiKamokuInyoSettei.Dispose()
    'ＣF財務残高情報
    Me.mZaiCFZaimuZandaka.Dispose()

    'ＣF科目情報
    Me.mZaiCFKamoku.Dispose()
    'ＣF科目印字設定情報
    Me.mZaiCFKamokuInyoSettei.Dispose()
    'ＣF残高情報
    Me.mZaiCFZandaka.Dispose()

    '日経科目情報
    Me.mZaiNikkeiHyoKamokuInfo.Dispose()
    '税額エラーチェック月別状況情報
    Me.mZaiShzErrCheckTsukibetsuJokyo.Dispose()
    '⇒［マスタ確認］）
    'マスタ確認項目チェック設定情報
    Me.mZaiVerifyItemCheckSettei.Dispose()

    '付加情報・使用項目情報
    Me.mZaiFukaInfoShiyo.Dispose()
    '付加情報科目設定情報
    Me.mZaiFukaInfoKamokuSettei.Dispose()
    '拡張項目漢字情報
    Me.mZaiKakuchoKanjoKus.Dispose()
    '拡張項目補助情報
    Me.mZaiKakuchoHojoKus.Dispose()
    '商品売上科目情報
    Me.mZaiShohinUriageKamoku.Dispose()

    'プロジェクト情報  
    Me.mZaiProjectInfo.Dispose()
    'プロジェクト科目別残高情報
    Me.mZaiProjectKamokuZandaka.Dispose()
    'プロジェクト配賦発生情報
    Me.mZaiProjectHaifuHassei.Dispose()
    'プロジェクト配賦率情報
    Me.mZaiProjectHaifuRitsu.Dispose()
    'プロジェクト予算情報
    Me.mZaiProjectYosan.Dispose()
    'プロジェクト帳票名情報
    Me.mZaiProjectChohyoName.Dispose()
    'プロジェクト原価科目情報
    Me.mZaiProjectGenkaKamoku.Dispose()
    '残高ポップアップ情報
    Me.mZaiZandakaPopupData.Dispose()
    '税率カスタム情報
    Me.mZeiritsuCustomInfoData.Dispose()
    'Fintech連携情報 
    Me.ZaiFintechInfo.Dispose()
    ' Mapping情報 
    Me.ZaiFintechMappingReceipt.Dispose()
    ' Mapping情報 
    Me.ZaiFintechMappingAccount.Dispose()
    '科目情報と銀行情報を関連付ける情報
    Me.ZaiFintechMappingBank.Dispose()
    '銀行ファイル出力時の、仮払金・仮受金設定情報
    Me.ZaiFintechBankFileMappingAccount.Dispose()
    '銀行ファイルヘッダー情報を保持する情報
    Me.ZaiFintechMappingBankFile.Dispose()
    ' 色表示設定情報
    Me.ZaiColorDisplaySetting.Dispose()
    ' e-Tax 勘定科目マッピング情報
    Me.ZaiEtaxKanjoKamokuMapping.Dispose()
    ' 参照・編集用受信情報
    Me.ZaiHistoryMaster.Dispose()
    ' 取引先利用状況取得情報 
    Me.ZaiTorihikisakiUseStatusInfo.Dispose()
    ' 外部連携選択情報 
    Me.ZaiSharedImportSelectInfo.Dispose()
    '科目取込マッピング情報 
    Me.ZaiSharedImportMapping.Dispose()

  End Sub

#End Region

End Class
