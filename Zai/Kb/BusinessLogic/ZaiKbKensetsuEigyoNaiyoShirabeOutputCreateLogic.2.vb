' Holds the per-instance working state of ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic, a
' BusinessLogicBase subclass: one balance object for each account item in each of three periods.
' Each item is a triple of fields whose names start with toki, zenki and zenzenki, so code that
' fills or reads one period has to do the same for the other two to keep the three columns in
' step. The first nineteen triples are CZaiKamokuZandakaData objects and the other twenty-four are
' CZaiGokeiKamokuZandakaData objects, both types from the imported Zai.Fw2.Data namespace. Every
' field is created eagerly when the instance is built, so methods of the class can read or fill it
' without first checking for Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase
    ''' <summary>
    ''' Field initializers run once for each new instance, before its constructor body, so each
    ''' logic object owns its own balance objects. None of these fields is Shared, so two instances
    ''' in use at the same time never see each other's values. Using the same instance twice keeps
    ''' whatever the first run left in these objects unless code replaces or clears them.
    ''' </summary>
    Private tokiRangeKyuryochingin As New CZaiKamokuZandakaData()
    Private zenkiRangeKyuryochingin As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKyuryochingin As New CZaiKamokuZandakaData()

    ''' <summary>
    ''' Each triple keeps the same order of toki, zenki, zenzenki. New items should follow that
    ''' order so that code written for one triple can be copied for another without swapping
    ''' periods.
    ''' </summary>
    Private tokiRangeHanFukuriKoseihi As New CZaiKamokuZandakaData()
    Private zenkiRangeHanFukuriKoseihi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeHanFukuriKoseihi As New CZaiKamokuZandakaData()

    Private tokiRangeHanShomohinhi As New CZaiKamokuZandakaData()
    Private zenkiRangeHanShomohinhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeHanShomohinhi As New CZaiKamokuZandakaData()

    Private tokiRangeHanChidaiYachin As New CZaiKamokuZandakaData()
    Private zenkiRangeHanChidaiYachin As New CZaiKamokuZandakaData()
    Private zenzenkiRangeHanChidaiYachin As New CZaiKamokuZandakaData()

    Private tokiRangeEigyoHanGenkaShokyakuhi As New CZaiKamokuZandakaData()
    Private zenkiRangeEigyoHanGenkaShokyakuhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeEigyoHanGenkaShokyakuhi As New CZaiKamokuZandakaData()

    ''' <summary>
    ''' Unlike its neighbours, this triple has no Range infix in its names. A search for fields
    ''' starting with tokiRange will not find it, and code that builds or matches field names by
    ''' that pattern will skip it.
    ''' </summary>
    Private tokiHanRyohiKotsuhi As New CZaiKamokuZandakaData()
    Private zenkiHanRyohiKotsuhi As New CZaiKamokuZandakaData()
    Private zenzenkiHanRyohiKotsuhi As New CZaiKamokuZandakaData()

    Private tokiRangeHanTsushinhi As New CZaiKamokuZandakaData()
    Private zenkiRangeHanTsushinhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeHanTsushinhi As New CZaiKamokuZandakaData()

    Private tokiRangeHanSharyohi As New CZaiKamokuZandakaData()
    Private zenkiRangeHanSharyohi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeHanSharyohi As New CZaiKamokuZandakaData()

    Private tokiRangeEigyoHanKokokuSendenhi As New CZaiKamokuZandakaData()
    Private zenkiRangeEigyoHanKokokuSendenhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeEigyoHanKokokuSendenhi As New CZaiKamokuZandakaData()

    Private tokiRangeEigyoHanSettaiKosaihi As New CZaiKamokuZandakaData()
    Private zenkiRangeEigyoHanSettaiKosaihi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeEigyoHanSettaiKosaihi As New CZaiKamokuZandakaData()

    Private tokiRangeKenKasetsuKeihi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenKasetsuKeihi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenKasetsuKeihi As New CZaiKamokuZandakaData()

    Private tokiRangeKenDoryokuyoKonetsuhi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenDoryokuyoKonetsuhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenDoryokuyoKonetsuhi As New CZaiKamokuZandakaData()

    Private tokiRangeKenUnpanhi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenUnpanhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenUnpanhi As New CZaiKamokuZandakaData()

    Private tokiRangeKenKikaitoKeihi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenKikaitoKeihi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenKikaitoKeihi As New CZaiKamokuZandakaData()

    Private tokiRangeKenSekkeihi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenSekkeihi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenSekkeihi As New CZaiKamokuZandakaData()

    Private tokiRangeKenRomuKanrihi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenRomuKanrihi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenRomuKanrihi As New CZaiKamokuZandakaData()

    Private tokiRangeKenKeihiJinkenhi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenKeihiJinkenhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenKeihiJinkenhi As New CZaiKamokuZandakaData()

    Private tokiRangeSeiShomohinhi As New CZaiKamokuZandakaData()
    Private zenkiRangeSeiShomohinhi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeSeiShomohinhi As New CZaiKamokuZandakaData()

    ''' <summary>
    ''' This is the last triple declared as CZaiKamokuZandakaData. An item added to this group must
    ''' use the same type as its siblings here, because the declared type fixes which members the
    ''' rest of the class can call on the field.
    ''' </summary>
    Private tokiRangeKenHoshohi As New CZaiKamokuZandakaData()
    Private zenkiRangeKenHoshohi As New CZaiKamokuZandakaData()
    Private zenzenkiRangeKenHoshohi As New CZaiKamokuZandakaData()

    ''' <summary>
    ''' From here to the end, every triple is declared as CZaiGokeiKamokuZandakaData rather than
    ''' CZaiKamokuZandakaData. When moving an item between the groups, change all three period
    ''' fields together so the triple keeps one type.
    ''' </summary>
    Private tokiRangeKenKanseiUriagedaka As New CZaiGokeiKamokuZandakaData()
    Private zenkiRangeKenKanseiUriagedaka As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiRangeKenKanseiUriagedaka As New CZaiGokeiKamokuZandakaData()

    Private tokiRangeKenKengyoUriagedaka As New CZaiGokeiKamokuZandakaData()
    Private zenkiRangeKenKengyoUriagedaka As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiRangeKenKengyoUriagedaka As New CZaiGokeiKamokuZandakaData()

    Private tokiRangeSeizogenka As New CZaiGokeiKamokuZandakaData()
    Private zenkiRangeSeizogenka As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiRangeSeizogenka As New CZaiGokeiKamokuZandakaData()

    Private tokiRangeKenKengyoUriageGenka As New CZaiGokeiKamokuZandakaData()
    Private zenkiRangeKenKengyoUriageGenka As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiRangeKenKengyoUriageGenka As New CZaiGokeiKamokuZandakaData()

    ''' <summary>
    ''' The triples from here through tokiZeibikimaeTokiRieki drop the Range infix, like
    ''' tokiHanRyohiKotsuhi above. Their names therefore follow the pattern period prefix plus item
    ''' name with nothing in between.
    ''' </summary>
    Private tokiUriageSoSoneki As New CZaiGokeiKamokuZandakaData()
    Private zenkiUriageSoSoneki As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiUriageSoSoneki As New CZaiGokeiKamokuZandakaData()

    Private tokiHankanhi As New CZaiGokeiKamokuZandakaData()
    Private zenkiHankanhi As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiHankanhi As New CZaiGokeiKamokuZandakaData()

    Private tokiEigyoSonneki As New CZaiGokeiKamokuZandakaData()
    Private zenkiEigyoSonneki As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiEigyoSonneki As New CZaiGokeiKamokuZandakaData()

    Private tokiEigyogaiShueki As New CZaiGokeiKamokuZandakaData()
    Private zenkiEigyogaiShueki As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiEigyogaiShueki As New CZaiGokeiKamokuZandakaData()

    Private tokiEigyogaiHiyo As New CZaiGokeiKamokuZandakaData()
    Private zenkiEigyogaiHiyo As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiEigyogaiHiyo As New CZaiGokeiKamokuZandakaData()

    Private tokiKeijoSoneki As New CZaiGokeiKamokuZandakaData()
    Private zenkiKeijoSoneki As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiKeijoSoneki As New CZaiGokeiKamokuZandakaData()

    Private tokiTokubetsuRieki As New CZaiGokeiKamokuZandakaData()
    Private zenkiTokubetsuRieki As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiTokubetsuRieki As New CZaiGokeiKamokuZandakaData()

    Private tokiTokubetsuSonshitsu As New CZaiGokeiKamokuZandakaData()
    Private zenkiTokubetsuSonshitsu As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiTokubetsuSonshitsu As New CZaiGokeiKamokuZandakaData()

    Private tokiZeibikimaeTokiRieki As New CZaiGokeiKamokuZandakaData()
    Private zenkiZeibikimaeTokiRieki As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiZeibikimaeTokiRieki As New CZaiGokeiKamokuZandakaData()

    ''' <summary>
    ''' These triples are also named without Range. Each period's object is separate, so a value
    ''' written to tokiJinkenhi never appears in zenkiJinkenhi or zenzenkiJinkenhi.
    ''' </summary>
    Private tokiJinkenhi As New CZaiGokeiKamokuZandakaData()
    Private zenkiJinkenhi As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiJinkenhi As New CZaiGokeiKamokuZandakaData()

    Private tokiZairyohi As New CZaiGokeiKamokuZandakaData()
    Private zenkiZairyohi As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiZairyohi As New CZaiGokeiKamokuZandakaData()

    Private tokiRomuhi As New CZaiGokeiKamokuZandakaData()
    Private zenkiRomuhi As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiRomuhi As New CZaiGokeiKamokuZandakaData()

    Private tokiGaichuhi As New CZaiGokeiKamokuZandakaData()
    Private zenkiGaichuhi As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiGaichuhi As New CZaiGokeiKamokuZandakaData()

    Private tokiKeihi As New CZaiGokeiKamokuZandakaData()
    Private zenkiKeihi As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiKeihi As New CZaiGokeiKamokuZandakaData()

    ''' <summary>
    ''' The first name repeats Toki after its period prefix. Only the leading prefix marks the
    ''' period, so the matching fields are zenkiTokiSoSeizoHiyo and zenzenkiTokiSoSeizoHiyo, not
    ''' names with the inner Toki swapped.
    ''' </summary>
    Private tokiTokiSoSeizoHiyo As New CZaiGokeiKamokuZandakaData()
    Private zenkiTokiSoSeizoHiyo As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiTokiSoSeizoHiyo As New CZaiGokeiKamokuZandakaData()

    ''' <summary>
    ''' The last five triples, starting here, end their names in Data, while the triples above do
    ''' not. Keep that suffix when looking them up by name.
    ''' </summary>
    Private tokiUriagedakaData As New CZaiGokeiKamokuZandakaData()
    Private zenkiUriagedakaData As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiUriagedakaData As New CZaiGokeiKamokuZandakaData()

    Private tokiUriageGenkaData As New CZaiGokeiKamokuZandakaData()
    Private zenkiUriageGenkaData As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiUriageGenkaData As New CZaiGokeiKamokuZandakaData()

    Private tokiSonotaGokeiData As New CZaiGokeiKamokuZandakaData()
    Private zenkiSonotaGokeiData As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiSonotaGokeiData As New CZaiGokeiKamokuZandakaData()

    Private tokiSoukojihiyoData As New CZaiGokeiKamokuZandakaData()
    Private zenkiSoukojihiyoData As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiSoukojihiyoData As New CZaiGokeiKamokuZandakaData()

    ''' <summary>
    ''' This is the final triple in the class. Like every field above it, it is never Nothing after
    ''' construction, so code that reads it before anything has filled it gets a newly created,
    ''' unfilled object rather than an error.
    ''' </summary>
    Private tokiJinkenRomuhiData As New CZaiGokeiKamokuZandakaData()
    Private zenkiJinkenRomuhiData As New CZaiGokeiKamokuZandakaData()
    Private zenzenkiJinkenRomuhiData As New CZaiGokeiKamokuZandakaData()

End Class
