' Exposes the entry form's shared lookup data, account IDs and guide controls as properties, and
' passes function-key and menu events on to whoever subscribes to them. Most properties read and
' write through the single data holder field. Most getters return Nothing while that holder is
' unset. The setters and several read-only getters use the holder without a check, so the holder
' has to be assigned before they are called. The billing-class lookups fill their cache on first
' use. The resize and splitter handlers stop sheet redraw, lay out the panels again, then turn
' redraw back on.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.IF
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports ZaiFwData = Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits FormBase

#Region "プロパティ"

    ''===========================================================
    ''' <summary>
    ''' コード摘要インプラントガイドコントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)> _
    Public ReadOnly Property CodeTekiyoGuide() As Zai.Fw.UI.ZaiFwImplantGuideCodeTekiyo
        Get
            ' The guide control belongs to the data holder, and this getter just hands it out.
            ' There is no Nothing check here, unlike the data getters below, so the
            ' ShiwakeInputBaseDataHolder property must be set before any guide is read.
            Return m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 取引先インプラントガイドコントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)> _
    Public ReadOnly Property TorihikisakiGuide() As Zai.Fw.UI.ZaiFwImplantGuideTorihikisaki
        Get
            ' The getter has no guard, so reading it before the holder is assigned fails. Callers
            ' get the holder's own instance, and changes they make to it act on the guide that the
            ' holder keeps.
            Return m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 単一仕訳インプラントガイドコントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)> _
    Public ReadOnly Property TannitsuJishoGuide() As Zai.Fw.UI.ZaiFwImplantGuideTannitsuJisho
        Get
            ' The value comes straight from the holder with no guard. Replacing the holder through
            ' ShiwakeInputBaseDataHolder changes which control this returns, so callers should not
            ' cache it across a holder swap.
            Return m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 振替仕訳インプラントガイドコントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)> _
    Public ReadOnly Property FurikaeJishoGuide() As Zai.Fw.UI.ZaiFwImplantGuideFurikaeJisho
        Get
            ' Like the other guide getters, this reads the holder without a check. It depends on
            ' the holder having been assigned beforehand.
            Return m_ShiwakeInputBaseDataHolder.FurikaeJishoGuideControl
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳スタッカーインプラントガイドコントロール
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)> _
    Public ReadOnly Property ShiwakeStackerGuide() As Zai.Fw.UI.ZaiFwImplantGuideShiwakeStacker
        Get
            ' The stacker guide is also held by the data holder. After a holder swap, this returns
            ' the new holder's control and not the one that was shown earlier.
            Return m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳画面データホルダープロパティ
    ''' <para>取得: 仕訳画面データホルダーオブジェクト</para>
    ''' <para>設定: 仕訳画面データホルダーオブジェクト</para>
    ''' </summary>
    ''' <value>仕訳画面データホルダーオブジェクト</value>
    ''' <returns>仕訳画面データホルダーオブジェクト</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property ShiwakeInputBaseDataHolder() As ZaiFwShiwakeInputBaseDataHolder
        Get
            ' This is the one field that nearly every property in this region forwards to.
            ' Whatever object it holds is what all of those properties read and write.
            Return m_ShiwakeInputBaseDataHolder
        End Get
        Set(ByVal value As ZaiFwShiwakeInputBaseDataHolder)
            ' Assigning a new holder redirects every forwarding property at once. Assigning
            ' Nothing makes the guarded getters return Nothing, but the setters and the unguarded
            ' getters then have no object to work on.
            m_ShiwakeInputBaseDataHolder = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 顧問先情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property KomonsakiInfoData As ZaiFwData.CmmKomonsakiInfoData
        Get
            ' This guard lets the form be queried before a holder is attached, for example during
            ' designer or early initialisation work. In that case the getter returns Nothing
            ' instead of reaching into a missing object.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The getter returns the holder's reference itself, so any change to the returned
            ' object's members shows up wherever else the holder is read.
            Return m_ShiwakeInputBaseDataHolder.CmmKomonsakiInfo
        End Get
        Set
            ' Unlike the getter, the setter has no Nothing guard. A value can only be stored once
            ' a holder exists.
            m_ShiwakeInputBaseDataHolder.CmmKomonsakiInfo = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 顧問先早期消費税情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property KomonsakiEarlyShohizeiInfo As ZaiFwData.CmmKomonsakiEarlyShohizeiInfoData
        Get
            ' This uses the same guard pattern: reading is allowed before a holder is attached and
            ' returns Nothing.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo
        End Get
        Set
            ' This writes straight into the holder, so the holder must already be assigned when
            ' this is set.
            m_ShiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 勘定科目のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property KanjoKamoku As ZaiFwData.ZaiKanjoKamokuData
        Get
            ' The getter returns Nothing when no holder is attached, so callers should test for
            ' Nothing before using the account data.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.KanjoKamoku
        End Get
        Set
            ' Setting this replaces the account data in the shared holder, and every other reader
            ' of that holder sees the new object.
            m_ShiwakeInputBaseDataHolder.KanjoKamoku = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 補助科目のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property HojoKamoku As ZaiFwData.ZaiHojoKamokuData
        Get
            ' This has the same guarded read as the other holder-backed getters. A missing holder
            ' yields Nothing, not an error.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.HojoKamoku
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.HojoKamoku = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 顧問先部門情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property KomonsakiBumonInfo As ZaiFwData.CmmZaiKomonsakiBumonInfoData
        Get
            ' The department data is read through the holder when one is present, and Nothing is
            ' returned otherwise.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.KomonsakiBumonInfo
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.KomonsakiBumonInfo = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 課税区分のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property KazeiKbnData As ZaiFwData.ZaiKazeiKbnData
        Get
            ' The tax-class data comes from the holder. Without a holder the result is Nothing.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.KazeiKbn
        End Get
        Set
            ' The setter stores into the holder with no guard, like the other forwarding setters.
            m_ShiwakeInputBaseDataHolder.KazeiKbn = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 税率のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZeiritsuData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property ZeiritsuData As ZaiFwData.ZaiZeiritsuData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The tax-rate object is the holder's own instance, returned as a reference.
            Return m_ShiwakeInputBaseDataHolder.Zeiritsu
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.Zeiritsu = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 課税区分情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwKazeiKbnData[]</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property FwkKazeiData As ZaiFwData.ZaiFwKazeiKbnData()
        Get
            ' Unlike most properties here, this array lives in a field of the form and not in the
            ' holder. It stays the same when the holder is replaced.
            Return m_FwkKazeiData
        End Get
        Set
            ' The array reference is stored as given. Later changes to its elements by the caller
            ' show through this property.
            m_FwkKazeiData = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 税率情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwZeiritsuListData[]</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property FwkZeiritsuData As ZaiFwData.ZaiFwZeiritsuListData()
        Get
            ' This is also backed by a form field and not by the holder. It is Nothing until some
            ' code assigns it, because there is no lazy loading here.
            Return m_FwkZeiritsuData
        End Get
        Set
            m_FwkZeiritsuData = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 入力区分名称情報（メモ、印字、メッセージ情報）のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property FwkInputData As ZaiFwData.ZaiKbnNameInfoData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The input-class name data comes from the holder. The getter is guarded so it
            ' tolerates a missing holder.
            Return m_ShiwakeInputBaseDataHolder.InputKbnName
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.InputKbnName = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 課税区分設定情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnSetteiData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Protected Property KazeiKbnSetteiData As ZaiFwData.ZaiKazeiKbnSetteiData
        Get
            ' This is Protected, so only derived entry forms can read or change the tax-class
            ' settings. The same Nothing guard as the public properties applies.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.KazeiKbnSettei
        End Get
        Set(value As ZaiFwData.ZaiKazeiKbnSetteiData)
            ' Derived forms that set this need a holder to be present, because the setter does not
            ' check for one.
            m_ShiwakeInputBaseDataHolder.KazeiKbnSettei = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 請求区分
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSeikyuKbnData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property SeikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Get
            ' This returns the cached billing-class list as it stands. Only the two lookup
            ' properties below trigger loading, so this can still be Nothing if neither has run
            ' yet.
            Return Me._SeikyuKbnData
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' インボイス適格情報
    ''' </summary>
    ''' <value>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiInvoiceTokureiInfoData</value>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiInvoiceTokureiInfoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property InvoiceTokureiInfoData As ZaiFwData.ZaiInvoiceTokureiInfoData
        Get
            ' The invoice data read is guarded against a missing holder and then taken from the
            ' holder.
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            Return m_ShiwakeInputBaseDataHolder.InvoiceTokureiInfoData
        End Get
        Set(value As ZaiFwData.ZaiInvoiceTokureiInfoData)
            ' This writes to the holder without a check, matching the other setters.
            m_ShiwakeInputBaseDataHolder.InvoiceTokureiInfoData = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 入力設定情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiInputSetteiData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Protected Property InputSetteiData As ZaiFwData.ZaiInputSetteiData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' Derived forms read the input settings from the holder. Nothing is returned when no
            ' holder is attached.
            Return m_ShiwakeInputBaseDataHolder.InputSetteiData
        End Get
        Set(value As ZaiFwData.ZaiInputSetteiData)
            m_ShiwakeInputBaseDataHolder.InputSetteiData = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳確定月情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeKakuteiTsukiData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Protected Property ShiwakeKakuteiTsukiData As ZaiFwData.ZaiShiwakeKakuteiTsukiData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' Derived forms reach the confirmed-month data only through this guarded read of the
            ' holder.
            Return m_ShiwakeInputBaseDataHolder.ShiwakeKakuteiTsukiData
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.ShiwakeKakuteiTsukiData = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 摘要連想情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoRensoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property TekiyoRensoData As ZaiFwData.ZaiTekiyoRensoData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The association data is the holder's object, returned by reference.
            Return m_ShiwakeInputBaseDataHolder.TekiyoRenso
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.TekiyoRenso = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 摘要コード情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoCodeData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property TekiyoCodeData As ZaiFwData.ZaiTekiyoCodeData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The tekiyo code data comes from the holder, with Nothing as the result when the
            ' holder is missing.
            Return m_ShiwakeInputBaseDataHolder.TekiyoCode
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.TekiyoCode = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 摘要キー情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoKeyData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property TekiyoKeyData As ZaiFwData.ZaiTekiyoKeyData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The key data read from the holder uses the same guard as its neighbours.
            Return m_ShiwakeInputBaseDataHolder.TekiyoKey
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.TekiyoKey = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 摘要キー明細情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoKeyMeisaiData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property TekiyoKeyMeisaiData As ZaiFwData.ZaiTekiyoKeyMeisaiData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The key-detail data is taken from the holder under the usual guard.
            Return m_ShiwakeInputBaseDataHolder.TekiyoKeyMeisai
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.TekiyoKeyMeisai = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳辞書情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeJishoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property ShiwakeJishoData As ZaiFwData.ZaiShiwakeJishoData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The journal dictionary data is read from the holder, and Nothing is returned without
            ' one.
            Return m_ShiwakeInputBaseDataHolder.ShiwakeJisho
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.ShiwakeJisho = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳辞書明細情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeJishoMeisaiData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property ShiwakeJishoGuideMeisai As ZaiFwData.VZaiShiwakeJishoMeisaiData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' This detail object lives in the holder. ShiwakeJishoMeisai below has the same type
            ' but its own field on the form, so the two values can differ.
            Return m_ShiwakeInputBaseDataHolder.ShiwakeJishoMeisai
        End Get
        Set
            m_ShiwakeInputBaseDataHolder.ShiwakeJishoMeisai = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳辞書検索用明細情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeJishoMeisaiData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property ShiwakeJishoMeisai As ZaiFwData.VZaiShiwakeJishoMeisaiData
        Get
            ' This one is backed by a form field, separate from the holder's detail object
            ' returned by ShiwakeJishoGuideMeisai. Replacing the holder does not reset it.
            Return Me.m_ShiwakeJishoMeisai
        End Get
        Set
            ' Storing here touches only the form's own field. The holder's dictionary detail stays
            ' as it was.
            Me.m_ShiwakeJishoMeisai = Value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 確認マーク情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKakuninMarkData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property KakuninMark As ZaiFwData.ZaiKakuninMarkData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The confirmation-mark data comes from the holder under the usual Nothing guard.
            Return m_ShiwakeInputBaseDataHolder.KakuninMarkData
        End Get
        Set(value As ZaiFwData.ZaiKakuninMarkData)
            m_ShiwakeInputBaseDataHolder.KakuninMarkData = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳遷移画面（残高推移照会[ZaiZandakaPopup]）に引き渡す情報格納オブジェクト
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZandakaPopupData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property ZandakaPopupData As ZaiFwData.ZaiZandakaPopupData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' This object is read from the holder and carries the values that are handed to the
            ' balance transition popup.
            Return m_ShiwakeInputBaseDataHolder.ZandakaPopupData
        End Get
        Set(value As ZaiFwData.ZaiZandakaPopupData)
            ' Callers fill this before the popup is opened. The write needs the holder to be
            ' present.
            m_ShiwakeInputBaseDataHolder.ZandakaPopupData = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 取引先アドオン情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.CmmTorihikisakiData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property TorihikisakiData As ZaiFwData.CmmTorihikisakiData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The trading-partner data comes from the holder, and Nothing is returned while no
            ' holder is attached.
            Return m_ShiwakeInputBaseDataHolder.TorihikisakiData
        End Get
        Set(value As ZaiFwData.CmmTorihikisakiData)
            m_ShiwakeInputBaseDataHolder.TorihikisakiData = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仕訳入力の各項目の取引先使用状況情報のゲッターセッタープロパティ
    ''' </summary>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTorihikisakiUseStatusInfoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property TorihikisakiUseStatusData As ZaiFwData.ZaiTorihikisakiUseStatusInfoData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The per-field partner usage data is read from the holder with the same guard.
            Return m_ShiwakeInputBaseDataHolder.TorihikisakiUseStatusData
        End Get
        Set(value As ZaiFwData.ZaiTorihikisakiUseStatusInfoData)
            m_ShiwakeInputBaseDataHolder.TorihikisakiUseStatusData = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 法人格名称情報（株式会社表示切替の為のもの）のゲッタープロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property HojinkakuNameData() As ZaiFwData.ZaiKbnNameInfoData
        Get
            ' This read-only getter has no Nothing guard, unlike most in this region, so the
            ' holder must be assigned before it is read.
            Return m_ShiwakeInputBaseDataHolder.HojinkakuNameData
        End Get
    End Property
    ''===========================================================
    ''' <summary>
    ''' 予想識別情報のゲッタープロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoShikibetsuData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property YosoShikibetsuData As ZaiFwData.ZaiYosoShikibetsuData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The guarded read returns Nothing when there is no holder.
            Return m_ShiwakeInputBaseDataHolder.YosoShikibetsu
        End Get
        Set(ByVal value As ZaiFwData.ZaiYosoShikibetsuData)
            m_ShiwakeInputBaseDataHolder.YosoShikibetsu = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 予想識別情報(消費税区分)のゲッタープロパティ
    ''' 130金融システムチェックシート対応 伝発927
    ''' </summary>
    ''' <value></value>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoShikibetsuData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property YosoShikibetsuShohizeiKbnData As ZaiFwData.ZaiYosoShikibetsuData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' This is a separate slot in the holder from YosoShikibetsu above, even though both
            ' have the same type.
            Return m_ShiwakeInputBaseDataHolder.YosoShikibetsuShohizeiKbn
        End Get
        Set(ByVal value As ZaiFwData.ZaiYosoShikibetsuData)
            m_ShiwakeInputBaseDataHolder.YosoShikibetsuShohizeiKbn = value
        End Set
    End Property
    ''===========================================================
    ''' <summary>
    ''' 指定仕訳拡張情報
    ''' </summary>
    ''' <value></value>
    ''' <returns>Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoExtensionData</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public Property ShiwakeDenpyoExtensionData As ZaiFwData.ZaiShiwakeDenpyoExtensionData
        Get
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                Return Nothing
            End If
            ' The extension data is read from the holder, and Nothing is returned without one.
            Return m_ShiwakeInputBaseDataHolder.ShiwakeDenpyoExtension
        End Get
        Set(value As ZaiFwData.ZaiShiwakeDenpyoExtensionData)
            m_ShiwakeInputBaseDataHolder.ShiwakeDenpyoExtension = value
        End Set
    End Property

    ''===========================================================
    ''' <summary>
    ''' 諸口勘定科目の内部IDのゲッタープロパティ
    ''' </summary>
    ''' <returns>Int</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property ShokutiKamokuNaibuID() As Int32
        Get
            ' The result is a value type, so there is no Nothing to return. The getter reads the
            ' holder directly, so the holder must exist first.
            Return m_ShiwakeInputBaseDataHolder.ShokutiKamokuNaibuID
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 複合勘定科目の内部IDのゲッタープロパティ
    ''' </summary>
    ''' <returns>Int</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property FukugoKamokuNaibuID() As Int32
        Get
            ' This has no guard either. It returns the holder's stored ID as an Int32 copy.
            Return m_ShiwakeInputBaseDataHolder.FukugoKamokuNaibuID
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仮受消費税科目の内部IDのゲッタープロパティ
    ''' </summary>
    ''' <returns>Int</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property KariukeShohizeiNaibuID() As Int32
        Get
            ' This is read straight from the holder with no fallback when the holder is missing.
            Return m_ShiwakeInputBaseDataHolder.KariukeShohizeiNaibuID
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 仮払消費税科目の内部IDのゲッタープロパティ
    ''' </summary>
    ''' <returns>Int</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property KaribaraiShohizeiNaibuID() As Int32
        Get
            ' It returns whatever ID the holder carries. As with the other ID getters, there is no
            ' check for a missing holder.
            Return m_ShiwakeInputBaseDataHolder.KaribaraiShohizeiNaibuID
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 未成工事支出金科目の内部IDのゲッタープロパティ
    ''' </summary>
    ''' <returns>Int</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property MiseiKojiShisyutsukinNaibuID() As Int32
        Get
            ' This is the last of the ID getters that forward to the holder without a guard.
            Return m_ShiwakeInputBaseDataHolder.MiseiKojiShisyutsukinNaibuID
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 請求区分情報インデクサプロパティ
    ''' </summary>
    ''' <param name="seikyuKbn">請求区分</param>
    ''' <returns>請求区分情報</returns>
    ''' <remarks></remarks>
    ''===========================================================
    Public ReadOnly Property GetSeikyuKbnData(ByVal seikyuKbn As String) As ZaiFwSeikyuKbnData
        Get
            ' On first use the cache is empty, so UpdateSeikyuKbnData is called with Nothing to
            ' fill it. Later calls reuse the filled collection and do not reload.
            If _SeikyuKbnData Is Nothing Then
                Me.UpdateSeikyuKbnData(Nothing)
            End If
            ' FirstOrDefault scans in collection order and returns the first item whose SeikyuKbn
            ' equals the argument. If two items share a value, the earlier one wins. If nothing
            ' matches, the result is Nothing, so callers must check it.
            Return _SeikyuKbnData.FirstOrDefault(Function(pItem) pItem.SeikyuKbn = seikyuKbn)
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 請求区分コードインデクサプロパティ
    ''' </summary>
    ''' <param name="code">請求区分</param>
    ''' <returns>請求区分情報</returns>
    ''' <remarks></remarks>
    ''===========================================================
    Public ReadOnly Property GetSeikyuCodeData(ByVal code As String) As ZaiFwSeikyuKbnData
        Get
            ' This shares the same lazily filled cache as GetSeikyuKbnData, so whichever of the
            ' two is called first does the loading for both.
            If _SeikyuKbnData Is Nothing Then
                Me.UpdateSeikyuKbnData(Nothing)
            End If
            ' The match is on SeikyuCode instead of SeikyuKbn. The first matching item is
            ' returned, and Nothing is returned when no code matches.
            Return _SeikyuKbnData.FirstOrDefault(Function(pItem) pItem.SeikyuCode = code)
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 請求区分マスター情報（全件）
    ''' </summary>
    ''' <returns>請求区分情報</returns>
    ''' <remarks></remarks>
    ''===========================================================
    Public ReadOnly Property SeikyuDataMaster As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Get
            ' This is a separate field from the _SeikyuKbnData cache. The lookup properties above
            ' neither search it nor load it.
            Return Me._SeikyuDataMaster
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 検索From経過措置
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    Public ReadOnly Property FromKeikasochi As Date
        Get
            ' This returns the stored field as it is. Nothing in this region assigns it, so its
            ' value depends on code elsewhere in the class.
            Return Me._FromKeikasochi
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 検索To経過措置
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    Public ReadOnly Property ToKeikasochi As Date
        Get
            ' Like FromKeikasochi, this is a plain read of a field that is set elsewhere.
            Return Me._ToKeikasochi
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 前景色を用いるコントロールに対して表示制御する為のもの
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property GetFormForeColor() As System.Drawing.Color
        Get
            ' It exposes the form's stored foreground color so that controls can match it without
            ' reading the form's ForeColor themselves.
            Return Me.formForeColor
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 電卓が表示されているか否かを返す
    ''' </summary>
    ''' <returns>電卓が表示されている場合 True を返す。
    ''' <para>電卓が表示されていない場合 False を返す。</para></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property IsShowCalculator() As Boolean
        Get
            ' The result is read live from the calculator control's Visible flag each time, so it
            ' is never stale.
            Return Me.Calculator1.Visible
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 過去編集不可判定結果
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property IsPastNoEdit As Boolean
        Get
            ' This returns the stored result of the past-edit check. The check itself is done
            ' elsewhere, and this property only reports it.
            Return m_IsPastNoEdit
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' 領収書画像が表示中を返す
    ''' </summary>
    ''' <returns>True:表示中、False:未表示</returns>
    ''' <remarks></remarks>
    ''===========================================================
    Public ReadOnly Property IsShownReceiptImage As Boolean
        Get
            ' The receipt image counts as shown if either the embedded panel or the separate image
            ' form is visible. For example: panel hidden and form Nothing gives False; panel
            ' hidden and form visible gives True; panel visible gives True whatever the form's
            ' state.
            If Not Me.pnlImage.Visible Then
                ' OrElse stops before Visible is read when the form object does not exist, so a
                ' never-created form counts as not shown.
                If Me.frmReciptImage Is Nothing OrElse
                        Me.frmReciptImage.Visible = False Then
                    'pnlImageも、frmReicptImageも表示されていない場合、Falseを返却する。
                    Return False
                End If
            End If
            ' This is reached whenever the panel is visible or the image form is visible.
            Return True
        End Get
    End Property

    ''===========================================================
    ''' <summary>
    ''' プロジェクト未成工事支出金使用チェック画面使用フラグ
    ''' </summary>
    ''' <returns>True:制御対象、False:制御対象外</returns>
    ''' <remarks></remarks>
    ''===========================================================
    <Browsable(False)>
    Public ReadOnly Property IsProjectMiseiKojiShisyutsukinUseCheck As Boolean
        Get
            ' This returns a flag held in a form field. Nothing in this region sets it.
            Return Me._isProjectMiseiKojiShisyutsukinUseCheck
        End Get
    End Property

#End Region

#Region "イベント定義"

    ''===========================================================
    ''' <summary>
    ''' スプリッター移動イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub splBaseImplantGuide_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles splBaseImplantGuide.SplitterMoved
        ' スプレッドのリサイズ（ちらつき防止）
        Call SetSheetRedraw(False)
        '各コントールのリサイズを行う
        PanelSizeSetting()

        ' Only the direct children of pnlBaseImplantGuide are examined. A guide nested inside
        ' another container would not be found.
        For Each cntrl As System.Windows.Forms.Control In pnlBaseImplantGuide.Controls
            ' TypeOf also matches any class derived from ZaiFwImplantGuideBase, so all of the
            ' specific guide types are caught here.
            If TypeOf cntrl Is ZaiFwImplantGuideBase Then
                Dim ZaiFwImp As ZaiFwImplantGuideBase = DirectCast(cntrl, ZaiFwImplantGuideBase)
                '表示中のインプラントガイドのデータを再設定する
                If ZaiFwImp.Visible Then
                    ' The visible guide reloads its data after the splitter changes the panel
                    ' size, so its contents fit the new area.
                    ZaiFwImp.GuideDataSetting()
                    ' The loop stops at the first visible guide. This assumes at most one guide is
                    ' shown at a time, and any later visible guide would be left unrefreshed.
                    Exit For
                End If
            End If
        Next

        ' Redraw comes back on only after both the layout and the guide refresh, which keeps them
        ' to one repaint. It must pair with the False call at the top.
        Call SetSheetRedraw(True)

    End Sub

    ''===========================================================
    ''' <summary>
    ''' フォームのリサイズ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub frmZaiFwShiwakeInputBase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Me.Resize
        ' Resize can fire while the form is being torn down. Returning here skips layout once
        ' disposal has begun.
        If Me.Disposing Then
            Exit Sub
        End If

        ' Layout is skipped while minimized. Restoring the window changes its size and raises
        ' Resize again, so the panels are laid out for the real size at that point.
        If Me.WindowState <> FormWindowState.Minimized Then
            ' Redraw is paused around PanelSizeSetting so the sheet repaints once after all panels
            ' are resized, not once per size change.
            Call SetSheetRedraw(False)
            PanelSizeSetting()
            Call SetSheetRedraw(True)
        End If
    End Sub

    ''===========================================================
    ''' <summary>
    ''' [F2:次候補確認]キーダウンイベント
    ''' </summary>
    ''' <remarks>インプラントガイドビジブルがTrueの場合、</remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F2KeyDown() _
        Handles uclBaseFunction.F2KeyDown

        '2005.04.07
        If m_CurrentImplantGuide IsNot Nothing Then
            ' F2 moves to the next candidate only while a guide is active. With no current guide,
            ' the key does nothing.
            Call NextGuide()
        End If

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F3:前候補確認]キーダウンイベント
    ''' </summary>
    ''' <remarks>インプラントガイドビジブルがTrueの場合</remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F3KeyDown() _
        Handles uclBaseFunction.F3KeyDown

        '2005.04.07
        If m_CurrentImplantGuide IsNot Nothing Then
            ' F3 steps back to the previous candidate, again only when a guide is current.
            Call PreviousGuide()
        End If

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F4:月別勘定残高]キーダウンイベント
    ''' </summary>
    ''' <remarks>任意月勘定科目残高画面を起動する</remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F4KeyDown() _
        Handles uclBaseFunction.F4KeyDown

        ' The base form does no work for F4. It only re-raises the event, and nothing happens when
        ' no subscriber is attached.
        RaiseEvent F4KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F5:年計]キーダウンイベント
    ''' </summary>
    ''' <remarks>科目年計画面を起動する</remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F5KeyDown() _
        Handles uclBaseFunction.F5KeyDown
        ' F5 is passed on to subscribers unchanged. A derived or hosting form decides what it
        ' does.
        RaiseEvent F5KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F6:仕訳遷移]キーダウンイベント
    ''' </summary>
    ''' <remarks>仕訳遷移画面を起動する</remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F6KeyDown() _
        Handles uclBaseFunction.F6KeyDown
        ' F6 is relayed as is, so the transition screen is opened by whichever handler subscribes.
        RaiseEvent F6KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F7:払戻管理]キーダウンイベント
    ''' </summary>
    ''' <remarks>払戻管理画面を起動する</remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F7KeyDown() _
        Handles uclBaseFunction.F7KeyDown

        ' F7 is only passed on. With no handler attached, RaiseEvent has no effect.
        RaiseEvent F7KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F8:Truncate]キーダウンイベント
    ''' </summary>
    ''' <remarks>コード摘要と摘要キーセット状態を使用する伝票タイプであれば処理を実行する</remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F8KeyDown() _
        Handles uclBaseFunction.F8KeyDown
        ' The check on the slip type described in the remarks is not made here. This handler just
        ' re-raises F8, leaving that decision to the subscriber.
        RaiseEvent F8KeyDown()

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [F9:区分検索]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F9KeyDown() _
        Handles uclBaseFunction.F9KeyDown
        ' F9 is relayed without any processing in the base form.
        RaiseEvent F9KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F10:振替仕訳から入力]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F10KeyDown() _
        Handles uclBaseFunction.F10KeyDown
        ' F10 is passed straight on to subscribers.
        RaiseEvent F10KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F11:仕訳辞書登録]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F11KeyDown() _
        Handles uclBaseFunction.F11KeyDown
        ' F11 is relayed so that the subscribing form can run the dictionary registration.
        RaiseEvent F11KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [F12:コード摘要登録]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_F12KeyDown() _
        Handles uclBaseFunction.F12KeyDown
        ' F12 is re-raised unchanged, and the registration logic lives in the subscriber.
        RaiseEvent F12KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [SF1:摘要検索]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF1KeyDown() _
        Handles uclBaseFunction.SF1KeyDown
        ' Shift+F1 is forwarded with no work done in this class.
        RaiseEvent SF1KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [SF2:仕訳検索]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF2KeyDown() _
        Handles uclBaseFunction.SF2KeyDown
        ' Shift+F2 is passed on as is.
        RaiseEvent SF2KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [SF3:溜検索]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF3KeyDown() _
        Handles uclBaseFunction.SF3KeyDown
        ' Shift+F3 is relayed to subscribers.
        RaiseEvent SF3KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [SF4:区分検索]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF4KeyDown() _
        Handles uclBaseFunction.SF4KeyDown
        ' Shift+F4 is forwarded, and no handling happens here.
        RaiseEvent SF4KeyDown()

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [SF5:連想検索]キーダウンイベント
    ''' </summary>
    '''<remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF5KeyDown() _
        Handles uclBaseFunction.SF5KeyDown
        ' Shift+F5 is re-raised for the subscribing form.
        RaiseEvent SF5KeyDown()

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [SF6:仕訳スタッカーからコピー]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF6KeyDown() _
        Handles uclBaseFunction.SF6KeyDown
        ' Shift+F6 is forwarded. Copying from the stacker is left to the handler.
        RaiseEvent SF6KeyDown()

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [SF7:特殊番号]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF7KeyDown() _
        Handles uclBaseFunction.SF7KeyDown
        ' Shift+F7 is relayed unchanged.
        RaiseEvent SF7KeyDown()

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [SF8:仕訳スタッカーへコピー]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF8KeyDown() _
        Handles uclBaseFunction.SF8KeyDown
        ' Shift+F8 is forwarded. Copying into the stacker happens in the subscriber.
        RaiseEvent SF8KeyDown()

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [SF9:領収書]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF9KeyDown() _
        Handles uclBaseFunction.SF9KeyDown
        ' Shift+F9 is passed on. How the receipt image is shown is decided by the handler.
        RaiseEvent SF9KeyDown()

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [SF10:推移照会]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF10KeyDown() _
        Handles uclBaseFunction.SF10KeyDown
        ' Shift+F10 is re-raised without processing.
        RaiseEvent SF10KeyDown()

    End Sub


    ''===========================================================
    ''' <summary>
    ''' [SF11:仕訳検索]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF11KeyDown() _
        Handles uclBaseFunction.SF11KeyDown

        ' Shift+F11 is forwarded to subscribers.
        RaiseEvent SF11KeyDown()

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [SF12:鑑文字]キーダウンイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub uclBaseFunction_SF12KeyDown() _
        Handles uclBaseFunction.SF12KeyDown

        ' Shift+F12 is the last of the function-key relays. It only re-raises the event.
        RaiseEvent SF12KeyDown()
    End Sub

    ''===========================================================
    ''' <summary>
    ''' [確認資料]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuCheckShiryoItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuCheckShiryoItemClick
        ' The original sender and event arguments are passed through, so subscribers see the same
        ' source object that the menu reported.
        RaiseEvent mnuCheckShiryoItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [帳票選択]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuChohyoSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuChohyoSelectItemClick

        ' This is relayed with the menu's sender and arguments unchanged.
        RaiseEvent mnuChohyoSelectItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [画面設定]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuDisplayItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuZaiShiwakeMenu.mnuDisplayItemClick
        ' Display settings are handled entirely by the subscriber. This handler only re-raises the
        ' event.
        RaiseEvent mnuDisplayItemClick(sender, e)
    End Sub
    ''===========================================================
    ''' <summary>
    ''' [補助元帳（月計・累計）]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuGtHojoMotochoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuGtHojoMotochoOutputItemClick
        ' The output request is forwarded with its sender and arguments intact.
        RaiseEvent mnuGtHojoMotochoOutputItemClick(sender, e)

    End Sub

    ''===========================================================
    ''' <summary>
    ''' [補助科目別集計表（月計・累計）]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuGtHojoShukeihyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuGtHojoShukeihyoOutputItemClick
        ' This is relayed unchanged to the subscribing form.
        RaiseEvent mnuGtHojoShukeihyoOutputItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [元帳（月計・累計・発生・残高）]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuGtMotochoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuGtMotochoOutputItemClick
        ' The ledger output item is passed through with its original arguments.
        RaiseEvent mnuGtMotochoOutputItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [月次比較試算表（月計・残高）]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuGtNikiHikakuShisanhyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuZaiShiwakeMenu.mnuGtNikiHikakuShisanhyoOutputItemClick
        ' This is forwarded with the same sender and arguments that the menu supplied.
        RaiseEvent mnuGtNikiHikakuShisanhyoOutputItemClick(sender, e)
    End Sub
    ''===========================================================
    ''' <summary>
    ''' [連結損益（計画比較）]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuGtRengetsuSonekiOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuGtRengetsuSonekiOutputItemClick
        ' The menu click is relayed, and no processing happens in the base form.
        RaiseEvent mnuGtRengetsuSonekiOutputItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [試算表（当月・年計）]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuGtShisanhyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuGtShisanhyoOutputItemClick
        ' The trial balance output request goes to subscribers as is.
        RaiseEvent mnuGtShisanhyoOutputItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [仕訳日記帳（伝票・日付）]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuGtShiwakeNikkichoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuGtShiwakeNikkichoOutputItemClick
        ' The journal output item is re-raised with its sender and arguments.
        RaiseEvent mnuGtShiwakeNikkichoOutputItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [入力項目選択]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuInputItemSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuInputItemSelectItemClick
        ' Input item selection is handled by the subscriber. This handler only relays it.
        RaiseEvent mnuInputItemSelectItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [入力モード]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuInputModeSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuInputModeSelectItemClick
        ' The input mode choice is forwarded unchanged.
        RaiseEvent mnuInputModeSelectItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [会計チェック]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuKaikeiCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuKaikeiCheckItemClick
        ' The accounting check item is relayed with the menu's arguments.
        RaiseEvent mnuKaikeiCheckItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [ＢＳ･ＰＬグラフ]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuKbBsPlGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuKbBsPlGraphItemClick
        ' The graph item is passed on to subscribers, and nothing is drawn here.
        RaiseEvent mnuKbBsPlGraphItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [期首比較BSグラフ]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuKbGokiHikakuGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuKbGokiHikakuGraphItemClick
        ' The comparison graph request is forwarded with its original sender and arguments.
        RaiseEvent mnuKbGokiHikakuGraphItemClick(sender, e)

    End Sub
    ''===========================================================
    ''' <summary>
    ''' [会計グラフ]メニュー項目クリックイベント
    ''' </summary>
    ''' <param name="sender">処理元オブジェクト</param>
    ''' <param name="e">イベントヴんとデータ（空）</param>
    ''' <remarks></remarks>
    ''===========================================================
    Private Sub mnuZaiShiwakeMenu_mnuKbGraphItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuZaiShiwakeMenu.mnuKbGraphItemClick
        ' This is the last menu relay. It re-raises the graph click, and with no subscriber
        ' nothing happens.
        RaiseEvent mnuKbGraphItemClick(sender, e)
    End Sub

#End Region

End Class
