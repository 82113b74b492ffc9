' Part of an input form class that decides which function keys are active, maintains a balance
' guide window, copies slip rows between two data row types, and keeps the Kari and Kashi account,
' sub-account, department and tax-rate fields in step. Key state comes from the selection in
' GetsujiSelector1, the rows in C_ZaiFurikaeInfo, the input mode, the current row and licence
' flags. The guide window lives in m_zandakaGuide and its data in m_zandakaPopupData;
' InitZandakaGuide must fill that data before ReCalcZandaPopup feeds it back in, and both finish
' in ReBindZandakaGuide. The Kamoku refresh methods call SetEnabledKariHojoAndBumon or
' SetEnabledKashiHojoAndBumon, which may call the matching Hojo refresh, so the account-level
' tax-rate label coloring is applied last. SetShohizeiTabStopKbn and ClearShohizeiTabStopKbn share
' four tabStop flags, and only the clear method resets them.
Option Strict Off

#Region "Imports"

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DS
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Imports Jalnorex.Ixvorio.Zai.Sw
Imports Jalnorex.Ixvorio.Zai.Sw.Data

#End Region

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "#6 FunctionKey基底クラス"

#Region "#6-1 FunctionKeyのセット 基底クラスからのOverride"

    ''' <summary>
    ''' 初期時に呼ばれる、FunctionKey初期処理
    ''' </summary>
    ''' <remarks>基本的に子画面ではOverrideは不要。</remarks>
    Private Shadows Sub InitFunctionKey()

        ''データなし
        If GetsujiSelector1.GetSelectedCount = 0 Then

            ' With nothing selected in GetsujiSelector1 these keys start cleared, but the blocks
            ' below run in order and can still set F5 and SF3 again. The final state of a key is
            ' whatever the last block that touches it decides.
            Me.ClearFunction(FunctionType.F5Key)
            Me.ClearFunction(FunctionType.F6Key)
            Me.ClearFunction(FunctionType.F10Key)
            Me.ClearFunction(FunctionType.F11Key)
            Me.ClearFunction(FunctionType.SF2Key)
            Me.ClearFunction(FunctionType.SF3Key)
        Else

            ' Keys are switched on with SetFunction and off with ClearFunction. Passing
            ' String.Empty as the caption is the form used throughout, except for F5 and SF2
            ' further down.
            Me.SetFunction(FunctionType.F10Key, String.Empty)
            Me.SetFunction(FunctionType.F11Key, String.Empty)
            ' F6 follows IsSelectedNoKakuteiTsuki here, but the JishoInyoKbn block near the end
            ' clears it again whenever that flag is on.
            If Me.IsSelectedNoKakuteiTsuki Then
                Me.SetFunction(FunctionType.F6Key, String.Empty)
            Else
                Me.ClearFunction(FunctionType.F6Key)
            End If
        End If

        '振替情報なし
        If FurikaeData.C_ZaiFurikaeInfo.Count = 0 Then
            ' No rows in C_ZaiFurikaeInfo clears F5 even if the first block left it set. F8, F9
            ' and SF3 are cleared along with it.
            Me.ClearFunction(FunctionType.F5Key)
            Me.ClearFunction(FunctionType.F8Key)
            Me.ClearFunction(FunctionType.F9Key)
            Me.ClearFunction(FunctionType.SF3Key)
        Else
            Me.SetFunction(FunctionType.F8Key, String.Empty)
            Me.SetFunction(FunctionType.F9Key, String.Empty)

            ' SF3 needs all four conditions together: ShiwakeJishoKbn on the first M_ZaiBasicInfo
            ' row, main input mode, JishoInyoKbn off, and IsDeleteFurikaeDenpyo false. Only row 0
            ' is read, so M_ZaiBasicInfo must hold at least one row.
            If BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn AndAlso
                Me.MainInputKbn AndAlso
                Not Me.JishoInyoKbn AndAlso
                Not IsDeleteFurikaeDenpyo() Then
                Me.SetFunction(FunctionType.SF3Key, String.Empty)
            Else
                Me.ClearFunction(FunctionType.SF3Key)
            End If
            If Not IsSelectedNoKakuteiTsuki() Then
                Me.ClearFunction(FunctionType.F5Key)
            Else
                ' In Add mode F5 is always cleared. In every other mode its caption depends on the
                ' DeleteKbn of the current row.
                Select Case Me.CurrentInputAreaMode
                    Case InputAreaMode.Add
                        Me.ClearFunction(FunctionType.F5Key)
                    Case Else
                        '削除された資金振替を表す
                        If CurrentShiwakeRow IsNot Nothing AndAlso CurrentShiwakeRow.DeleteKbn Then
                            ' A deleted row gets the F5KeyDispRecovery caption and a live row an
                            ' empty one. When CurrentShiwakeRow is Nothing neither branch runs,
                            ' and F5 keeps the state the earlier blocks gave it.
                            Me.SetFunction(FunctionType.F5Key, F5KeyDispRecovery)
                        ElseIf CurrentShiwakeRow IsNot Nothing AndAlso CurrentShiwakeRow.DeleteKbn = False Then
                            Me.SetFunction(FunctionType.F5Key, String.Empty)
                        End If
                End Select
            End If
        End If

        '2020/06/19 ADD ↓
        'コピーボタンを押下後にコントロール参照エリアから戻った場合_S5.3.FD-435
        If Me.CurrentInputAreaMode = InputAreaMode.Reference OrElse Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            ' In Reference or Disabled mode F7 is cleared unless uclTekiyo has focus; in that case
            ' F7 is left as it was. This covers the return from the reference area after the copy
            ' button.
            If Not Me.ActiveControl Is Me.uclTekiyo Then
                Me.ClearFunction(FunctionType.F7Key)
            End If
        Else
            ' In all other modes F7 is on only when main input mode is set and uclTekiyo is the
            ' active control.
            If MainInputKbn AndAlso Me.ActiveControl Is Me.uclTekiyo Then
                Me.SetFunction(FunctionType.F7Key, String.Empty)
            Else
                Me.ClearFunction(FunctionType.F7Key)
            End If
        End If
        '2020/06/19 ADD ↑

        '14.仕訳引用区分の設定
        If IsUseShiwakeJisho() AndAlso Not JishoInyoKbn Then
            ' SF2 has three outcomes. It gets an empty caption when IsUseShiwakeJisho is true and
            ' JishoInyoKbn is off. It gets the literal caption when JishoInyoKbn is on and the
            ' VerR07 option licence holds. Otherwise it is cleared, for example when JishoInyoKbn
            ' is on without that licence.
            Me.SetFunction(FunctionType.SF2Key, String.Empty)
        ElseIf JishoInyoKbn AndAlso IsOptionLicence("VerR07") Then
            Me.SetFunction(FunctionType.SF2Key, "引用スキップ")
        Else
            Me.ClearFunction(FunctionType.SF2Key)
        End If

        '仕訳引用時は削除・戻し（伝票削除）、行削除
        If JishoInyoKbn Then
            ' This runs after all of the F5 and F6 logic above. While JishoInyoKbn is on, both
            ' keys end cleared whatever the earlier blocks chose.
            Me.ClearFunction(FunctionType.F5Key)
            Me.ClearFunction(FunctionType.F6Key)
        End If

        '2019/02/26 Vx.x ADD→
        'SF4 再処理（Ver27～）
        If Me.HasOptionLicenceVer27 Then
            ' SF4 depends only on HasOptionLicenceVer27, not on selection, stored rows or input
            ' mode.
            Me.SetFunction(FunctionType.SF4Key, String.Empty)
        Else
            Me.ClearFunction(FunctionType.SF4Key)
        End If
        '2019/02/26 Vx.x ADD←

    End Sub

#End Region

#End Region

#Region "#7 画面個別処理"

#Region "#7-6 残高ガイドの業務ロジック"

    ''' <summary>
    ''' 残高ガイドの初期化
    ''' </summary>
    ''' <param name="isShiwakeReCalc"></param>
    ''' <remarks>仕訳引用などで全仕訳の再計算を行った場合、対象先仕訳残高の再計算も必要になり非常に処理負荷が大きくなるので
    ''' 再計算のロジックを行わない場合の条件を追加</remarks>
    Private Sub InitZandakaGuide(ByVal isShiwakeReCalc As Boolean)

        '残高ガイド
        '「メイン」モード｛又は「サブ」モード」で、
        '「残高表示区分」が「表示する」｛かつ「新規データ以外｝で、
        If (Me.MainInputKbn OrElse Me.SubInputKbn) AndAlso
            Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn AndAlso Me.ZandakaPopupData.M_ZaiZandakaPopup.Rows.Count <> 0 Then

            '残高ガイド未表示の場合
            Dim isFirstTime As Boolean = False

            ' The guide window is created on demand and kept in m_zandakaGuide across calls.
            ' isFirstTime records whether this call created it, so DisplayGuide runs once and
            ' later calls only update the window.
            If m_zandakaGuide Is Nothing Then
                isFirstTime = True

                '残高ガイドのインスタンス生成
                m_zandakaGuide = New frmZaiFwZandakaGuide
            End If

            ' ParentForm is reassigned on every qualifying call, not only when the window is
            ' created.
            m_zandakaGuide.ParentForm = Me

            '2017/02/09　Ver17.4 ADD　→
            '他社画面パクリ
            '期間の変換
            Dim intToTsukisu As Integer
            ' Both branches below call the ZaiSwZandakaPopupLogicGW gateway and replace
            ' m_zandakaPopupData with the result. When isShiwakeReCalc is true, GetZandakaInfo
            ' also receives the slip data (TannitsuInfoDs), the selector end date and the two tax
            ' IDs. Otherwise GetZandakaInfoNotCalc works from the existing ZandakaPopupData and
            ' the master data only.
            intToTsukisu = Me.ToTsukisu
            ' ToTsukisu values above 13 are reduced by 13, so 15 becomes 2, while 13 or less
            ' passes through unchanged. Only the reduced value reaches the gateway.
            If Me.ToTsukisu > 13 Then
                intToTsukisu = Me.ToTsukisu - 13
            End If
            '2017/02/09　Ver17.4 ADD　←

            If isShiwakeReCalc Then

                '2017/02/09　Ver17.4 UPDATE　→
                '          変数:Me.ToTsukisu　⇒　intToTsukisu
                m_zandakaPopupData = New ZaiSwZandakaPopupLogicGW().GetZandakaInfo(UserContext, GetGetsujiSelectorToDate, ShiwakeInterfaceData.TannitsuInfoDs, BasicInfoData, KomonsakiInfoData, KomonsakiEarlyShohizeiInfo, ZandakaPopupData, KanjoKamoku, HojoKamoku,
                                                                             Me.KiKbnEx, intToTsukisu, Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID)
                '2017/02/09　Ver17.4 UPDATE　←

            Else

                '2017/02/09　Ver17.4 UPDATE　→
                '          変数:Me.ToTsukisu　⇒　intToTsukisu
                m_zandakaPopupData = New ZaiSwZandakaPopupLogicGW().GetZandakaInfoNotCalc(UserContext, intToTsukisu, Me.KiKbnEx,
                                           BasicInfoData, ZandakaPopupData, KanjoKamoku, HojoKamoku)
                '2017/02/09　Ver17.4 UPDATE　←

            End If

            ' 一番古い残高データまで取得
            ReBindZandakaGuide()

            '残高ガイド表示
            If isFirstTime Then
                ' The window is shown only on the call that created it. On later calls,
                ' ReBindZandakaGuide has already pushed the new data through UpdateGuide.
                m_zandakaGuide.DisplayGuide()
            End If
        Else
            '残高ガイドの削除
            If Not m_zandakaGuide Is Nothing Then
                ' Reached when neither input mode is set, ZandakaDispKbn is off, or
                ' M_ZaiZandakaPopup has no rows. An existing window is removed and the field reset
                ' to Nothing, so the next qualifying call creates and displays a new one.
                m_zandakaGuide.DeleteGuide()
            End If
            m_zandakaGuide = Nothing
        End If

    End Sub

    ''' <summary>
    ''' 残高ガイドの再計算
    ''' </summary>
    ''' <param name="beforeTannitsuRow">単一画面入力データの変更前データ</param>
    ''' <param name="afterTannitsuRow">単一画面入力データの変更後データ</param>
    ''' <remarks></remarks>
    Private Sub ReCalcZandaPopup(ByVal beforeTannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal afterTannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        ' Nothing is recalculated unless main or sub input mode is set and ZandakaDispKbn is on.
        ' The existing m_zandakaPopupData is passed into ZandakaCalc, so this relies on
        ' InitZandakaGuide having filled that field first.
        If Me.MainInputKbn OrElse Me.SubInputKbn Then

            '「残高ガイド表示区分」がON以外の場合、中止
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn Then

                ' The calc input bundles KomonsakiInfoData, KazeiKbnData, BasicInfoData and
                ' ZeiritsuData with the row before and after the edit. CShiwakeDs is set to
                ' Nothing explicitly and ShoriKbn is set to 1.
                Dim zandakaCalcData As New ZaiSwZandakaCalcData
                zandakaCalcData.ZeigakuShiwakeBunriData = New ZaiFw2ZeigakuShiwakeBunriInputData
                'Ver11.1.3.4 null値の設定
                zandakaCalcData.ZeigakuShiwakeBunriData.CShiwakeDs = Nothing
                zandakaCalcData.ZeigakuShiwakeBunriData.CmmKomonsakiDs = Me.KomonsakiInfoData
                zandakaCalcData.ZeigakuShiwakeBunriData.KazeiKbnDs = Me.KazeiKbnData
                zandakaCalcData.ZeigakuShiwakeBunriData.ZaiBasicInfoDs = Me.BasicInfoData
                'Ver22.0.0.0 INSERT START
                '税率データに選択されている得意先の税率が存在するか確認するため設定
                zandakaCalcData.ZeigakuShiwakeBunriData.ZaiZeiritsuDs = Me.ZeiritsuData
                'Ver22.0.0.0 INSERT END
                zandakaCalcData.ZeigakuShiwakeBunriData.ShoriKbn = 1
                zandakaCalcData.TannitsuBeforeDataRow = beforeTannitsuRow
                zandakaCalcData.TannitsuAfterDataRow = afterTannitsuRow
                ' The result replaces m_zandakaPopupData, so each later edit is calculated on top
                ' of the previous result rather than from the original data.
                m_zandakaPopupData = New ZaiSwZandakaPopupLogicGW().ZandakaCalc(UserContext, m_zandakaPopupData, zandakaCalcData, KanjoKamoku, Me.KomonsakiEarlyShohizeiInfo,
                                                                                Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID)


                ' When no guide window exists the redraw does nothing, but the recalculated data
                ' stays in the field for the next rebind.
                ReBindZandakaGuide()

            End If
        End If

    End Sub

    ''' <summary>
    ''' 残高ガイド再描画
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReBindZandakaGuide()

        '残高ガイドの初期化
        If Not m_zandakaGuide Is Nothing Then
            ' The window gets the current data before UpdateGuide redraws it. When m_zandakaGuide
            ' is Nothing the whole method does nothing.
            m_zandakaGuide.zandakaPopupData = m_zandakaPopupData
            m_zandakaGuide.UpdateGuide()
        End If
    End Sub

#End Region

#Region "#7-8 共通関数"

    ''' <summary>
    ''' RowTannitsuInfoのデータをRowShiwakeDenpyoに代入
    ''' </summary>
    ''' <param name="rowTannitsu">仕訳情報</param>
    ''' <param name="rowShiwake">伝票仕訳のデータテーブル</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertTannitsuRowToShiwakeRow(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        ' Copies each listed column from the Tannitsu row into the given Shiwake row, changing
        ' that same instance and returning it. No row is created or added to a table here. Columns
        ' not assigned below keep whatever value the passed row already held. Every assignment
        ' goes through the N-prefixed properties on both sides.
        rowShiwake.NJimushoID = rowTannitsu.NJimushoID                                     'Ver15.0外税誤り対応
        rowShiwake.NNaibuID = rowTannitsu.NNaibuID                                         '内部ID
        rowShiwake.NSerialNumber = rowTannitsu.NSerialNumber                               'シリアル
        rowShiwake.NDeleteKbn = rowTannitsu.NDeleteKbn                                     '削除区分
        rowShiwake.NKessanKbn = rowTannitsu.NKessanKbn                                     '決算区分
        rowShiwake.NNaibuTorihikiKbn = rowTannitsu.NNaibuTorihikiKbn                       '内部取引区分
        rowShiwake.NInputSortNumber = rowTannitsu.NInputSortNumber                         '入力順
        rowShiwake.NDenpyoNumber = rowTannitsu.NDenpyoNumber                               '伝票番号
        rowShiwake.NDenpyoDate = rowTannitsu.NDenpyoDate                                   '伝票日付
        ' Account, sub-account, department, input, tax-rate, taxable and claim codes are copied
        ' for the Kari side first, then the same set for the Kashi side.
        rowShiwake.NKariKamokuNaibuID = rowTannitsu.NKariKamokuNaibuID                     '科目内部ID(借方)
        rowShiwake.NKariHojoNaibuID = rowTannitsu.NKariHojoNaibuID                         '補助科目内部ID(借方)
        rowShiwake.NKariBumonNaibuID = rowTannitsu.NKariBumonNaibuID                       '部門内部ID(借方)        '1.10 ADD
        rowShiwake.NKariInputKbn = rowTannitsu.NKariInputKbn                               '入力区分(借方)
        rowShiwake.NKariZeiritsuKbn = rowTannitsu.NKariZeiritsuKbn                         '消費税率区分(借方)
        rowShiwake.NKariKazeiKbn = rowTannitsu.NKariKazeiKbn                               '課税取引区分(借方)
        rowShiwake.NKariSeikyuKbn = rowTannitsu.NKariSeikyuKbn                             '仮受仮払消費税請求区分(借方)
        rowShiwake.NKashiKamokuNaibuID = rowTannitsu.NKashiKamokuNaibuID                   '科目内部ID(貸方)
        rowShiwake.NKashiHojoNaibuID = rowTannitsu.NKashiHojoNaibuID                       '補助科目内部ID(貸方)
        rowShiwake.NKashiBumonNaibuID = rowTannitsu.NKashiBumonNaibuID                     '部門内部ID(貸方)        '1.10 ADD
        rowShiwake.NKashiInputKbn = rowTannitsu.NKashiInputKbn                             '入力区分(貸方)
        rowShiwake.NKashiZeiritsuKbn = rowTannitsu.NKashiZeiritsuKbn                       '消費税率区分(貸方)
        rowShiwake.NKashiKazeiKbn = rowTannitsu.NKashiKazeiKbn                             '課税取引区分(貸方)
        rowShiwake.NKashiSeikyuKbn = rowTannitsu.NKashiSeikyuKbn                           '仮受仮払消費税請求区分(貸方)
        rowShiwake.NKingaku = rowTannitsu.NKingaku                                         '金額
        rowShiwake.NTekiyo = rowTannitsu.NTekiyo                                           '摘要
        rowShiwake.NKakuninMarkNaibuID = rowTannitsu.NKakuninMarkNaibuID                   '仮入力
        'Ver11.7スタート
        rowShiwake.NInputStyleKbn = rowTannitsu.NInputStyleKbn
        'Ver11.7エンド
        rowShiwake.NModeKbn = rowTannitsu.NModeKbn                                         'ﾓｰﾄﾞ区分
        ' Amounts are copied per side: the Hasseigaku value and both consumption tax amounts for
        ' Kari, then the same three for Kashi.
        rowShiwake.NKariHasseigaku = rowTannitsu.NKariHasseigaku                           '発生額
        rowShiwake.NKariKariUkeShohizei = rowTannitsu.NKariKariUkeShohizei                 '仮受消費税額
        rowShiwake.NKariKariBaraiShohizei = rowTannitsu.NKariKariBaraiShohizei             '仮払消費税額
        rowShiwake.NKashiHasseigaku = rowTannitsu.NKashiHasseigaku                         '発生額
        rowShiwake.NKashiKariUkeShohizei = rowTannitsu.NKashiKariUkeShohizei               '仮受消費税額
        rowShiwake.NKashiKariBaraiShohizei = rowTannitsu.NKashiKariBaraiShohizei           '仮払消費税額
        '仕訳引用するために追加　2010/05/26
        rowShiwake.NTokureiName = rowTannitsu.NTokureiName                                '特例項目名称
        ' The two Zeigaku flags are copied with NTokureiName.
        rowShiwake.NIsZeigakuOverWrite = rowTannitsu.NIsZeigakuOverWrite
        rowShiwake.NIsZeigakuDenpyoOmit = rowTannitsu.NIsZeigakuDenpyoOmit
        '2010/05/26

        Return rowShiwake
    End Function

#End Region

#End Region

#Region "#9 画面個別処理(イベントハンドラ)"

#Region "#9-8 共通フィールドイベント発生"

    ''' <summary>
    ''' 借方科目変更イベント発生していなくとも、借方科目が入力されているとして評価する
    ''' </summary>
    ''' <param name="rowKamoku"></param>
    ''' <remarks>補助のローカルロジックをそのまま使いまわすための改修</remarks>
    Private Sub SetEnabledKariHojoAndBumon(ByVal rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        ' When the caller passes Nothing, the row currently selected in uclKariKamokuCode is used
        ' instead. This lets the method run even when no change event supplied a row.
        If rowKamoku Is Nothing Then
            rowKamoku = Me.uclKariKamokuCode.GetSelectRow
        End If

        '補助科目の使用区分
        If rowKamoku IsNot Nothing AndAlso rowKamoku.HojoShiyoKbn Then
            ' isChange is computed before KamokuNaibuID is overwritten below. True means the
            ' sub-account control was tied to a different account, and it triggers
            ' RefleshLinkByKariHojo with both flags False, so tax codes are not reset and no
            ' sub-account name is added to uclTekiyo.
            Dim isChange As Boolean = Me.uclKariHojoCode.KamokuNaibuID <> rowKamoku.KamokuNaibuID

            Me.uclKariHojoCode.Enabled = True
            ' The account ID given to the sub-account control comes from the account control's DB
            ' value through NullReplace.NInt, not from rowKamoku.
            Me.uclKariHojoCode.KamokuNaibuID = NullReplace.NInt(Me.uclKariKamokuCode.GetNaibuIDDBValue)
            Me.uclKariHojoCode.KamokuName = rowKamoku.HyojiName

            '2019-01-27 Vx.x 行追加
            If isChange Then
                '2019/08/05 Ver27.2.0.0 Mod- 消費税枝番追加
                Me.RefleshLinkByKariHojo(False, False)
                '2019/08/05 Ver27.2.0.0 Mod- 消費税枝番追加
            End If
        Else
            '2017/01/27　Ver17.3 ADD　→
            '他社パクリ 　非表示*空白の不整合

            Me.uclKariHojoCode.KamokuNaibuID = -1
            ' With no account row, or an account without HojoShiyoKbn, the sub-account control is
            ' fully reset: ID -1, empty name, DBNull value, disabled, and its display name
            ' cleared.
            Me.uclKariHojoCode.KamokuName = String.Empty
            Me.uclKariHojoCode.DBValue = DBNull.Value
            Me.uclKariHojoCode.Enabled = False
            Me.txtKariHojoHyojiName.Clear()
            '2017/01/27　Ver17.3 ADD　←

        End If

        '部門の使用区分
        If rowKamoku IsNot Nothing Then
            ' The department field is enabled when departments are in use and the account allows
            ' them, or when projects are in use and the account allows projects.
            ' SetBumonDisplayMode runs before the field is enabled.
            If (Me.IsUseBumon AndAlso rowKamoku.BumonShiyoKbn) OrElse (Me.IsUseProject AndAlso rowKamoku.ProjectShiyoKbn) Then
                Me.SetBumonDisplayMode(Me.uclKariKamokuCode, Me.uclKariBumonCode)
                Me.uclKariBumonCode.Enabled = True
            Else
                '2017/01/27　Ver17.3 ADD　→
                '他社パクリ 　非表示*空白の不整合

                Me.uclKariBumonCode.DBValue = DBNull.Value
                ' The value is set to DBNull before the field is disabled, so a disabled
                ' department field never keeps an earlier entry.
                Me.uclKariBumonCode.Enabled = False
                '2017/01/27　Ver17.3 ADD　←
            End If
        Else
            '2017/10/10 Ver17.6 ADD　→
            '摘要キー選択時の不整合

            Me.uclKariBumonCode.DBValue = DBNull.Value
            ' With no account row at all, the department field is also emptied and disabled.
            Me.uclKariBumonCode.Enabled = False
            '2017/10/10 Ver17.6 ADD　←
        End If

    End Sub

    ''' <summary>
    ''' 貸方科目変更イベント発生していなくとも、借方科目が入力されているとして評価する
    ''' </summary>
    ''' <param name="rowKamoku"></param>
    ''' <remarks>補助のローカルロジックをそのまま使いまわすための改修</remarks>
    Private Sub SetEnabledKashiHojoAndBumon(ByVal rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        ' Mirrors the Kari logic on the Kashi controls. A Nothing parameter falls back to the row
        ' selected in uclKashiKamokuCode.
        If rowKamoku Is Nothing Then
            rowKamoku = Me.uclKashiKamokuCode.GetSelectRow
        End If

        '補助科目の使用区分
        If rowKamoku IsNot Nothing AndAlso rowKamoku.HojoShiyoKbn Then
            ' Read before the assignment below. A mismatch calls RefleshLinkByKashiHojo with both
            ' flags False.
            Dim isChange As Boolean = Me.uclKashiHojoCode.KamokuNaibuID <> rowKamoku.KamokuNaibuID

            Me.uclKashiHojoCode.Enabled = True
            Me.uclKashiHojoCode.KamokuNaibuID = NullReplace.NInt(Me.uclKashiKamokuCode.GetNaibuIDDBValue)
            Me.uclKashiHojoCode.KamokuName = rowKamoku.HyojiName

            '2019-01-27 Vx.x 行追加
            If isChange Then
                '2019/08/05 Ver27.2.0.0 Mod- 消費税枝番追加
                Me.RefleshLinkByKashiHojo(False, False)
                '2019/08/05 Ver27.2.0.0 Mod- 消費税枝番追加
            End If
        Else
            '2017/01/27　Ver17.3 ADD　→
            '他社パクリ 　非表示*空白の不整合

            Me.uclKashiHojoCode.KamokuNaibuID = -1
            Me.uclKashiHojoCode.KamokuName = String.Empty
            Me.uclKashiHojoCode.DBValue = DBNull.Value
            Me.uclKashiHojoCode.Enabled = False
            Me.txtKashiHojoHyojiName.Clear()
            '2017/01/27　Ver17.3 ADD　←

        End If

        '部門の使用区分
        If rowKamoku IsNot Nothing Then
            ' Same rule as the Kari side: either departments and BumonShiyoKbn, or projects and
            ' ProjectShiyoKbn, enable the department field.
            If (Me.IsUseBumon AndAlso rowKamoku.BumonShiyoKbn) OrElse (Me.IsUseProject AndAlso rowKamoku.ProjectShiyoKbn) Then
                Me.SetBumonDisplayMode(Me.uclKashiKamokuCode, Me.uclKashiBumonCode)
                Me.uclKashiBumonCode.Enabled = True
            Else
                '2017/01/27　Ver17.3 ADD　→
                '他社パクリ 　非表示*空白の不整合

                Me.uclKashiBumonCode.DBValue = DBNull.Value
                Me.uclKashiBumonCode.Enabled = False
                '2017/01/27　Ver17.3 ADD　←
            End If
        Else
            '2017/10/10 Ver17.6 ADD　→
            '摘要キー選択時の不整合

            Me.uclKashiBumonCode.DBValue = DBNull.Value
            ' With no account row the Kashi department value is emptied and the field disabled.
            Me.uclKashiBumonCode.Enabled = False
            '2017/10/10 Ver17.6 ADD　←
        End If

    End Sub

    ''' <summary>
    ''' 借方科目変更時のリンクイベント
    ''' </summary>
    ''' <param name="isShohizeiInitialize"></param>
    ''' <remarks>【簡略化】
    ''' 外部で参照するインスタンスを切り離しただけで、科目未入力の初期化処理は本来別メソッドにするべきだが、その余裕がないので括り出しはしない
    ''' 原則1クラスは1500行 補助の追加で2000行なのは致し方ない
    ''' 呼び出し元が部分的に異なることにより、処理そのものにつながりがなくなるため
    ''' </remarks>
    Private Sub RefleshLinkByKariKamoku(ByVal isShohizeiInitialize As Boolean)
        Dim rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        '科目名称、補助項目、部門項目入力項目を更新
        rowKamoku = Me.uclKariKamokuCode.GetSelectRow()

        ' The display name follows the selected account row and is cleared when none is selected.
        If rowKamoku IsNot Nothing Then
            Me.txtKariKamokuHyojiName.Text = rowKamoku.HyojiName
        Else
            Me.txtKariKamokuHyojiName.Clear()
        End If

        '補助科目、部門 項目制御(2009/05/27)
        Me.SetEnabledKariHojoAndBumon(rowKamoku)

        '消費税項目初期化
        If isShohizeiInitialize Then
            ' Tax codes are reset only on request. The Kari refresh passes False as the first
            ' argument and the Kashi refresh passes True, with CodeUpdateKbn.Kamoku marking the
            ' account as the trigger.
            Me.SetShohizeiKbn(False, CodeUpdateKbn.Kamoku)
        End If

        If IsUseShohizei() Then

            '2014.03.04 ADD---------START-----
            '科目の消費税率区分(現在の消費税率を適用)のカラーセット
            If Not rowKamoku Is Nothing AndAlso rowKamoku.ZeiritsuHenkoKbn.Equals("2") Then
                ' A ZairitsuHenkoKbn of "2" gives the label the caution back color with
                ' ControlText text. Any other value, or no row, restores LabelBackColor with
                ' formForeColor when isFormColorChange is set and white text otherwise. This runs
                ' after SetEnabledKariHojoAndBumon, so it overrides any coloring
                ' RefleshLinkByKariHojo applied from the sub-account row.
                Me.lblKariZeiritsuKbn.BackColor = Me.ZeiritsuHenkoTyuiBackColor
                Me.lblKariZeiritsuKbn.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
            Else
                Me.lblKariZeiritsuKbn.BackColor = Me.LabelBackColor
                If Me.isFormColorChange Then
                    Me.lblKariZeiritsuKbn.Appearance.ForeColor = Me.formForeColor
                Else
                    Me.lblKariZeiritsuKbn.Appearance.ForeColor = System.Drawing.Color.White
                End If
            End If
            '2014.03.04 ADD---------END-------

        End If


        ' RensoTekiyoGuide always receives the new account ID and name, but is redrawn only if it
        ' is already visible.
        Me.RensoTekiyoGuide.KamokuNaibuID_Kari = Me.uclKariKamokuCode.GetKamokuNaibuID()
        Me.RensoTekiyoGuide.KamokuName_Kari = Me.txtKariKamokuHyojiName.Text
        If Me.RensoTekiyoGuide.Visible Then
            Me.RensoTekiyoGuide.ShowGuide()
        End If

    End Sub

    ''' <summary>
    ''' 貸方科目変更時のリンクイベント
    ''' </summary>
    ''' <param name="isShohizeiInitialize"></param>
    ''' <remarks>【簡略化】
    ''' 外部で参照するインスタンスを切り離しただけで、科目未入力の初期化処理は本来別メソッドにするべきだが、その余裕がないので括り出しはしない
    ''' 原則1クラスは1500行 補助の追加で2000行なのは致し方ない
    ''' 呼び出し元が部分的に異なることにより、処理そのものにつながりがなくなるため
    ''' </remarks>
    Private Sub RefleshLinkByKashiKamoku(ByVal isShohizeiInitialize As Boolean)
        Dim rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        '科目名称、補助項目、部門項目入力項目を更新
        rowKamoku = Me.uclKashiKamokuCode.GetSelectRow()

        ' Same flow as the Kari refresh on the Kashi controls: name, then sub-account and
        ' department state, then optional tax reset, coloring and guide update.
        If rowKamoku IsNot Nothing Then
            Me.txtKashiKamokuHyojiName.Text = rowKamoku.HyojiName
        Else
            Me.txtKashiKamokuHyojiName.Clear()
        End If

        '補助科目、部門 項目制御(2009/05/27)
        Me.SetEnabledKashiHojoAndBumon(rowKamoku)

        '消費税項目初期化
        If isShohizeiInitialize Then
            ' True as the first argument distinguishes this side from the Kari call, which passes
            ' False.
            Me.SetShohizeiKbn(True, CodeUpdateKbn.Kamoku)
        End If

        If IsUseShohizei() Then

            '2014.03.04 ADD---------START-----
            '科目の消費税率区分(現在の消費税率を適用)のカラーセット
            If Not rowKamoku Is Nothing AndAlso rowKamoku.ZeiritsuHenkoKbn.Equals("2") Then
                ' Same color rule as the Kari label, applied to lblKashiZeiritsuKbn.
                Me.lblKashiZeiritsuKbn.BackColor = Me.ZeiritsuHenkoTyuiBackColor
                Me.lblKashiZeiritsuKbn.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
            Else
                Me.lblKashiZeiritsuKbn.BackColor = Me.LabelBackColor
                If Me.isFormColorChange Then
                    Me.lblKashiZeiritsuKbn.Appearance.ForeColor = Me.formForeColor
                Else
                    Me.lblKashiZeiritsuKbn.Appearance.ForeColor = System.Drawing.Color.White
                End If
            End If
            '2014.03.04 ADD---------END-------

        End If

        ' Both Kashi properties are updated even when the guide is hidden.
        Me.RensoTekiyoGuide.KamokuNaibuID_Kashi = Me.uclKashiKamokuCode.GetKamokuNaibuID()
        Me.RensoTekiyoGuide.kamokuname_kashi = Me.txtKashiKamokuHyojiName.Text
        If Me.RensoTekiyoGuide.Visible Then
            Me.RensoTekiyoGuide.ShowGuide()
        End If

    End Sub

    ''' <summary>
    ''' 補助科目変更イベント発生していなくとも、補助科目が入力されているとして評価する
    ''' </summary>
    ''' <remarks>提供データの関係上、最も動作コストが良いと思われる比較的早いタイミングにおいて
    ''' SvalueChangeが発生していなくても、値が発生していればこのイベントを通るため追加する</remarks>
    Private Sub RefleshLinkByKariHojo(ByVal isShohizeiInitialize As Boolean,
                                      Optional ByVal isTekiyoTenki As Boolean = True)
        Dim rowKariKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim rowKariHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim strHojoName As String

        ' The account row is read only for its HojoNameTenkiKbn flag. A Nothing account row skips
        ' the uclTekiyo update.
        rowKariKamoku = Me.uclKariKamokuCode.GetSelectRow()

        '科目名称、補助項目、部門項目入力項目を更新
        rowKariHojo = Me.uclKariHojoCode.GetSelectRow()

        ' strHojoName stays String.Empty when no sub-account is selected, and that value is what
        ' SetTekiyoHojoName receives in that case.
        strHojoName = String.Empty

        If rowKariHojo IsNot Nothing Then
            Me.txtKariHojoHyojiName.Text = rowKariHojo.HyojiName
            strHojoName = rowKariHojo.HojoName
        Else
            Me.txtKariHojoHyojiName.Clear()
        End If

        '2012/03/12 ADD-S 科目がNothingのときに参照
        If isTekiyoTenki AndAlso rowKariKamoku IsNot Nothing AndAlso rowKariKamoku.HojoNameTenkiKbn Then
            ' The sub-account name goes into uclTekiyo only when isTekiyoTenki is True, which is
            ' the default, and the account has HojoNameTenkiKbn set. SetEnabledKariHojoAndBumon
            ' passes False to skip this step.
            Me.SetTekiyoHojoName(strHojoName)
        End If
        '2012/03/12 ADD-E

        '消費税項目初期化
        If isShohizeiInitialize Then
            ' Same first-argument convention as RefleshLinkByKariKamoku, with CodeUpdateKbn.Hojo
            ' marking the sub-account as the trigger.
            Me.SetShohizeiKbn(False, CodeUpdateKbn.Hojo)
        End If

        If Me.IsUseShohizei() Then
            '2014.03.04 ADD---------START-----
            '科目の消費税率区分(現在の消費税率を適用)のカラーセット
            If Not rowKariHojo Is Nothing AndAlso rowKariHojo.ZeiritsuHenkoKbn.Equals("2") Then
                ' Here the tax-rate label color follows the sub-account row's ZeiritsuHenkoKbn,
                ' using the same color choices as the account-level refresh.
                Me.lblKariZeiritsuKbn.BackColor = Me.ZeiritsuHenkoTyuiBackColor
                Me.lblKariZeiritsuKbn.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
            Else
                Me.lblKariZeiritsuKbn.BackColor = Me.LabelBackColor
                If Me.isFormColorChange Then
                    Me.lblKariZeiritsuKbn.Appearance.ForeColor = Me.formForeColor
                Else
                    Me.lblKariZeiritsuKbn.Appearance.ForeColor = System.Drawing.Color.White
                End If
            End If
            '2014.03.04 ADD---------END-------
        End If
    End Sub

    ''' <summary>
    ''' 補助科目変更イベント発生していなくとも、補助科目が入力されているとして評価する
    ''' </summary>
    ''' <remarks>提供データの関係上、最も動作コストが良いと思われる比較的早いタイミングにおいて
    ''' SvalueChangeが発生していなくても、値が発生していればこのイベントを通るため追加する</remarks>
    Private Sub RefleshLinkByKashiHojo(ByVal isShohizeiInitialize As Boolean,
                                       Optional ByVal isTekiyoTenki As Boolean = True)
        Dim rowKashiKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim rowKashiHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim strHojoName As String

        ' Kashi counterpart of RefleshLinkByKariHojo. The account row is used only for the
        ' HojoNameTenkiKbn check.
        rowKashiKamoku = Me.uclKashiKamokuCode.GetSelectRow()

        '科目名称、補助項目、部門項目入力項目を更新
        rowKashiHojo = Me.uclKashiHojoCode.GetSelectRow()

        strHojoName = String.Empty

        If rowKashiHojo IsNot Nothing Then
            Me.txtKashiHojoHyojiName.Text = rowKashiHojo.HyojiName
            strHojoName = rowKashiHojo.HojoName
        Else
            Me.txtKashiHojoHyojiName.Clear()
        End If

        '2012/03/12 ADD-S 科目がNothingのときに参照
        If isTekiyoTenki AndAlso rowKashiKamoku IsNot Nothing AndAlso rowKashiKamoku.HojoNameTenkiKbn Then
            ' Only runs when isTekiyoTenki is True and the Kashi account has HojoNameTenkiKbn set.
            Me.SetTekiyoHojoName(strHojoName)
        End If
        '2012/03/12 ADD-E

        '消費税項目初期化
        If isShohizeiInitialize Then
            Me.SetShohizeiKbn(True, CodeUpdateKbn.Hojo)
        End If

        If Me.IsUseShohizei() Then
            '2014.03.04 ADD---------START-----
            '科目の消費税率区分(現在の消費税率を適用)のカラーセット
            If Not rowKashiHojo Is Nothing AndAlso rowKashiHojo.ZeiritsuHenkoKbn.Equals("2") Then
                ' Colors lblKashiZeiritsuKbn from the Kashi sub-account row.
                Me.lblKashiZeiritsuKbn.BackColor = Me.ZeiritsuHenkoTyuiBackColor
                Me.lblKashiZeiritsuKbn.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
            Else
                Me.lblKashiZeiritsuKbn.BackColor = Me.LabelBackColor
                If Me.isFormColorChange Then
                    Me.lblKashiZeiritsuKbn.Appearance.ForeColor = Me.formForeColor
                Else
                    Me.lblKashiZeiritsuKbn.Appearance.ForeColor = System.Drawing.Color.White
                End If
            End If
            '2014.03.04 ADD---------END-------
        End If
    End Sub

#End Region

#Region "#9-9 摘要欄"

    ''' <summary>
    ''' - TABストップ区分が「摘要」の項目は、科目、補助科目、金額、摘要について適用区分の「摘要」内容を摘要欄に代入する。
    ''' </summary>
    ''' <param name="hojoName"></param>
    ''' <remarks></remarks>
    Private Sub SetTekiyoHojoName(ByVal hojoName As String)

        '摘要欄へ履歴の型にあう場合には反映する
        If uclTekiyo.Text.IndexOf(hojoName) = -1 Then
            ' Runs only when hojoName is not already in the text. The name is joined to the
            ' current text with one space, or none when the text is empty, so "ABC" and "X" give
            ' "ABC X". StringDivide then splits the result into two pieces bounded by
            ' TekiyoTextMaxLength.
            Dim strArrayRet() As String = StringDivide(uclTekiyo.Text & If(uclTekiyo.Text.Equals(String.Empty), "", " ") & hojoName, 2, TekiyoTextMaxLength)

            ' If the original text had no CRLF, the first piece replaces it as is. Otherwise a
            ' CRLF is added after the first piece, so the second piece starts on a new line.
            If uclTekiyo.Text.IndexOf(vbCrLf) = -1 Then
                uclTekiyo.Text = strArrayRet(0)
            Else
                uclTekiyo.Text = strArrayRet(0) + vbCrLf
            End If

            ' Only what MidB returns for position 1 and length 36 of the second piece is appended.
            uclTekiyo.Text &= MidB(strArrayRet(1), 1, 36)
        End If
    End Sub

#End Region

#Region "#9-10 TABキーの制御部"

    ''' <summary>
    ''' 消費税の各種コードの入力位置制御。
    ''' </summary>
    ''' <remarks>
    ''' 消費税区分がメンテナンスのコードによって成り立っており、画面と区分表現が異なる箇所がある。
    ''' 補助科目、科目、消費税率、課税取引の複合がMZ_制御項目にある。
    ''' 入力制御は工程管理の入力仕様書にまとめられている。</remarks>
    Private Sub SetShohizeiTabStopKbn()
        ' Only row 0 of M_ZaiInputSettei is read, so that table must contain at least one row.
        Dim ZaiInputSetteiRow As ZaiInputSetteiData.M_ZaiInputSetteiRow

        '入力制御データの行を取得
        ZaiInputSetteiRow = Me.InputSetteiData.M_ZaiInputSettei(0)

        '消費税率区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKariZeiritsuKbn Then
            ' For each of the four tax fields, a Fukugo setting of "2" together with a set tabStop
            ' flag gives the back color from GetSkipColor("0"). Otherwise the color follows the
            ' field's own GetInputSettei value. The flags are read here but never changed.
            Me.uclKariZeiritsuKbn.BackColor = Me.GetSkipColor("0")
        Else
            Me.uclKariZeiritsuKbn.BackColor = Me.GetSkipColor(Me.GetInputSettei(uclKariZeiritsuKbn))
        End If
        '課税取引区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKariKazeiKbn Then
            ' The Kazei fields pair with FukugoKazeiKbnInputSettei, while the Zeiritsu fields pair
            ' with FukugoZeiritsuKbnInputSettei.
            Me.uclKariKazeiKbn.BackColor = Me.GetSkipColor("0")
        Else
            Me.uclKariKazeiKbn.BackColor = Me.GetSkipColor(Me.GetInputSettei(uclKariKazeiKbn))
        End If

        '消費税率区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiZeiritsuKbn Then
            ' The Kashi fields use their own flags, so each side is colored independently of the
            ' other.
            Me.uclKashiZeiritsuKbn.BackColor = Me.GetSkipColor("0")
        Else
            Me.uclKashiZeiritsuKbn.BackColor = Me.GetSkipColor(Me.GetInputSettei(uclKashiZeiritsuKbn))
        End If
        '課税取引区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiKazeiKbn Then
            Me.uclKashiKazeiKbn.BackColor = Me.GetSkipColor("0")
        Else
            Me.uclKashiKazeiKbn.BackColor = Me.GetSkipColor(Me.GetInputSettei(uclKashiKazeiKbn))
        End If

    End Sub

    ''' <summary>
    ''' 消費税の各種コードの入力位置制御。
    ''' </summary>
    ''' <remarks>
    ''' 消費税区分がメンテナンスのコードによって成り立っており、画面と区分表現が異なる箇所がある。
    ''' 補助科目、科目、消費税率、課税取引の複合がMZ_制御項目にある。
    ''' 入力制御は工程管理の入力仕様書にまとめられている。</remarks>
    Private Sub ClearShohizeiTabStopKbn()
        ' Only fields whose Fukugo setting is "2" and whose flag is set are touched. They get
        ' GetSkipColor("2") and their flag is reset to False. All other fields keep their current
        ' color, and a second call changes nothing because the flags are already False.
        Dim ZaiInputSetteiRow As ZaiInputSetteiData.M_ZaiInputSetteiRow

        '入力制御データの行を取得
        ZaiInputSetteiRow = Me.InputSetteiData.M_ZaiInputSettei(0)

        '消費税率区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKariZeiritsuKbn Then
            Me.uclKariZeiritsuKbn.BackColor = Me.GetSkipColor("2")
            ' With the flag reset, a later SetShohizeiTabStopKbn colors this field from
            ' GetInputSettei instead of GetSkipColor("0").
            Me.tabStopKariZeiritsuKbn = False
        End If
        '課税取引区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKariKazeiKbn Then
            Me.uclKariKazeiKbn.BackColor = Me.GetSkipColor("2")
            Me.tabStopKariKazeiKbn = False
        End If

        '消費税率区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiZeiritsuKbn Then
            Me.uclKashiZeiritsuKbn.BackColor = Me.GetSkipColor("2")
            Me.tabStopKashiZeiritsuKbn = False
        End If
        '課税取引区分（貸借）は摘要で制御（複合の場合）
        If ZaiInputSetteiRow.FukugoKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiKazeiKbn Then
            Me.uclKashiKazeiKbn.BackColor = Me.GetSkipColor("2")
            ' The last of the four pairs; each flag is reset independently, so one side can stay
            ' set while the other is cleared.
            Me.tabStopKashiKazeiKbn = False
        End If
    End Sub

#End Region

#End Region

End Class
