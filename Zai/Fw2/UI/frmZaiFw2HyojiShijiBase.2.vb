' Holds the shared search-condition logic for display-instruction forms. On Load it fetches the
' result data bundle through the business-logic gateway and stores it. The read-only properties
' expose its advisor info, basic info and category-name tables. LoadInit must run after that load:
' it fills the match and debit/credit combo boxes from the category-name table, then disables
' groups of controls and sets the department editor flags from the basic-info and advisor rows.
' The function-key handlers, EvasionValid and SetCmbTokurei cover focus, closing and the
' special-case combo.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiFw2HyojiShijiBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "列挙体"

    '''<summary>区分(削除)</summary>
    Protected Enum DeleteKbn
        '含まない(=0)
        Fukumanai
        '含む(=1)
        Fukumu
        '削除のみ(=2)
        Delete
    End Enum

    '''<summary>区分(入力)</summary>
    Protected Enum InputKbn
        '税抜(=0)
        Zeigai
        '外税(=1)
        Zeinuki
        '内税(=2)
        Zeikomi
    End Enum

    '''<summary>区分(借方/貸方)</summary>
    Protected Enum KariKashiKbn
        '借方貸方(=0)
        KariKashi
        '借方(=1)
        Kari
        '貸方(=2)
        Kashi
    End Enum

    '''<summary>区分(決算修正仕訳なし)</summary>
    Protected Enum KessanShiwakeKbn
        '含む
        Fukumu
        '含まない
        Fukumanai
        '決算修正仕訳なし
        KessanShiwake
    End Enum

    '''<summary>区分(内部取引)</summary>
    Protected Enum NaibuTorihikiKbn
        '含む
        Fukumu
        '含まない
        Fukumanai
        '内部取引なし
        NaibuTorihiki
    End Enum

    '''<summary>区分(論理)</summary>
    Protected Enum RonriKbn
        'OR
        RonriOR
        'AND
        RonriAND
    End Enum

    '''<summary>区分(請求)</summary>
    Protected Enum SeikyuKbn
        '無し
        Nashi
        '有り
        Ari
        '不明
        Fumei = 9
    End Enum

    '''<summary>区分(ソート)</summary>
    Protected Enum SortKbn
        '日付順
        Hiduke
        '入力順
        Input
    End Enum


    ''' <summary>区分(コンボボックス)</summary>
    Private Enum KbnNameID
        '入力依頼マッチ区分
        InputMatchKbn = 12
        '税率マッチ区分
        ZeiritsuMatchKbn
        '課税区分マッチ区分
        KazeiMatchKbn
        '請求区分マッチ区分
        SeikyuMatchKbn
        '部門借方貸方区分
        BumonKariKashiKbn
        '入力借方貸方区分
        InputKariKashiKbn
        '税率借方貸方区分
        ZeiritsuKariKashiKbn
        '課税区分借方貸方区分
        KazeiKariKashiKbn
        '請求書区分借方貸方区分
        SeikyuKariKashiKbn = 20
    End Enum
#End Region

#Region "プロパティ"

    '''<summary>表示指示結果データ(項目選択後)</summary>
    Protected Property HyojiShijiBaseResultData() As ZaiFw2HyojiShijiBaseResultData
        Get
            ' Returns whatever Load last stored; it stays unassigned if the gateway call in Load
            ' threw.
            Return m_HyojiShijiBaseResultData
        End Get
        Set(ByVal value As ZaiFw2HyojiShijiBaseResultData)
            m_HyojiShijiBaseResultData = value
        End Set
    End Property

    '''<summary>入力項目制御マスタデータ</summary>
    Protected ReadOnly Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            ' Dereferences the stored result data directly, so this throws NullReferenceException
            ' when no result data has been assigned; the same holds for BasicInfoData and
            ' KbnNameInfoData.
            Return m_HyojiShijiBaseResultData.CmmKomonsakiInfo
        End Get
    End Property

    '''<summary>基本情報マスタデータ</summary>
    Protected ReadOnly Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return m_HyojiShijiBaseResultData.ZaiBasicInfo
        End Get
    End Property

    '''<summary>区分名称マスタデータ</summary>
    Public ReadOnly Property KbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_HyojiShijiBaseResultData.ZaiKbnNameInfo
        End Get
    End Property

    ''' <summary>
    ''' Supplies the special-case master rows that SetCmbTokurei lists. A caller must assign it
    ''' before that method runs, because the loop there enumerates it without a Nothing check.
    ''' </summary>
    Public Property TokureiData() As ZaiInvoiceTokureiInfoData
        Get
            Return Me._TokureiData
        End Get
        Set(ByVal value As ZaiInvoiceTokureiInfoData)
            Me._TokureiData = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False and is overwritten on every Load from the type of the DataHolder.
    ''' </summary>
    Private _IsShiwakeInputBase As Boolean
    '''<summary>会計項目表示指示ベース画面へ遷移する時判定を行います。</summary>
    ''' <value>会計項目表示指示ベース画面へ遷移する:False=ＤＢデータ参照　会計項目表示指示ベース画面へ遷移しない:True=ＤＢデータのみ</value>
    Public Property IsShiwakeInputBase() As Boolean
        Get
            Return _IsShiwakeInputBase
        End Get
        Set(ByVal value As Boolean)
            _IsShiwakeInputBase = value
        End Set
    End Property
#End Region

#Region "イベント"

#Region "初期処理"
    ''' <summary>
    ''' Load
    ''' </summary>
    ''' <param name="sender">イベント生成元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiFw2HyojiShijiBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Returns early in the designer so the gateway call, which needs a live UserContext,
            ' is not made at design time.
            If Me.DesignMode Then
                Return
            End If

            ' True only when the DataHolder is a ZaiFwShiwakeInputBaseDataHolder or derives from
            ' one. The same flag is passed to GetData, so it decides which data set the gateway
            ' returns.
            Me.IsShiwakeInputBase = TypeOf Me.DataHolder Is ZaiFwShiwakeInputBaseDataHolder

            '項目選択に必要なデータ
            HyojiShijiBaseResultData = New ZaiFw2HyojiShijiBaseBusinessLogicGW().GetData(Me.UserContext, Me.IsShiwakeInputBase)

        Catch ex As System.Exception
            ' The error is shown rather than rethrown, so the form stays open without new result
            ' data, and LoadInit would then fail when it reads the properties.
            ShowErrorMessage("画面読込時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "イベント処理"

    ''' <summary>
    ''' F10:確認
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' The key is ignored while F10 is disabled; the same guard pattern is used for F12 and
            ' SF12.
            If Not Me.uclBaseFunction.F10Enabled Then Return

            ' Only moves focus to the confirm button, which makes the current control lose focus;
            ' the button's click is not raised here.
            Me.btnBaseAffirmation.Focus()

        Catch ex As System.Exception
            ShowErrorMessage("F10:確認へ実行中に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If Not Me.uclBaseFunction.F12Enabled Then Return

            ' Resets the check and modified flags of the focused editor before CloseMe, so the
            ' close starts with that editor's pending check state cleared.
            EvasionValid()

            Me.CloseMe()

        Catch ex As System.Exception
            ShowErrorMessage("F12:終了が押下されたときに例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try

            If Not Me.uclBaseFunction.SF12Enabled Then Return

            EvasionValid()
            '会計日誌表示指示の場合のみ、全終了で閉じてはいけないため（該当の処理をフレームワーク側で行っている）
            If Not Me.FormID.Equals("frmZaiSwNikkichoHyojiShiji") Then
                ' Closes all forms through the framework's shared controller. Unlike F12 there is
                ' no CloseMe call here, so for the excluded FormID this handler closes nothing
                ' itself.
                Jalnorex.Ixvorio.Framework.UI.FormController.Instance.AllClose()
            End If

        Catch ex As System.Exception
            ShowErrorMessage("SF12:全終了が押下されたときに例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

#Region "publicメソッド"

#Region "初期処理"

    ''' <summary>
    ''' 初期処理(LoadInit)
    ''' </summary>
    ''' <remarks>LoadInit処理を行います</remarks>
    Public Sub LoadInit()


        '区分名称コンボボックス要素追加
        InitKbnNameInfoComboItems()

        ' Both tax-category editors take the tax type and business category from row 0 of the
        ' advisor table; an empty table throws IndexOutOfRangeException here.
        uclKazeiKbnFrom.KazeiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
        uclKazeiKbnFrom.JigyoBunnruiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
        uclKazeiKbnTo.KazeiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
        uclKazeiKbnTo.JigyoBunnruiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

        '必須項目(False:非表示)の場合
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False _
            AndAlso BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
            '部門コード、から、部門コードまでを使用不可にする
            uclBumonCode.Enabled = False
            ' InitKbnNameInfoComboItems has already selected index 0 in this combo, so setting
            ' SelectedIndex to -1 afterwards clears that default. Swapping the order in LoadInit
            ' would let the default come back.
            cboBumonKariKashiKbn.Enabled = False
            cboBumonKariKashiKbn.SelectedIndex = -1
            uclBumonCodeFrom.Enabled = False
            lblBumonCodeFromTo.Enabled = False
            uclBumonCodeTo.Enabled = False
        End If

        '消費税計算非使用区分が0で固定され且つ免税税額計算使用/非使用区分が0の場合
        If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso _
            BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then

            '入力区分、から、特例選択を使用不可にする
            '後でFocusが当たる項目の時注意する。

            uclInputKbn.Enabled = False
            ' KazeiKbn is compared as the string "0". When it matches and MenzeiShohizeiCalcKbn is
            ' False, every tax-related input is disabled, down to the special-case group box. Each
            ' of its combos is cleared in the same way as the department combo.
            cboInputKariKashiKbn.Enabled = False
            cboInputKariKashiKbn.SelectedIndex = -1
            cboInputMatchKbn.Enabled = False
            cboInputMatchKbn.SelectedIndex = -1
            pnlInputKbn.Enabled = False

            ' Tax-rate group: the editor, its debit/credit and match combos, and the rate category
            ' editor.
            uclZeiritsu.Enabled = False
            cboZeiritsuKariKashiKbn.Enabled = False
            cboZeiritsuKariKashiKbn.SelectedIndex = -1
            cboZeiritsuMatchKbn.Enabled = False
            cboZeiritsuMatchKbn.SelectedIndex = -1
            uclZeiritsuKbn.Enabled = False

            ' Tax-category group, including the From/To range editors whose KazeiType was set just
            ' above.
            uclKazeiKbn.Enabled = False
            cboKazeiKariKashiKbn.Enabled = False
            cboKazeiKariKashiKbn.SelectedIndex = -1
            cboKazeiMatchKbn.Enabled = False
            cboKazeiMatchKbn.SelectedIndex = -1
            uclKazeiKbnFrom.Enabled = False
            lblKazeiKbnFromTo.Enabled = False
            uclKazeiKbnTo.Enabled = False

            ' Invoice group, plus the tax-inclusive threshold editor and panel and the
            ' special-case group box.
            uclSeikyuKbn.Enabled = False
            cboSeikyuKariKashiKbn.Enabled = False
            cboSeikyuKariKashiKbn.SelectedIndex = -1
            cboSeikyuMatchKbn.Enabled = False
            cboSeikyuMatchKbn.SelectedIndex = -1
            cmbSeikyuKbn.Enabled = False
            uclZeikomiSanmanKbn.Enabled = False
            pnlZeikomiSanmanKbn.Enabled = False
            gpbTokurei.Enabled = False

        End If

        '基本情報マスタの「部門管理使用区分」が非使用(False:非表示)で「プロジェクト管理使用区分」使用(True:表示)の場合、
        '部門からのプロパティにフラグをセットする
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            'プロジェクト管理使用区分が使用(True:表示)の場合
            If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                '部門IDTEdの設定を行う
                'ここから
                'Fromの設定
                uclBumonCodeFrom.IsHasseiBumon = False      '発生部門判断フラグ
                ' With department management off and project management on, both range editors get
                ' IsHasseiBumon=False, IsKyotsuhiBumon=False, IsProject=True and
                ' IsKansetsuhi=True. When both are off, no flag is set here and the editors keep
                ' their prior values; they were disabled earlier in LoadInit.
                uclBumonCodeFrom.IsKyotsuhiBumon = False    '共通費部門 判断フラグ
                uclBumonCodeFrom.IsProject = True           'プロジェクト判断フラグ
                uclBumonCodeFrom.IsKansetsuhi = True        '間接費判断フラグ
                'Toの設定
                uclBumonCodeTo.IsHasseiBumon = False        '発生部門判断フラグ
                uclBumonCodeTo.IsKyotsuhiBumon = False      '共通費部門 判断フラグ
                uclBumonCodeTo.IsProject = True             'プロジェクト判断フラグ
                uclBumonCodeTo.IsKansetsuhi = True          '間接費判断フラグ
                'ここまで
            End If
            '部門管理使用区分、プロジェクト管理使用区分の両方が使用区分の場合
        ElseIf BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
            '部門IDTEdの設定を行う
            'From設定
            uclBumonCodeFrom.IsHasseiBumon = True       '発生部門判断フラグ
            ' Both managements on: all four flags are True on From and To.
            uclBumonCodeFrom.IsKyotsuhiBumon = True     '共通費部門 判断フラグ

            uclBumonCodeFrom.IsProject = True           'プロジェクト判断フラグ
            uclBumonCodeFrom.IsKansetsuhi = True        '間接費判断フラグ

            'To設定
            uclBumonCodeTo.IsHasseiBumon = True         '発生部門判断フラグ
            uclBumonCodeTo.IsKyotsuhiBumon = True       '共通費部門 判断フラグ
            uclBumonCodeTo.IsProject = True             'プロジェクト判断フラグ
            uclBumonCodeTo.IsKansetsuhi = True          '間接費判断フラグ
        Else
            '部門IDTEdの設定を行う
            'From設定
            uclBumonCodeFrom.IsHasseiBumon = True       '発生部門判断フラグ
            ' Reached when department management is on and project management is off:
            ' IsHasseiBumon and IsKyotsuhiBumon are True, and IsProject and IsKansetsuhi are
            ' False.
            uclBumonCodeFrom.IsKyotsuhiBumon = True     '共通費部門 判断フラグ
            uclBumonCodeFrom.IsProject = False           'プロジェクト判断フラグ
            uclBumonCodeFrom.IsKansetsuhi = False        '間接費判断フラグ

            'To設定
            uclBumonCodeTo.IsHasseiBumon = True         '発生部門判断フラグ
            uclBumonCodeTo.IsKyotsuhiBumon = True       '共通費部門 判断フラグ
            uclBumonCodeTo.IsProject = False             'プロジェクト判断フラグ
            uclBumonCodeTo.IsKansetsuhi = False         '間接費判断フラグ
        End If


    End Sub
#End Region

#Region "区分名称コンボボックス要素追加処理"
    ''' <summary>
    ''' InitKbnNameInfoComboItems
    ''' </summary>
    Private Sub InitKbnNameInfoComboItems()

        '入力依頼マッチ区分
        Dim InputMatchKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.InputMatchKbn))
        '税率マッチ区分
        Dim ZeiritsuMatchKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.ZeiritsuMatchKbn))
        '課税マッチ区分
        Dim KazeiMatchKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.KazeiMatchKbn))
        '請求マッチ区分
        Dim SeikyuMatchKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.SeikyuMatchKbn))
        '部門借方貸方区分
        Dim BumonKariKashiKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.BumonKariKashiKbn))
        '入力借方貸方区分
        Dim InputKariKashiKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.InputKariKashiKbn))
        '税率借方貸方区分
        Dim ZeiritsuKariKashiKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.ZeiritsuKariKashiKbn))
        '課税借方貸方区分
        Dim KazeiKariKashiKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.KazeiKariKashiKbn))
        '請求書借方貸方区分
        Dim SeikyuKariKashiKbnSelectStr As String = String.Format("KbnNameID = {0}", CInt(KbnNameID.SeikyuKariKashiKbn))


        ' Each filter string matches one KbnNameID from the private enum, numbered consecutively:
        ' InputMatchKbn gives "KbnNameID = 12", ZeiritsuMatchKbn gives 13, and so on up to
        ' SeikyuKariKashiKbn at 20, whose explicit value agrees with the count.
        Dim InputMatchKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim ZeiritsuMatchKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim KazeiMatchKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim SeikyuMatchKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim BumonKariKashiKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim InputKariKashiKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim ZeiritsuKariKashiKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim KazeiKariKashiKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim SeikyuKariKashiKbns() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

        'JunjoKbn:表示順区分（昇順）
        Dim JunjoKbn As String = "KbnNameItemID"

        ' With an empty category-name table every combo is left unfilled and its selection is left
        ' untouched; the row arrays are only read inside this block.
        If KbnNameInfoData.M_ZaiKbnNameInfo.Count > 0 Then
            ' DataTable.Select applies the filter and sorts ascending by KbnNameItemID, which is
            ' the column named by JunjoKbn. It returns base DataRow objects that are cast to the
            ' typed row array, and an ID with no rows yields an empty array.
            InputMatchKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(InputMatchKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            ZeiritsuMatchKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(ZeiritsuMatchKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            KazeiMatchKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(KazeiMatchKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            SeikyuMatchKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(SeikyuMatchKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            BumonKariKashiKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(BumonKariKashiKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            InputKariKashiKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(InputKariKashiKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            ZeiritsuKariKashiKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(ZeiritsuKariKashiKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            KazeiKariKashiKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(KazeiKariKashiKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            SeikyuKariKashiKbns = DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(SeikyuKariKashiKbnSelectStr, JunjoKbn), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

            '入力依頼マッチ区分
            For i As Integer = 0 To InputMatchKbns.Length - 1
                ' The display text is KbnNameItemName1 and the item value is KbnNameItemID.
                ' Items(i) refers to the item just added only while the combo started empty, so
                ' calling this method twice would write the values onto the earlier items.
                Me.cboInputMatchKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(InputMatchKbns(i).KbnNameItemName1))
                Me.cboInputMatchKbn.Items(i).Value = InputMatchKbns(i).KbnNameItemID
                ' Setting index 0 on every pass leaves the first item selected. For example, three
                ' rows give items 0 to 2 with item 0 selected, while zero rows add nothing and
                ' change no selection.
                Me.cboInputMatchKbn.SelectedIndex = 0
            Next

            '税率マッチ区分
            For i As Integer = 0 To ZeiritsuMatchKbns.Length - 1
                ' Tax-rate match combo, filled in the same way from KbnNameID 13.
                Me.cboZeiritsuMatchKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(ZeiritsuMatchKbns(i).KbnNameItemName1))
                Me.cboZeiritsuMatchKbn.Items(i).Value = ZeiritsuMatchKbns(i).KbnNameItemID
                Me.cboZeiritsuMatchKbn.SelectedIndex = 0
            Next
            '課税マッチ区分
            For i As Integer = 0 To KazeiMatchKbns.Length - 1
                ' Tax-category match combo, filled from KbnNameID 14.
                Me.cboKazeiMatchKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(KazeiMatchKbns(i).KbnNameItemName1))
                Me.cboKazeiMatchKbn.Items(i).Value = KazeiMatchKbns(i).KbnNameItemID
                Me.cboKazeiMatchKbn.SelectedIndex = 0
            Next
            '請求マッチ区分
            For i As Integer = 0 To SeikyuMatchKbns.Length - 1
                ' Invoice match combo, filled from KbnNameID 15.
                Me.cboSeikyuMatchKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(SeikyuMatchKbns(i).KbnNameItemName1))
                Me.cboSeikyuMatchKbn.Items(i).Value = SeikyuMatchKbns(i).KbnNameItemID
                Me.cboSeikyuMatchKbn.SelectedIndex = 0
            Next
            '部門借方/貸方区分
            For i As Integer = 0 To BumonKariKashiKbns.Length - 1
                ' Department debit/credit combo, filled from KbnNameID 16. LoadInit clears this
                ' default selection when both department and project management are off.
                Me.cboBumonKariKashiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(BumonKariKashiKbns(i).KbnNameItemName1))
                Me.cboBumonKariKashiKbn.Items(i).Value = BumonKariKashiKbns(i).KbnNameItemID
                Me.cboBumonKariKashiKbn.SelectedIndex = 0
            Next
            '入力借方／貸方区分
            For i As Integer = 0 To InputKariKashiKbns.Length - 1
                ' Input debit/credit combo, filled from KbnNameID 17. LoadInit clears its default
                ' when the tax inputs are disabled.
                Me.cboInputKariKashiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(InputKariKashiKbns(i).KbnNameItemName1))
                Me.cboInputKariKashiKbn.Items(i).Value = InputKariKashiKbns(i).KbnNameItemID
                Me.cboInputKariKashiKbn.SelectedIndex = 0
            Next

            '税率借方/貸方区分
            For i As Integer = 0 To ZeiritsuKariKashiKbns.Length - 1
                ' Tax-rate debit/credit combo, filled from KbnNameID 18.
                Me.cboZeiritsuKariKashiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(ZeiritsuKariKashiKbns(i).KbnNameItemName1))
                Me.cboZeiritsuKariKashiKbn.Items(i).Value = ZeiritsuKariKashiKbns(i).KbnNameItemID
                Me.cboZeiritsuKariKashiKbn.SelectedIndex = 0
            Next
            '課税借方/貸方区分
            For i As Integer = 0 To KazeiKariKashiKbns.Length - 1
                ' Tax-category debit/credit combo, filled from KbnNameID 19.
                Me.cboKazeiKariKashiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(KazeiKariKashiKbns(i).KbnNameItemName1))
                Me.cboKazeiKariKashiKbn.Items(i).Value = KazeiKariKashiKbns(i).KbnNameItemID
                Me.cboKazeiKariKashiKbn.SelectedIndex = 0
            Next
            '請求書借方/貸方区分
            For i As Integer = 0 To SeikyuKariKashiKbns.Length - 1
                ' Invoice debit/credit combo, filled from KbnNameID 20, the last value in the
                ' enum.
                Me.cboSeikyuKariKashiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(SeikyuKariKashiKbns(i).KbnNameItemName1))
                Me.cboSeikyuKariKashiKbn.Items(i).Value = SeikyuKariKashiKbns(i).KbnNameItemID
                Me.cboSeikyuKariKashiKbn.SelectedIndex = 0
            Next

        End If

    End Sub

#End Region

#Region "フォーカス移動時使用、Function制御処理"

    ''' <summary>
    ''' Function制御(SF2:案内前進、SF3:案内後退表示)
    ''' </summary>
    Protected Sub EnabledFunction_Guide()

        ' Does nothing when the function-key control is Nothing; DisabledFunction_Guide uses the
        ' same guard.
        If Not IsNothing(Me.uclBaseFunction) Then
            ' Labels SF2 and SF3 and enables them as a pair; DisabledFunction_Guide reverses both
            ' the text and the enabled state.
            Me.uclBaseFunction.SF2KeyText = "案内前進"

            Me.uclBaseFunction.SF2Enabled = True

            Me.uclBaseFunction.SF3KeyText = "案内後退"

            Me.uclBaseFunction.SF3Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Function制御(SF2:案内前進、SF3:案内後退非表示)
    ''' </summary>
    Protected Sub DisabledFunction_Guide()

        If Not IsNothing(Me.uclBaseFunction) Then

            ' Blanking the text as well as disabling the key removes the labels from the function
            ' bar.
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False

            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Finds the type of the currently focused control and clears that editor's modified or
    ''' use-check flags. The function-key handlers call it just before closing.
    ''' </summary>
    Protected Sub EvasionValid()

        Dim ActiveControlNumericEditor As New JalnorexNumericEditor
        Dim ActiveControlKamokuHojoIDTextEditor As New ZaiFwKamokuHojoIDTextEditor
        Dim ActiveControlBumonIDTextEditor As New ZaiFwBumonIDTextEditor
        Dim ActiveControlKamokuIDTextEditor As ZaiFwKamokuIDTextEditor
        Dim ActiveControlKazeiKbnTextEditor As New ZaiFwKazeiKbnTextEditor

        ' Only the first matching branch runs, in this order; when ActiveControl is none of these
        ' types, nothing changes.
        If TypeOf ActiveControl Is JalnorexNumericEditor Then
            ActiveControlNumericEditor = DirectCast(ActiveControl, JalnorexNumericEditor)
            ActiveControlNumericEditor.Modified = False

        ElseIf TypeOf ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
            ActiveControlKamokuHojoIDTextEditor = DirectCast(ActiveControl, ZaiFwKamokuHojoIDTextEditor)
            ' The combined account/sub-account editor has two separate check flags and two
            ' separate modified flags, and all four are cleared.
            ActiveControlKamokuHojoIDTextEditor.KamokuUseValid = False
            ActiveControlKamokuHojoIDTextEditor.HojoUseValid = False
            ActiveControlKamokuHojoIDTextEditor.KamokuModified = False
            ActiveControlKamokuHojoIDTextEditor.HojoModified = False

        ElseIf TypeOf ActiveControl Is ZaiFwBumonIDTextEditor Then
            ActiveControlBumonIDTextEditor = DirectCast(ActiveControl, ZaiFwBumonIDTextEditor)
            ActiveControlBumonIDTextEditor.UseValid = False

        ElseIf TypeOf ActiveControl Is ZaiFwKazeiKbnTextEditor Then
            ActiveControlKazeiKbnTextEditor = DirectCast(ActiveControl, ZaiFwKazeiKbnTextEditor)
            ActiveControlKazeiKbnTextEditor.UseValid = False

        ElseIf TypeOf ActiveControl Is ZaiFwKamokuIDTextEditor Then
            ' This variable is declared without New and is assigned only in this branch.
            ActiveControlKamokuIDTextEditor = DirectCast(ActiveControl, ZaiFwKamokuIDTextEditor)
            ActiveControlKamokuIDTextEditor.UseValid = False

        End If

    End Sub

#End Region

#Region "特例Itemの使用不可(設定済Itemの追加)"
    ''' <summary>
    ''' Rebuilds cmbTokurei from scratch. The list is a blank entry, then " :未設定", then one
    ''' "Renban:TokureiName" entry per special-case row, then "*:その他". Two rows with Renban 1 and 2
    ''' therefore give five items, with the row entries at indexes 2 and 3.
    ''' </summary>
    Public Sub SetCmbTokurei()
        'Itemの削除
        cmbTokurei.Items.Clear()

        '設定されていない場合
        cmbTokurei.Items.Add("")
        ' Together with the blank entry, this fixed item always occupies the first two indexes, so
        ' the row entries start at index 2.
        cmbTokurei.Items.Add(" :未設定")

        ' TokureiData must already be set; it is enumerated in table order with no sorting or
        ' filtering.
        For Each _TokureiRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In _
        TokureiData.M_ZaiInvoiceTokureiInfo
            ' Renban is turned into text and joined to the name with a colon, so the number before
            ' the colon identifies the row.
            cmbTokurei.Items.Add(_TokureiRow.Renban.ToString & ":" & _
                                 _TokureiRow.TokureiName)

        Next

        '他にもチェック処理
        cmbTokurei.Items.Add("*:その他")


    End Sub


#End Region

#End Region

End Class
