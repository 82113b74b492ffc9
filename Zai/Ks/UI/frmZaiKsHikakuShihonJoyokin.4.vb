' Shows a comparison page of other capital surplus for two periods: a surplus total, twelve
' appropriation items and the remaining carry-forward, each with a difference and a ratio between
' the two periods. When the page is selected, PageAfterSelect runs SetData. SetData pulls result
' data from the owning frmZaiKsInput form, picks the period codes kikbn1 and kikbn2 from the
' output style, fills the text boxes and ends with Calculate. Calculate derives each period's
' carry-forward as the surplus minus the item sum and stores it in fields. PageBeforeSelect checks
' those fields before GetData runs on leaving the page. The surplus totals stay in fields exactly
' as GetGokeiZandaka returns them, apart from the CutDecimal results shown in the text boxes.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ks.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiKsHikakuShihonJoyokin
    Inherits TreePageBase2

#Region "プロパティ"

    ''' <summary>
    ''' Shadows the base ParentForm with a typed view. TryCast yields Nothing when the owner is not
    ''' a frmZaiKsInput, and every member access on it in this page would then raise a
    ''' NullReferenceException. During Load that exception is caught and reported.
    ''' </summary>
    Public ReadOnly Property ParentForm() As frmZaiKsInput
        Get
            Return TryCast(MyBase.ParentForm, frmZaiKsInput)
        End Get
    End Property

#End Region

#Region "ページロード中の処理"

    ''' <summary>
    ''' ページロードイベント
    ''' </summary>		
    Private Sub frmZaiKsHikakuShihonJoyokin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The user context is cached in m_usercontext because SetData passes it to every
            ' KingakuValue call.
            m_usercontext = ParentForm.UserContext

            'Loop中
            Me.LoopAllControl(Me)
        Catch ex As Exception
            ' Any exception during loading, including a missing parent form, ends here and is
            ' shown in a message box instead of being propagated.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ページロード後の処理"

    ''' <summary>
    ''' ページが選択された後にする処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        'データをセットする
        SetData()
        '名称を設定する
        SetFunnction()
    End Sub

#End Region

#Region "ページが消える時の処理"
    ''' <summary>
    ''' 次のページに移る前にする処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        '入力エラーの場合@１９
        If Not Me.Validate Then Return True

        ' Blocks leaving the page when either period has a positive surplus but a derived
        ' carry-forward below zero. The four fields read here are the ones last written by
        ' Calculate, so this check relies on SetData having run when the page was selected.
        ' Example: a current surplus of 1,000 with items summing to 1,200 gives a carry-forward of
        ' -200, so the message is shown and True is returned.
        If (tokiShihonJoyokin > 0 OrElse zenkiShihonJoyokin > 0) AndAlso (tokiJikiKurikoshi < 0 OrElse zenkiJikiKurikoshi < 0) Then
            ' The message is looked up by ErrorMessageID with the carry-forward row's displayed
            ' name as its argument.
            UIUtil.ShowMessage(ParentForm.UserContext, ErrorMessageID,
                               "SonotaShihonJoyoName", Me.txtSonotaJikiKurikoshiName.Text, "", "", "", "")
            ' Focus moves to the first current-period item amount, the first field a user would
            ' change to raise the carry-forward.
            Me.txtSonotaTokiRiekiJunbiKingaku.Select()
            Return True
        End If

        'データを取得する
        GetData()
        ' This is the only path that returns False, and it is reached only after GetData has
        ' collected the page values.
        Return False
    End Function
#End Region

#Region "データをデータベースからグルーブに読み込む"

    ''' <summary>
    ''' データの読み込み
    ''' ***読み込まないとき、値を保留する***
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetData()
        ' These fields are reassigned from the parent form on every page selection. m_OutputStyle
        ' decides the period codes below, and m_RiekikinData is the source for every KingakuValue
        ' call.
        m_RiekikinData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunData
        m_RiekikinNameData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunNameData
        m_RiekikinNameGenponData = ParentForm.ZaiKessanshoRiekikinShobunNameGenponData
        m_OutputStyle = ParentForm.ResultData.ZaiOutputStyleData


        Try
            ' Both radio buttons share optZenkimatsu_CheckedChanged. Detaching it stops the
            ' Checked assignments below from running that handler. The Finally block reattaches it
            ' even if one of those assignments throws.
            RemoveHandler Me.optZenkimatsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged
            RemoveHandler Me.optZenkidogetsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged
            '期首月マスタ 期首月区分の値が2：４月始まりの場合
            If ParentForm.InputHolder.KessanKbn = 2 Then
                ' The prior-period choice is locked here: the panel is disabled and the
                ' period-start option is forced on, so SetZenkiShihonJoyokinKingaku takes its
                ' two-argument branch.
                Me.pnlZenkiKingaku.Enabled = False
                Me.optZenkidogetsu.Checked = True
            Else
                'それ以外
                Me.pnlZenkiKingaku.Enabled = True

                ' True turns on optZenkimatsu and False turns on optZenkidogetsu. That choice
                ' later decides which GetGokeiZandaka call SetZenkiShihonJoyokinKingaku makes.
                If ParentForm.InputHolder.ZenkiKingakuKbn Then
                    '期末金額を表示するラジオボタンがオンの場合は、その値をセット
                    Me.optZenkimatsu.Checked = True
                Else
                    '期首金額を表示するラジオボタンがオンの場合は、その値をセット	
                    Me.optZenkidogetsu.Checked = True
                End If

            End If
        Finally
            AddHandler Me.optZenkimatsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged
            AddHandler Me.optZenkidogetsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged
        End Try

        '比較表示形式データの値によって表示項目設定
        '***下の度-を表示しない時、M_ZaiOutputStyleRowのHikakuKessanTaishoNendoはつねに０***
        Select Case m_OutputStyle.M_ZaiOutputStyle(0).HikakuKessanTaishoNendo
            ' HikakuKessanTaishoNendo is compared as a string from the first style row. "0" and
            ' any unmatched value both give period codes 1 and 2. "1" shifts both codes by one, to
            ' 2 and 3, and relabels the columns. kikbn1 feeds the left amount column and kikbn2
            ' the right one.
            Case "0"
                '今期と前期
                kikbn1 = 1
                kikbn2 = 2
                Me.lblTokiKingaku.Text = Toki
                Me.lblZenkiKingaku.Text = Zenki
            Case "1"
                '前期と前前期
                kikbn1 = 2
                kikbn2 = 3
                Me.lblTokiKingaku.Text = Zenki
                Me.lblZenkiKingaku.Text = Zenzenki
            Case Else 'その他と当期
                kikbn1 = 1
                kikbn2 = 2
                Me.lblTokiKingaku.Text = Toki
                Me.lblZenkiKingaku.Text = Zenki
        End Select

        '//リクエスト#94525
        Me.txtSonotaShihonJoyokinName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaShihonJoyokin)
        ' The raw total is kept in tokiShihonJoyokin because Calculate and PageBeforeSelect both
        ' work from this field.
        tokiShihonJoyokin = ParentForm.GetGokeiZandaka("SonotaShihonJoyokin", kikbn1)
        ' The text box receives the CutDecimal result against its own MaxValue and MinValue, while
        ' the field keeps the unadjusted total.
        Me.txtSonotaTokiShihonJoyokinKingaku.DBValue = DecimalUtil.CutDecimal(tokiShihonJoyokin, txtSonotaTokiShihonJoyokinKingaku.MaxValue, txtSonotaTokiShihonJoyokinKingaku.MinValue)

        '//リクエスト#94525
        SetZenkiShihonJoyokinKingaku()

        ' The description row gets only a name and has no amounts or calculations.
        Me.txtSonotaBunshoNaiyo.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaBunshoNaiyo)

        Me.txtSonotaRiekiJunbiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbi)
        '当期情報
        Me.txtSonotaTokiRiekiJunbiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbi, m_RiekikinData, m_usercontext, kikbn1)
        '前期情報
        Me.txtSonotaZenkiRiekiJunbiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbi, m_RiekikinData, m_usercontext, kikbn2)

        ' Each item row follows the same pattern: the name comes from the page indexer, and the
        ' two amounts come from KingakuValue for kikbn1 and kikbn2 using m_RiekikinData and
        ' m_usercontext.
        Me.txtSonotaYakuinShoyoName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyo)
        Me.txtSonotaTokiYakuinShoyoKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyo, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiYakuinShoyoKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyo, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaNiniTsumitateName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitate)
        Me.txtSonotaTokiNiniTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitate, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiNiniTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitate, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaKaigaiToshiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshi)
        Me.txtSonotaTokiKaigaiToshiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshi, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiKaigaiToshiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshi, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaTokuShokyakuName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyaku)
        Me.txtSonotaTokiTokuShokyakuKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyaku, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiTokuShokyakuKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyaku, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaKoteiShisanName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisan)
        Me.txtSonotaTokiKoteiShisanKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisan, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiKoteiShisanKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisan, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaKaikaeShisanName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisan)
        Me.txtSonotaTokiKaikaeShisanKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisan, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiKaikaeShisanKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisan, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaAsshukuKanjoName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjo)
        Me.txtSonotaTokiAsshukuKanjoKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjo, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiAsshukuKanjoKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjo, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaHaitoJunbiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbi)
        Me.txtSonotaTokiHaitoJunbiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbi, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiHaitoJunbiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbi, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaTaishokuKyufuName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufu)
        Me.txtSonotaTokiTaishokuKyufuKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufu, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiTaishokuKyufuKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufu, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaBettoTsumitateName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitate)
        Me.txtSonotaTokiBettoTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitate, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiBettoTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitate, m_RiekikinData, m_usercontext, kikbn2)

        Me.txtSonotaSonotaNiniTsumitateName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitate)
        Me.txtSonotaTokiSonotaNiniTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitate, m_RiekikinData, m_usercontext, kikbn1)
        Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitate, m_RiekikinData, m_usercontext, kikbn2)

        ' The carry-forward row gets only its name here, because its amounts are derived in
        ' Calculate from the other rows.
        Me.txtSonotaJikiKurikoshiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaJikiKurikoshi)

        '計算
        Calculate()
    End Sub

    ''' <summary>
    ''' 相対式入力欄の値を計算する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Calculate()
        '//リクエスト#94525
        Me.txtSonotaShihonJoyokinSagaku.DBValue = CalcZenkihiZogengaku(tokiShihonJoyokin, zenkiShihonJoyokin)
        ' The surplus row uses the raw fields instead of a text box's CalculateValue, so its
        ' difference and ratio are based on the totals before CutDecimal.
        Me.txtSonotaShihonJoyokinZenkihi.DBValue = CalcZenkihi(tokiShihonJoyokin, zenkiShihonJoyokin)

        ' Every item row reads CalculateValue from its current and prior text boxes, so a
        ' recalculation reflects whatever those controls hold at that moment.
        Me.txtSonotaRiekiJunbiSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiRiekiJunbiKingaku.CalculateValue, Me.txtSonotaZenkiRiekiJunbiKingaku.CalculateValue)
        Me.txtSonotaRiekiJunbiZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiRiekiJunbiKingaku.CalculateValue, Me.txtSonotaZenkiRiekiJunbiKingaku.CalculateValue)

        Me.txtSonotaYakuinShoyoSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiYakuinShoyoKingaku.CalculateValue, Me.txtSonotaZenkiYakuinShoyoKingaku.CalculateValue)
        Me.txtSonotaYakuinShoyoZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiYakuinShoyoKingaku.CalculateValue, Me.txtSonotaZenkiYakuinShoyoKingaku.CalculateValue)

        Me.txtSonotaNiniTsumitateSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiNiniTsumitateKingaku.CalculateValue, Me.txtSonotaZenkiNiniTsumitateKingaku.CalculateValue)
        Me.txtSonotaNiniTsumitateZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiNiniTsumitateKingaku.CalculateValue, Me.txtSonotaZenkiNiniTsumitateKingaku.CalculateValue)

        Me.txtSonotaKaigaiToshiSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiKaigaiToshiKingaku.CalculateValue, Me.txtSonotaZenkiKaigaiToshiKingaku.CalculateValue)
        Me.txtSonotaKaigaiToshiZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiKaigaiToshiKingaku.CalculateValue, Me.txtSonotaZenkiKaigaiToshiKingaku.CalculateValue)

        Me.txtSonotaTokuShokyakuSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiTokuShokyakuKingaku.CalculateValue, Me.txtSonotaZenkiTokuShokyakuKingaku.CalculateValue)
        Me.txtSonotaTokuShokyakuZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiTokuShokyakuKingaku.CalculateValue, Me.txtSonotaZenkiTokuShokyakuKingaku.CalculateValue)

        Me.txtSonotaKoteiShisanSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiKoteiShisanKingaku.CalculateValue, Me.txtSonotaZenkiKoteiShisanKingaku.CalculateValue)
        Me.txtSonotaKoteiShisanZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiKoteiShisanKingaku.CalculateValue, Me.txtSonotaZenkiKoteiShisanKingaku.CalculateValue)

        Me.txtSonotaKaikaeShisanSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiKaikaeShisanKingaku.CalculateValue, Me.txtSonotaZenkiKaikaeShisanKingaku.CalculateValue)
        Me.txtSonotaKaikaeShisanZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiKaikaeShisanKingaku.CalculateValue, Me.txtSonotaZenkiKaikaeShisanKingaku.CalculateValue)

        Me.txtSonotaAsshukuKanjoSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiAsshukuKanjoKingaku.CalculateValue, Me.txtSonotaZenkiAsshukuKanjoKingaku.CalculateValue)
        Me.txtSonotaAsshukuKanjoZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiAsshukuKanjoKingaku.CalculateValue, Me.txtSonotaZenkiAsshukuKanjoKingaku.CalculateValue)

        Me.txtSonotaHaitoJunbiSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiHaitoJunbiKingaku.CalculateValue, Me.txtSonotaZenkiHaitoJunbiKingaku.CalculateValue)
        Me.txtSonotaHaitoJunbiZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiHaitoJunbiKingaku.CalculateValue, Me.txtSonotaZenkiHaitoJunbiKingaku.CalculateValue)

        Me.txtSonotaTaishokuKyufuSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiTaishokuKyufuKingaku.CalculateValue, Me.txtSonotaZenkiTaishokuKyufuKingaku.CalculateValue)
        Me.txtSonotaTaishokuKyufuZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiTaishokuKyufuKingaku.CalculateValue, Me.txtSonotaZenkiTaishokuKyufuKingaku.CalculateValue)

        Me.txtSonotaBettoTsumitateSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiBettoTsumitateKingaku.CalculateValue, Me.txtSonotaZenkiBettoTsumitateKingaku.CalculateValue)
        Me.txtSonotaBettoTsumitateZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiBettoTsumitateKingaku.CalculateValue, Me.txtSonotaZenkiBettoTsumitateKingaku.CalculateValue)

        Me.txtSonotaSonotaNiniTsumitateSagaku.DBValue = CalcZenkihiZogengaku(Me.txtSonotaTokiSonotaNiniTsumitateKingaku.CalculateValue, Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.CalculateValue)
        Me.txtSonotaSonotaNiniTsumitateZenkihi.DBValue = CalcZenkihi(Me.txtSonotaTokiSonotaNiniTsumitateKingaku.CalculateValue, Me.txtSonotaZenkiSonotaNiniTsumitateKingaku.CalculateValue)

        ' The current carry-forward is the surplus total minus the sum of the twelve current item
        ' amounts. Example: a surplus of 5,000 with items totalling 3,200 gives 1,800. Adding or
        ' removing an item row means changing this sum, the prior-period sum below and the item
        ' rows in SetData together.
        tokiJikiKurikoshi = tokiShihonJoyokin - (txtSonotaTokiRiekiJunbiKingaku.CalculateValue + _
                                                 txtSonotaTokiYakuinShoyoKingaku.CalculateValue + _
                                                 txtSonotaTokiNiniTsumitateKingaku.CalculateValue + _
                                                 txtSonotaTokiKaigaiToshiKingaku.CalculateValue + _
                                                 txtSonotaTokiTokuShokyakuKingaku.CalculateValue + _
                                                 txtSonotaTokiKoteiShisanKingaku.CalculateValue + _
                                                 txtSonotaTokiKaikaeShisanKingaku.CalculateValue + _
                                                 txtSonotaTokiAsshukuKanjoKingaku.CalculateValue + _
                                                 txtSonotaTokiHaitoJunbiKingaku.CalculateValue + _
                                                 txtSonotaTokiTaishokuKyufuKingaku.CalculateValue + _
                                                 txtSonotaTokiBettoTsumitateKingaku.CalculateValue + _
                                                 txtSonotaTokiSonotaNiniTsumitateKingaku.CalculateValue)

        ' Only the display is passed through CutDecimal. The field keeps the raw result for the
        ' check in PageBeforeSelect and for the difference and ratio at the end.
        Me.txtSonotaTokiJikiKurikoshiKingaku.DBValue = DecimalUtil.CutDecimal(tokiJikiKurikoshi, txtSonotaTokiJikiKurikoshiKingaku.MaxValue, txtSonotaTokiJikiKurikoshiKingaku.MinValue)

        ' The prior-period carry-forward mirrors the current one: zenkiShihonJoyokin minus the
        ' twelve prior item amounts.
        zenkiJikiKurikoshi = zenkiShihonJoyokin - (txtSonotaZenkiRiekiJunbiKingaku.CalculateValue + _
                                                    txtSonotaZenkiYakuinShoyoKingaku.CalculateValue + _
                                                    txtSonotaZenkiNiniTsumitateKingaku.CalculateValue + _
                                                    txtSonotaZenkiKaigaiToshiKingaku.CalculateValue + _
                                                    txtSonotaZenkiTokuShokyakuKingaku.CalculateValue + _
                                                    txtSonotaZenkiKoteiShisanKingaku.CalculateValue + _
                                                    txtSonotaZenkiKaikaeShisanKingaku.CalculateValue + _
                                                    txtSonotaZenkiAsshukuKanjoKingaku.CalculateValue + _
                                                    txtSonotaZenkiHaitoJunbiKingaku.CalculateValue + _
                                                    txtSonotaZenkiTaishokuKyufuKingaku.CalculateValue + _
                                                    txtSonotaZenkiBettoTsumitateKingaku.CalculateValue + _
                                                    txtSonotaZenkiSonotaNiniTsumitateKingaku.CalculateValue)

        Me.txtSonotaZenkiJikiKurikoshiKingaku.DBValue = DecimalUtil.CutDecimal(zenkiJikiKurikoshi, txtSonotaZenkiJikiKurikoshiKingaku.MaxValue, txtSonotaZenkiJikiKurikoshiKingaku.MinValue)

        ' The carry-forward difference and ratio use the raw derived fields, not the values shown
        ' in the text boxes.
        Me.txtSonotaJikiKurikoshiSagaku.DBValue = CalcZenkihiZogengaku(tokiJikiKurikoshi, zenkiJikiKurikoshi)
        Me.txtSonotaJikiKurikoshiZenkihi.DBValue = CalcZenkihi(tokiJikiKurikoshi, zenkiJikiKurikoshi)
    End Sub

    ''' <summary>
    ''' 増減額を計算
    ''' </summary>
    ''' <param name="tokiValue"></param>
    ''' <param name="zenkiValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcZenkihiZogengaku(ByVal tokiValue As Decimal, ByVal zenkiValue As Decimal) As Decimal
        ' The difference is current minus prior. Example: 500 and 800 give -300. The result is
        ' passed to CutDecimal with bounds of thirteen nines in each direction.
        Return DecimalUtil.CutDecimal(tokiValue - zenkiValue, 9999999999999D, -9999999999999D)
    End Function

    ''' <summary>
    ''' 増減比計算
    ''' </summary>
    ''' <param name="tokiValue"></param>
    ''' <param name="zenkiValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcZenkihi(ByVal tokiValue As Decimal, ByVal zenkiValue As Decimal) As Decimal
        ' A zero in either period makes the ratio 0, which also avoids dividing by zero when
        ' zenkiValue is 0.
        If tokiValue = 0 OrElse zenkiValue = 0 Then Return 0
        ' The ratio is expressed as a percentage of the prior value. Example: 150 over 120 gives
        ' 125, and -50 over 200 gives -25.
        Dim retVal As Decimal = ((tokiValue / zenkiValue) * 100)
        ' The bounds are checked before rounding, so 1,000,000 over 10 (10,000,000 percent)
        ' returns 9999.9 directly.
        If retVal > 9999.9D Then Return 9999.9D
        If retVal < -9999.9 Then Return -9999.9D
        ' Values inside the bounds go through Math.RoundDown with one decimal place.
        Return Math.RoundDown(retVal, 1)
    End Function

    ''' <summary>
    ''' #94525 [Request]比較キャッシュ・フロー形式 その他資本剰余金のレイアウト対応
    ''' 前期首資本準備金、その他資本剰余金の入力欄
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetZenkiShihonJoyokinKingaku()
        'REQ-1317
        Dim zenkiShihonJoyokinControl = txtSonotaZenkiShihonJoyokinKingaku
        ' This depends on the radio state set earlier in SetData and on kikbn2 from the Select
        ' Case, so the call in SetData has to stay after both.
        If Me.optZenkidogetsu.Checked Then
            zenkiShihonJoyokin = ParentForm.GetGokeiZandaka("SonotaShihonJoyokin", kikbn2)
        Else
            ' The optZenkimatsu branch passes an extra argument of 13 to GetGokeiZandaka. The
            ' optZenkidogetsu branch uses the two-argument form.
            zenkiShihonJoyokin = ParentForm.GetGokeiZandaka("SonotaShihonJoyokin", kikbn2, 13)
        End If
        ' As with the current total, the field keeps the raw value for Calculate and
        ' PageBeforeSelect, and the control shows the CutDecimal result.
        zenkiShihonJoyokinControl.DBValue = DecimalUtil.CutDecimal(zenkiShihonJoyokin, zenkiShihonJoyokinControl.MaxValue, zenkiShihonJoyokinControl.MinValue)
    End Sub

#End Region

End Class
