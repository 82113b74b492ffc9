' Copies the screen's edits into two in-memory data sets, resets item names to their defaults, and
' recalculates whenever an editable numeric editor is validated. GetData writes each item's name
' through the default NameValue property, and its Toki and Zenki amounts through KingakuValue
' using the period codes kikbn1 and kikbn2. Both setters update the single row that matches, or
' else append a new row stamped with the user's JimushoID and NaibuID. The shared members
' (KingakuValue, GetRiekikinShobunRow, CalcSonotaJikiKurikoshiKin) take the data set and user
' context as arguments, so they can run without a form instance. NameValue and GenponNameValue
' work on the form's own m_RiekikinNameData and m_usercontext fields. CalcSonotaJikiKurikoshiKin
' derives a remainder by subtracting twelve stored amounts from a figure the caller supplies.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Config
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win
Imports Infragistics2.Win.UltraWinTree

Partial Public Class frmZaiKsHikakuShihonJoyokin
    Inherits TreePageBase2

#Region " Private Methods"
#Region "グリッドの更新（スーパークラスから呼ばれる）"

    ''' <summary>
    ''' グリッドの書き戻し
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()

        '前期末
        ParentForm.InputHolder.ZenkiKingakuKbn = DirectCast(optZenkimatsu, Windows.Forms.RadioButton).Checked

        '6001
        NameValue(Data.ZaiKsConst.RiekiKomokuName.其他資本剰余金_名称_第6欄の名称_) = txtSonotaShihonJoyokinName.DBValue
        ' Name-only items are written through the default property; they have no amount rows.
        NameValue(Data.ZaiKsConst.RiekiKomokuName.其他_文書内容_その他_) = txtSonotaBunshoNaiyo.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.其他剰余金_名称_第7欄の名称_) = txtSonotaRiekiJunbiName.DBValue
        ' Each item from here on writes a name plus two amounts, one per period code. The first
        ' write for an item and period appends a row; after that exactly one row matches, so
        ' calling GetData again updates it instead of adding another.
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.其他剰余金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiRiekiJunbiKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.其他剰余金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiRiekiJunbiKingaku.DBValue
        ' The same name, Toki and Zenki pattern repeats for every item that
        ' CalcSonotaJikiKurikoshiKin sums.
        NameValue(Data.ZaiKsConst.RiekiKomokuName.役員賞与金_名称_第7欄の名称_) = txtSonotaYakuinShoyoName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.役員賞与金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiYakuinShoyoKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.役員賞与金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiYakuinShoyoKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.積立金_二_名称_第7欄の名称_) = txtSonotaNiniTsumitateName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.積立金_二_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiNiniTsumitateKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.積立金_二_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiNiniTsumitateKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.海外投資等損失準備金_名称_第7欄の名称_) = txtSonotaKaigaiToshiName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.海外投資等損失準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiKaigaiToshiKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.海外投資等損失準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiKaigaiToshiKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.特定災害防止準備金_名称_第7欄の名称_) = txtSonotaTokuShokyakuName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.特定災害防止準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiTokuShokyakuKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.特定災害防止準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiTokuShokyakuKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.減価償却資産の取得価額に充てた圧縮額_名称_第7欄の名称_) = txtSonotaKoteiShisanName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.減価償却資産の取得価額に充てた圧縮額_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiKoteiShisanKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.減価償却資産の取得価額に充てた圧縮額_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiKoteiShisanKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.改正税法による特別償却準備金_名称_第7欄の名称_) = txtSonotaKaikaeShisanName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.改正税法による特別償却準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiKaikaeShisanKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.改正税法による特別償却準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiKaikaeShisanKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.圧縮記帳積立金_名称_第7欄の名称_) = txtSonotaAsshukuKanjoName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.圧縮記帳積立金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiAsshukuKanjoKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.圧縮記帳積立金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiAsshukuKanjoKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.配当準備金_名称_第7欄の名称_) = txtSonotaHaitoJunbiName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.配当準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiHaitoJunbiKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.配当準備金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiHaitoJunbiKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.退職給付信託設定に伴う税額_名称_第7欄の名称_) = txtSonotaTaishokuKyufuName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.退職給付信託設定に伴う税額_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiTaishokuKyufuKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.退職給付信託設定に伴う税額_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiTaishokuKyufuKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.別途積立金_名称_第7欄の名称_) = txtSonotaBettoTsumitateName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.別途積立金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiBettoTsumitateKingaku.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.別途積立金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiBettoTsumitateKingaku.DBValue
        NameValue(Data.ZaiKsConst.RiekiKomokuName.その他の積立金_名称_第7欄の名称_) = txtSonotaSonotaNiniTsumitateName.DBValue
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.その他の積立金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn1) = txtSonotaTokiSonotaNiniTsumitateKingaku.DBValue
        ' This is the last of the twelve amount items added up in CalcSonotaJikiKurikoshiKin; keep
        ' this list and that sum in step when items are added or removed.
        KingakuValue(Data.ZaiKsConst.RiekiKomokuName.その他の積立金_名称_第7欄の名称_, m_RiekikinData, m_usercontext, kikbn2) = txtSonotaZenkiSonotaNiniTsumitateKingaku.DBValue

        '8000
        NameValue(Data.ZaiKsConst.RiekiKomokuName.翌期繰越_積立金_名称_第8欄の名称_) = txtSonotaJikiKurikoshiName.DBValue

    End Sub

    ''' <summary>
    ''' ファンクションキーの制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunnction()

        ' Only F6, F9, F10, F12 and shift-F12 get captions here. F6, F9, F10 and F12 are enabled,
        ' while F5, F7 and F8 are blanked and disabled.
        With FunctionControler

            .F5KeyText = ""
            .F5Enabled = False
            .F6KeyText = "項目初期"
            .F6Enabled = True
            .F7KeyText = ""
            .F7Enabled = False
            .F8KeyText = ""
            .F8Enabled = False
            .F9KeyText = "出力指示"
            .F9Enabled = True
            .F10KeyText = "確認へ"
            .F10Enabled = True
            .F12KeyText = "終了"
            .F12Enabled = True
            .SF5KeyText = String.Empty
            .SF6KeyText = String.Empty
            .SF7KeyText = String.Empty
            .SF12KeyText = "全終了"

        End With

    End Sub

    ''' <summary>
    ''' F6キーで項目初期
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsHikakuShihonJoyokin_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The handler runs on the key event itself, so it checks the enabled flag set in
            ' SetFunnction before doing anything.
            If FunctionControler.F6Enabled = False Then
                Return
            End If
            ' Only a No answer cancels; any other result goes on to overwrite the names.
            If UIUtil.ShowMessage(ParentForm.UserContext, "Zai_Con_BackDefaultKomokuName", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                Return
            End If


            ' Only names are reset; amounts are left as entered. GenponNameValue gives
            ' String.Empty when zero or several default rows match, so such a field is cleared.
            ' The values only reach the text boxes here; the data set changes when GetData next
            ' runs.
            txtSonotaShihonJoyokinName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.其他資本剰余金_名称_第6欄の名称_)
            txtSonotaBunshoNaiyo.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.其他_文書内容_その他_)
            txtSonotaRiekiJunbiName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.其他剰余金_名称_第7欄の名称_)
            txtSonotaYakuinShoyoName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.役員賞与金_名称_第7欄の名称_)
            txtSonotaNiniTsumitateName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.積立金_二_名称_第7欄の名称_)
            txtSonotaKaigaiToshiName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.海外投資等損失準備金_名称_第7欄の名称_)
            txtSonotaTokuShokyakuName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.特定災害防止準備金_名称_第7欄の名称_)
            txtSonotaKoteiShisanName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.減価償却資産の取得価額に充てた圧縮額_名称_第7欄の名称_)
            txtSonotaKaikaeShisanName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.改正税法による特別償却準備金_名称_第7欄の名称_)
            txtSonotaAsshukuKanjoName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.圧縮記帳積立金_名称_第7欄の名称_)
            txtSonotaHaitoJunbiName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.配当準備金_名称_第7欄の名称_)
            txtSonotaTaishokuKyufuName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.退職給付信託設定に伴う税額_名称_第7欄の名称_)
            txtSonotaBettoTsumitateName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.別途積立金_名称_第7欄の名称_)
            txtSonotaSonotaNiniTsumitateName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.その他の積立金_名称_第7欄の名称_)
            txtSonotaJikiKurikoshiName.DBValue = GenponNameValue(Data.ZaiKsConst.RiekiKomokuName.翌期繰越_積立金_名称_第8欄の名称_)

        Catch ex As Exception
            ' If an exception occurs part way through the assignments, the fields already assigned
            ' keep their new values.
            UIUtil.ShowErrorMessage("項目初期の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタンが押されたときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' 最後のノードだった場合、フォームを閉じる
            If IsLastNode Then
                ' The Return is needed so MoveNext is not called after the parent form has been
                ' closed.
                DirectCast(ParentForm, Form).Close()
                Return
            End If
            ' When this page is not the last node, the button advances to the next node without
            ' closing anything.
            MoveNext() ' 次のノードへ移動

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前期の金額のチェック状態が変更されたときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optZenkimatsu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' This is the same flag assignment GetData makes. It is stored before the
            ' previous-period refresh and the recalculation run.
            ParentForm.InputHolder.ZenkiKingakuKbn = DirectCast(optZenkimatsu, Windows.Forms.RadioButton).Checked
            SetZenkiShihonJoyokinKingaku()

            '再計算
            Calculate()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("前期の金額のチェック状態が変更されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 画面に存在する数値エディタを列挙し、Validatedイベントにイベントハンドラーを追加します。
    ''' </summary>
    ''' <param name="c">ForEachを宣言するコントロール</param>
    ''' <remarks></remarks>
    Private Sub LoopAllControl(ByVal c As Control)
        ' Walks the control tree recursively and attaches Control_Validated to every
        ' JalnorexNumericEditor it reaches. Each call adds handlers again, so running it twice on
        ' the same tree makes every validation call Calculate twice.
        For Each cc As Control In c.Controls
            Select Case True
                Case TypeOf cc Is JalnorexNumericEditor
                    AddHandler cc.Validated, AddressOf Control_Validated
            End Select
            If c.Controls.Count > 0 Then
                LoopAllControl(cc)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs after a numeric editor passes validation and triggers a full recalculation.
    ''' </summary>
    Private Sub Control_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TypeOf sender Is JalnorexNumericEditor Then
            ' Read-only editors are skipped, so only editable editors trigger a recalculation.
            If DirectCast(sender, JalnorexNumericEditor).ReadOnly Then
                Exit Sub
            End If
            Calculate()
        End If
    End Sub

#End Region

#End Region

#Region "計数計算"

    ''' <summary>
    ''' Moves focus to the Toki amount editor of the 其他剰余金 item.
    ''' </summary>
    Friend Sub SetFocus_txtSonotaRiekiJunbiKingaku()
        txtSonotaTokiRiekiJunbiKingaku.Select()
    End Sub

    ''' <summary>
    ''' Returns 0 when the data set is Nothing or its amount table has no rows. Otherwise it returns
    ''' sonotaShihonJoyokin minus the sum of twelve items for period kiKbn, each passed through
    ''' NullReplace.NDec. For example, a given figure of 1,000 with items totalling 700 returns 300.
    ''' The method is shared, so it can be called with data that does not belong to this form.
    ''' </summary>
    Friend Shared Function CalcSonotaJikiKurikoshiKin(ByVal riekikinShobunData As ZaiKessanshoRiekikinShobunData, _
       ByVal usercontext As UserContextData, _
       ByVal sonotaShihonJoyokin As Decimal, _
       ByVal kiKbn As Integer) As Decimal

        ' Stays 0 for the empty-input case checked below.
        Dim retShoyo As Decimal = 0

        If riekikinShobunData IsNot Nothing AndAlso riekikinShobunData.M_ZaiKessanshoRiekikinShobun.Count > 0 Then

            Dim row As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = riekikinShobunData.M_ZaiKessanshoRiekikinShobun(0)
            Dim sonota As Decimal = 0

            '※翌期繰越以外の項目

            'その他 任意の積立金 
            sonota = NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.其他剰余金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.役員賞与金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.積立金_二_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.海外投資等損失準備金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.特定災害防止準備金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.減価償却資産の取得価額に充てた圧縮額_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.改正税法による特別償却準備金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.圧縮記帳積立金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.配当準備金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.退職給付信託設定に伴う税額_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.別途積立金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn)) + _
                NullReplace.NDec(KingakuValue(Data.ZaiKsConst.RiekiKomokuName.その他の積立金_名称_第7欄の名称_, riekikinShobunData, usercontext, kiKbn))

            ' The result is negative when the items exceed the given figure; for example, 500
            ' minus 800 gives -300.
            retShoyo = sonotaShihonJoyokin - sonota

            row = Nothing
        End If

        Return retShoyo
    End Function

    ''' <summary>
    ''' Shared, untyped indexed property over the amount table, keyed by item and period code. The
    ''' getter returns NKingaku only when exactly one row matches, and DBNull.Value when none or
    ''' several match. The setter updates a single match, or else appends a row.
    ''' </summary>
    Friend Shared Property KingakuValue(ByVal komoku As Data.ZaiKsConst.RiekiKomokuName, ByVal RiekikinShobunData As ZaiKessanshoRiekikinShobunData, _
ByVal usercontext As UserContextData, ByVal kikbn As Integer)
        Get
            Dim rows() As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = _
            GetRiekikinShobunRow(komoku, RiekikinShobunData, kikbn)

            If rows.Length = 1 Then
                Return rows(0).NKingaku
            Else
                Return DBNull.Value
            End If

        End Get

        Set(ByVal Value)

            Dim rows() As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = _
            GetRiekikinShobunRow(komoku, RiekikinShobunData, kikbn)

            If rows.Length = 1 Then
                ' The value is stored as passed, including DBNull from an empty editor.
                rows(0).NKingaku = Value
            Else
                ' A row is also appended when several rows already match, because only an exact
                ' single match is updated.
                Dim row As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = _
                RiekikinShobunData.M_ZaiKessanshoRiekikinShobun.NewM_ZaiKessanshoRiekikinShobunRow()
                ' The new row's owner IDs come from the usercontext argument, not from the form's
                ' field.
                row.NJimushoID = usercontext.JimushoID
                row.NNaibuID = usercontext.Komonsaki.NaibuID
                ' KiKbn is stored as text because GetRiekikinShobunRow compares it as a quoted
                ' string value.
                row.NKiKbn = kikbn.ToString
                row.NKomokuID = CInt(komoku)
                row.NKingaku = Value
                RiekikinShobunData.M_ZaiKessanshoRiekikinShobun.Rows.Add(row)
            End If

        End Set

    End Property

    ''' <summary>
    ''' Default property, so Me(komoku) reads or writes an item's name. The getter returns
    ''' NHikakuColumnName for a single matching row and String.Empty otherwise. Unlike KingakuValue,
    ''' it has no period code and always uses the form's m_RiekikinNameData and m_usercontext.
    ''' </summary>
    Default Friend Property NameValue(ByVal komoku As Data.ZaiKsConst.RiekiKomokuName)
        Get
            Dim rows() As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = _
            GetRiekikinShobunNameRow(komoku)

            If rows.Length = 1 Then
                Return rows(0).NHikakuColumnName
            Else
                Return String.Empty
            End If

        End Get

        Set(ByVal Value)

            Dim rows() As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = _
            GetRiekikinShobunNameRow(komoku)

            If rows.Length = 1 Then
                rows(0).NHikakuColumnName = Value
            Else
                Dim row As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = _
                m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.NewM_ZaiKessanshoRiekikinShobunNameRow()
                row.NJimushoID = m_usercontext.JimushoID
                row.NNaibuID = m_usercontext.Komonsaki.NaibuID
                row.NKomokuID = CInt(komoku)
                row.NHikakuColumnName = Value
                ' Names created from the screen are appended with NHikakuColumnNameKbn set to
                ' False.
                row.NHikakuColumnNameKbn = False
                m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Rows.Add(row)
            End If

        End Set
    End Property


    ''' <summary>
    ''' Read-only default-name lookup used by the F6 reset. It follows the same
    ''' single-match-or-String.Empty rule as NameValue, over rows from
    ''' GetRiekikinShobunNameGenponRow.
    ''' </summary>
    Private ReadOnly Property GenponNameValue(ByVal komoku As Data.ZaiKsConst.RiekiKomokuName)
        Get
            Dim rows() As ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow = _
            GetRiekikinShobunNameGenponRow(komoku)

            If rows.Length = 1 Then
                Return rows(0).NHikakuColumnName
            Else
                Return String.Empty
            End If

        End Get

    End Property

    Friend Shared Function GetRiekikinShobunRow(ByVal komoku As Data.ZaiKsConst.RiekiKomokuName, _
        ByVal RiekikinShobunData As ZaiKessanshoRiekikinShobunData, ByVal kikbn As Integer) _
        As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow()

        ' Builds a filter such as KomokuID=15 and KiKbn='2' for an item whose integer value is 15
        ' in period 2. The cast to the typed row array works because typed tables produce arrays
        ' of their own row type from Select.
        Return CType(RiekikinShobunData.M_ZaiKessanshoRiekikinShobun.Select( _
                    String.Format("KomokuID={0} and KiKbn='{1}'", CInt(komoku), kikbn)),  _
                    ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow())
    End Function

    Private Function GetRiekikinShobunNameRow(ByVal komoku As Data.ZaiKsConst.RiekiKomokuName) _
          As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow()

        ' Name rows are filtered by item alone, so there is one name per item shared by both
        ' periods.
        Return CType(m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Select( _
                    String.Format("KomokuID={0}", CInt(komoku))),  _
                    ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow())
    End Function
#End Region

End Class
