' Handles the function-key bar and fills the input area of a slip-entry form that derives from
' frmZaiSwShiwakeInputBase. InitFunctionKey recomputes which keys are enabled and how they are
' labelled. It works from the month selection in GetsujiSelector1, the ShiwakeDataView row count,
' CurrentInputAreaMode, the JishoInyoKbn and FixKomokuKbn flags and the focused control, and it
' hands SF5 to SetFunctionSF5Key last. Shiwake and tannitsu rows are converted into a chobo row,
' and ShowInputAreaChoboDenpyo then writes that row into the controls with sheet redraw suspended.
' Its isShowShiwakeDenpyo flag decides whether fusen and additional-info data come from the row.
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.Input


Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase


#Region " 初期化処理 "

#Region " ファンクション制御 "

    ''' <summary>
    ''' Key decisions run top to bottom, and a later block can override an earlier one for the same
    ''' key. For example, F5 may be set in the view block and then cleared again by the JishoInyoKbn
    ''' block near the end, so moving blocks changes the result.
    ''' </summary>
    Protected Overrides Sub InitFunctionKey()

        ' F4 and SF9 are never set again in this method, so they always end disabled. F2, F3, SF7
        ' and SF5 can be re-enabled further down.
        MyBase.ClearFunction(FunctionType.F2Key)
        MyBase.ClearFunction(FunctionType.F3Key)
        MyBase.ClearFunction(FunctionType.F4Key)
        MyBase.ClearFunction(FunctionType.SF5Key)
        MyBase.ClearFunction(FunctionType.SF7Key)
        MyBase.ClearFunction(FunctionType.SF9Key)

        ' With no month selected, F6, F10, F11 and SF10 stay cleared. F5, SF8, SF2 and SF3 can
        ' still be re-enabled by the later blocks.
        If GetsujiSelector1.GetSelectedCount.Equals(0) Then

            MyBase.ClearFunction(FunctionType.F5Key)

            MyBase.ClearFunction(FunctionType.F6Key)

            MyBase.ClearFunction(FunctionType.F10Key)

            MyBase.ClearFunction(FunctionType.F11Key)

            MyBase.ClearFunction(FunctionType.SF8Key)

            MyBase.ClearFunction(FunctionType.SF10Key)

            MyBase.ClearFunction(FunctionType.SF2Key)

            MyBase.ClearFunction(FunctionType.SF3Key)

        Else
            MyBase.SetFunction(FunctionType.F10Key)

            ' F11 and SF10 are offered only when IsChoboKamokuInput is set. F6 additionally
            ' requires IsSelectedNoKakuteiTsuki, and SF10 requires IsCanZeigakuShiwakeAutoBunri.
            If Me.IsChoboKamokuInput Then
                MyBase.SetFunction(FunctionType.F11Key)

                If IsSelectedNoKakuteiTsuki() Then  '確定切替の確認
                    MyBase.SetFunction(FunctionType.F6Key)
                Else
                    MyBase.ClearFunction(FunctionType.F6Key)
                End If

                If IsCanZeigakuShiwakeAutoBunri Then
                    MyBase.SetFunction(FunctionType.SF10Key)
                Else
                    MyBase.ClearFunction(FunctionType.SF10Key)
                End If

            Else

                MyBase.ClearFunction(FunctionType.F6Key)
                MyBase.ClearFunction(FunctionType.F11Key)
                MyBase.ClearFunction(FunctionType.SF10Key)
            End If
        End If

        ' A view holding exactly one row is handled the same as a missing view. A view with zero
        ' rows goes to the Else branch, because only Count = 1 is tested.
        If ShiwakeDataView Is Nothing OrElse _
           ShiwakeDataView.Count.Equals(1) Then

            MyBase.ClearFunction(FunctionType.F5Key)
            MyBase.ClearFunction(FunctionType.F8Key)
            MyBase.ClearFunction(FunctionType.F9Key)
            MyBase.ClearFunction(FunctionType.SF6Key)
            MyBase.ClearFunction(FunctionType.SF8Key)
            MyBase.ClearFunction(FunctionType.SF3Key)

        Else

            MyBase.SetFunction(FunctionType.F8Key)
            MyBase.SetFunction(FunctionType.F9Key)

            ' Reads the first row of M_ZaiBasicInfo, so that table must contain at least one row.
            ' SF3 needs ShiwakeJishoKbn and MainInputKbn on and JishoInyoKbn off.
            If BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn AndAlso
               Me.MainInputKbn = True AndAlso
               Me.JishoInyoKbn = False Then

                MyBase.SetFunction(FunctionType.SF3Key)
            Else
                MyBase.ClearFunction(FunctionType.SF3Key)
            End If

            ' SF6 is offered only while focus is on the slip number, month, day, counterpart
            ' account code or tekiyo control.
            If Not Me.ActiveControl Is Me.txtDenpyoNumber AndAlso
                Not Me.ActiveControl Is Me.txtDenpyoDateMonth AndAlso
                Not Me.ActiveControl Is Me.txtDenpyoDateDay AndAlso
                Not Me.ActiveControl Is Me.uclAitekataKamokuCode AndAlso
                Me.ActiveControl IsNot Me.uclTekiyo Then
                MyBase.ClearFunction(FunctionType.SF6Key)
            Else
                MyBase.SetFunction(FunctionType.SF6Key)
            End If

            '確定月の訂正は不可
            If Not IsSelectedNoKakuteiTsuki() Then
                MyBase.ClearFunction(FunctionType.F5Key)
                MyBase.ClearFunction(FunctionType.SF8Key)
            Else
                ' SF8 needs FixKomokuKbn off, a mode other than Add, and ShiwakeSortNumber equal
                ' to the string "0". For example, a non-Add mode with sort number "1" clears SF8.
                If Not Me.FixKomokuKbn AndAlso
                   Not Me.CurrentInputAreaMode = InputAreaMode.Add AndAlso
                   Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber.Equals("0") Then

                    MyBase.SetFunction(FunctionType.SF8Key)
                Else
                    MyBase.ClearFunction(FunctionType.SF8Key)
                End If

                ' In Add or Insert mode F5 is cleared. Otherwise, with FixKomokuKbn off, a current
                ' slip whose DeleteKbn is set gets F5 with the F5KeyDispRecovery label. A missing
                ' or non-deleted slip gets the default F5, and FixKomokuKbn on clears it.
                If Not Me.CurrentInputAreaMode = InputAreaMode.Add AndAlso
                    Not Me.CurrentInputAreaMode = InputAreaMode.Insert Then

                    If Not Me.FixKomokuKbn AndAlso
                       Not Me.CurrentShiwakeDenpyo Is Nothing AndAlso
                        Me.CurrentShiwakeDenpyo.DeleteKbn Then
                        MyBase.SetFunction(FunctionType.F5Key, Me.F5KeyDispRecovery)

                    ElseIf Not Me.FixKomokuKbn AndAlso
                            (Me.CurrentShiwakeDenpyo Is Nothing OrElse
                            Not Me.CurrentShiwakeDenpyo.DeleteKbn) Then

                        MyBase.SetFunction(FunctionType.F5Key)
                    Else
                        MyBase.ClearFunction(FunctionType.F5Key)
                    End If

                Else
                    MyBase.ClearFunction(FunctionType.F5Key)
                End If
            End If
        End If

        ' Nothing earlier in this method touches F7. In Reference or Disabled mode with focus on
        ' uclTekiyo, F7 therefore keeps whatever state it had before this call.
        If Me.CurrentInputAreaMode = InputAreaMode.Reference OrElse _
              Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            If Not Me.ActiveControl Is Me.uclTekiyo Then
                MyBase.ClearFunction(FunctionType.F7Key)
            End If
        ElseIf Me.MainInputKbn AndAlso
                Me.ActiveControl Is Me.uclTekiyo Then

            MyBase.SetFunction(FunctionType.F7Key)

        Else
            MyBase.ClearFunction(FunctionType.F7Key)
        End If

        ' Without the implant guide area, F2 and F3 stay cleared from the top. SF7 is then enabled
        ' only while focus is on a counterpart-side code or kubun control or on uclTekiyo.
        If Me.UseImplantGuideArea Then

            MyBase.SetFunction(FunctionType.F2Key)
            MyBase.SetFunction(FunctionType.F3Key)
            MyBase.SetFunction(FunctionType.SF7Key)

        Else
            If Not Me.ActiveControl Is Me.uclAitekataKamokuCode AndAlso _
               Not Me.ActiveControl Is Me.uclAitekataHojoCode AndAlso _
               Not Me.ActiveControl Is Me.uclAitekataBumonCode AndAlso _
               Not Me.ActiveControl Is Me.uclAitekataInputKbn AndAlso _
               Not Me.ActiveControl Is Me.uclAitekataZeiritsuKbn AndAlso _
               Not Me.ActiveControl Is Me.uclAitekataKazeiKbn AndAlso _
               Not Me.ActiveControl Is Me.uclAitekataSeikyuKbn AndAlso _
               Me.ActiveControl IsNot Me.uclTekiyo Then

                MyBase.ClearFunction(FunctionType.SF7Key)
            Else

                MyBase.SetFunction(FunctionType.SF7Key)
            End If
        End If

        ' SF2 gets its default label when the dictionary is in use and not being quoted. While
        ' quoting with the "VerR07" option licence, it is relabelled "引用スキップ". Otherwise it is
        ' cleared.
        If Me.IsUseShiwakeJisho() AndAlso
            Me.JishoInyoKbn = False Then
            MyBase.SetFunction(FunctionType.SF2Key)
        ElseIf Me.JishoInyoKbn AndAlso
            Me.IsOptionLicence("VerR07") Then
            MyBase.SetFunction(FunctionType.SF2Key, "引用スキップ")
        Else
            MyBase.ClearFunction(FunctionType.SF2Key)
        End If

        ' Placed after every F5, F6 and SF8 decision, so quoting mode disables these keys whatever
        ' the earlier blocks chose.
        If Me.JishoInyoKbn Then
            ClearFunction(FunctionType.F5Key)
            ClearFunction(FunctionType.F6Key)
            ClearFunction(FunctionType.SF8Key)
        End If

        If Me.HasOptionLicenceVer27 Then
            MyBase.SetFunction(FunctionType.SF4Key)
        Else
            ClearFunction(FunctionType.SF4Key)
        End If

        ' SF5 is decided last from the focused control. When that control is not one
        ' SetFunctionSF5Key handles, SF5 stays cleared from the top of this method.
        SetFunctionSF5Key(ActiveControl)

    End Sub


    ''' <summary>
    ''' Leaves SF5 unchanged for anything other than the tekiyo, kamoku, hojo or bumon editors and
    ''' the month and day boxes. FixKomokuKbn clears it. Otherwise the setting returned by
    ''' GetInputSettei for that control picks the label.
    ''' </summary>
    Private Sub SetFunctionSF5Key(ByVal sender As Object)

        ' sender が Control ではない場合は処理を抜ける
        If Not TypeOf (sender) Is Control Then Exit Sub

        If Not TypeOf (sender) Is ZaiFwSwTekiyoTextEditor AndAlso
                Not TypeOf (sender) Is ZaiFwSwKamokuIDTextEditor AndAlso
                Not TypeOf (sender) Is ZaiFwSwHojoIDTextEditor AndAlso
                Not TypeOf (sender) Is ZaiFwSwBumonIDTextEditor AndAlso
                Not sender Is txtDenpyoDateMonth AndAlso
                Not sender Is txtDenpyoDateDay Then

            Exit Sub

        End If

        If Me.FixKomokuKbn Then
            Me.ClearFunction(FunctionType.SF5Key)
            Exit Sub
        End If

        ' GetInputSettei returns Object, and Equals("1") compares by runtime type. Only a String
        ' "1" selects SF5KeyDispRelease; an Integer 1 would fall through to SF5KeyDispFixCopy.
        Dim sf5KeyMode As Object = GetInputSettei(sender)
        If sf5KeyMode.Equals("1") Then
            Me.SetFunction(FunctionType.SF5Key, SF5KeyDispRelease)
        Else
            Me.SetFunction(FunctionType.SF5Key, SF5KeyDispFixCopy)
        End If


    End Sub

#End Region
#End Region


#Region " 入力エリア表示処理 "

    ''' <summary>
    ''' The new tannitsu row is created from the table but not added to it here. It is passed
    ''' through both conversions and shown with isShowShiwakeDenpyo True, so fusen fields and
    ''' row-based additional info are not loaded.
    ''' </summary>
    Private Sub ShowInputAreaShiwakeDenpyo(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow)

        Dim rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = _
            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()

        ' Set before conversion. ConvertShiwakeToTannitsuRow receives this row, and its return
        ' value replaces the local reference.
        rowTannitsu.TanitsuUIKanriID = -1

        rowTannitsu = Me.ConvertShiwakeToTannitsuRow(rowShiwake, rowTannitsu)

        Me.ShowInputAreaChoboDenpyo(Me.ConvertTannitsuToChoboRow(rowTannitsu), True)

    End Sub

    '**************************************************************************************************************
    ' 処理概要：単一伝票行を、入力エリアに表示する
    '
    ' 返り値　：なし
    ' 引数　　：rowChoboInfo - 単一伝票行
    '
    ' 機能説明：  単一伝票行の内容を、入力エリアの各コントロールに表示する
    '
    ' 備考　　：なし
    '**************************************************************************************************************
    Protected Overrides Sub ShowInputAreaTannitsuDenpyo(ByVal rowTannitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        ' Passes False, so the fusen note and the additional info for the row's SerialNumber are
        ' shown.
        Me.ShowInputAreaChoboDenpyo(Me.ConvertTannitsuToChoboRow(rowTannitsuInfo), False)

    End Sub

    ''' <summary>
    ''' Fills the controls in dependency order: header fields, the guide ValidDate, the counterpart
    ''' account, then hojo and bumon, which read the account's selected row. Tax fields follow only
    ''' when tax applies, then amounts, tekiyo, fusen and balance. KamokuGuide uses the All filter
    ''' while loading and is narrowed to Chobo at the end only when uclKamokuCode has focus.
    ''' </summary>
    Private Sub ShowInputAreaChoboDenpyo(ByVal rowChoboInfo As CZaiChoboInfoData.C_ZaiChoboInfoRow, Optional ByVal isShowShiwakeDenpyo As Boolean = False)

        '再描画を禁止
        MyBase.SetSheetRedraw(False)
        Me.KamokuGuide.DispDataFilter = ZaiFwSwKamokuGuideData.DispFilterKbn.All

        ' フォーマット処理
        Me.ClearErrorInputArea(True)
        Me.ClearShohizeiTabStopKbn()

        ' チェック用エラー設定
        If rowChoboInfo.DeleteKbn Then
            Me.txtDeleteKbn.BackColor = Color.Red
        Else
            Me.txtDeleteKbn.BackColor = Me.ReadOnlyBackColor
        End If
        Me.txtDeleteKbn.DBValue = rowChoboInfo.NDeleteKbnName
        Me.txtKessanKbn.Text = rowChoboInfo.KessanKbnName
        Me.txtDenpyoNumber.DBValue = rowChoboInfo.NDenpyoNumber
        Me.txtDenpyoDateMonth.DBValue = rowChoboInfo.NDenpyoMonth
        Me.txtDenpyoDateDay.DBValue = rowChoboInfo.NDenpyoDay

        Me.chkNaibuTorihikiKbn.Checked = rowChoboInfo.NaibuTorihikiKbn

        If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
            ' Reference mode shows the first image of LockImageList; any other mode removes the
            ' icon.
            Me.linLockIcon.BackgroundImage = Me.LockImageList.Images(0)
        Else
            Me.linLockIcon.BackgroundImage = Nothing
        End If

        ' 表示中の伝票の伝票年月でガイドの開始年月日を再設定
        Dim objDenYear As Object = GetDenpyoDateNenGappi()
        ' A slip date equal to 1900/1/1 counts as no date, and the guide start date falls back to
        ' GetGetsujiSelectorToDate.
        If Not objDenYear.Equals(DateTime.Parse("1900/1/1")) Then
            Me.ValidDate = CType(objDenYear, DateTime)
        Else
            Me.ValidDate = GetGetsujiSelectorToDate()
        End If

        ' Must come before GetSelectRow below, which reads the account row selected by this
        ' assignment to decide whether hojo and bumon are filled.
        Me.uclAitekataKamokuCode.SetNaibuIDDBValue(rowChoboInfo.NAiteKamokuNaibuID)

        '消費税利用
        Dim useShohizei As Boolean
        Dim rowAiteKamokuGuideControl As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim dtChoboDenpyoDate As Date
        ' Tax applicability is judged on the row's own DenpyoDate, or on ValidDate when that date
        ' is null.
        If Not rowChoboInfo.IsDenpyoDateNull Then
            dtChoboDenpyoDate = rowChoboInfo.DenpyoDate
        Else
            dtChoboDenpyoDate = Me.ValidDate
        End If

        useShohizei = IsUseShohizei(dtChoboDenpyoDate)

        '会計年度等によってガイドを変更
        RefleshLinkByAitekataKamoku(False)

        rowAiteKamokuGuideControl = Me.uclAitekataKamokuCode.GetSelectRow()

        ' A null account row, or one without HojoShiyoKbn, clears the hojo control instead of
        ' loading the stored ID.
        If Not rowAiteKamokuGuideControl Is Nothing AndAlso rowAiteKamokuGuideControl.HojoShiyoKbn Then
            Me.uclAitekataHojoCode.SetNaibuIDDBValue(rowChoboInfo.AiteHojoNaibuID)
            '相手科目による補助引用ガイド制御
            RefleshLinkByAitekataHojo(False, True)
        Else
            Me.uclAitekataHojoCode.DBValue = DBNull.Value
        End If

        If Not rowAiteKamokuGuideControl Is Nothing Then
            ' Bumon is filled when bumon is in use and the account allows it, or when project is
            ' in use and the account allows projects. In every other case the control is cleared.
            If (Me.IsUseBumon AndAlso rowAiteKamokuGuideControl.BumonShiyoKbn) OrElse
               (Me.IsUseProject AndAlso rowAiteKamokuGuideControl.ProjectShiyoKbn) Then
                Me.uclAitekataBumonCode.SetNaibuIDDBValue(rowChoboInfo.NAiteBumonNaibuID)
            Else
                Me.uclAitekataBumonCode.DBValue = DBNull.Value
            End If
        Else
            Me.uclAitekataBumonCode.DBValue = DBNull.Value
        End If

        ' When tax does not apply, the chobo tax fields and the counterpart tax controls are not
        ' assigned and keep their earlier values.
        If useShohizei Then
            Me.choboInputKbn = rowChoboInfo.NChoboInputKbn
            Me.choboKazeiKbn = rowChoboInfo.NChoboKazeiKbn
            Me.choboSeikyuKbn = rowChoboInfo.NChoboSeikyuKbn

            Me.uclAitekataInputKbn.DBValue = rowChoboInfo.NAiteInputKbn
            Me.uclAitekataKazeiKbn.DBValue = rowChoboInfo.NAiteKazeiKbn
            Me.uclAitekataSeikyuKbn.DBValue = rowChoboInfo.NAiteSeikyuKbn
            SetSeikyuKbnBackColor("")

            ' While quoting from the dictionary, both tax-rate values pass through
            ' ReplaceZeiritsuKbn before display.
            If Me.JishoInyoKbn Then
                Me.choboZeiritsuKbn = ReplaceZeiritsuKbn(rowChoboInfo.NChoboZeiritsuKbn)
                Me.uclAitekataZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(rowChoboInfo.NAiteZeiritsuKbn)
            Else
                Me.choboZeiritsuKbn = rowChoboInfo.NChoboZeiritsuKbn
                Me.uclAitekataZeiritsuKbn.DBValue = rowChoboInfo.NAiteZeiritsuKbn
            End If
        End If

        ' Amounts are first taken from the nullable N properties, and the errors on both boxes are
        ' cleared right after.
        Me.txtNyukingaku.DBValue = rowChoboInfo.NNyukinKingaku
        Me.txtShukkingaku.DBValue = rowChoboInfo.NShukkinKingaku
        '前回値退避エラーにより、NyukinkingakusyuukeiNaibuIDを設定するタイミングでエラーがクリアされている
        Me.txtNyukingaku.ClearError()
        Me.txtShukkingaku.ClearError()

        ' If AiteInputKbn is "1", the shown amount is stored amount plus tax and the tax-excluded
        ' amount is the stored amount, so 1000 with tax 100 shows 1100 and 1000. Otherwise the
        ' stored amount is kept and tax is subtracted: 1100 with tax 100 gives 1000 tax-excluded.
        ' When both sides are non-null, txtZeinukiKingaku ends with the shukkin result because it
        ' is written last.
        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Kanzan) Then
            If rowChoboInfo.AiteInputKbn = "1" Then
                If Not rowChoboInfo.IsNyukinKingakuNull Then
                    Me.txtNyukingaku.DBValue = rowChoboInfo.NyukinKingaku + rowChoboInfo.ShohizeiKingaku
                    Me.txtZeinukiKingaku.DBValue = rowChoboInfo.NyukinKingaku
                End If
                If Not rowChoboInfo.IsShukkinKingakuNull Then
                    Me.txtShukkingaku.DBValue = rowChoboInfo.ShukkinKingaku + rowChoboInfo.ShohizeiKingaku
                    Me.txtZeinukiKingaku.DBValue = rowChoboInfo.ShukkinKingaku
                End If
            Else
                If Not rowChoboInfo.IsNyukinKingakuNull Then
                    Me.txtNyukingaku.DBValue = rowChoboInfo.NNyukinKingaku
                    Me.txtZeinukiKingaku.DBValue = rowChoboInfo.NyukinKingaku - rowChoboInfo.ShohizeiKingaku
                End If
                If Not rowChoboInfo.IsShukkinKingakuNull Then
                    Me.txtShukkingaku.DBValue = rowChoboInfo.NShukkinKingaku
                    Me.txtZeinukiKingaku.DBValue = rowChoboInfo.ShukkinKingaku - rowChoboInfo.ShohizeiKingaku
                End If
            End If
        End If

        If useShohizei Then
            Me.txtShohizeiKbn.DBValue = rowChoboInfo.NShohizeiTorihikiKbn
            Me.txtShohizeigaku.DBValue = rowChoboInfo.NShohizeiKingaku
            Me.txtShohizeigaku.IsOverWrite = rowChoboInfo.IsZeigakuOverWrite

            'ガイドデータがない場合、テキストエディターの設定が制御されないので強制呼出し
            Me.KingakuAreaControl(True)
        Else
            ' Without tax, the tax box becomes view-only and is skipped by Tab, and the
            ' tax-excluded box is hidden and emptied.
            Me.txtShohizeiKbn.DBValue = DBNull.Value
            Me.txtShohizeigaku.DBValue = DBNull.Value
            Me.txtShohizeigaku.IsOverWrite = False
            Me.txtShohizeigaku.ViewOnly = True
            Me.txtShohizeigaku.TabStop = False
            Me.txtZeinukiKingaku.Visible = False
            Me.txtZeinukiKingaku.DBValue = DBNull.Value

            '税抜が表示されていない時用に縦方向の位置を上寄せにする
            If Me.txtNyukingaku.TextVAlign <> 2 Then
                Me.txtNyukingaku.TextVAlign = 2
                Me.txtNyukingaku.TextMargins = New Margins(1, 1, 1, 1)
            End If

            If Me.txtShukkingaku.TextVAlign <> 2 Then
                Me.txtShukkingaku.TextVAlign = 2
                Me.txtShukkingaku.TextMargins = New Margins(1, 1, 1, 1)
            End If

            Me.txtKakuchoTekiyo.Text = ""

        End If

        ' Read-only state of the amount boxes is recomputed after the amounts and the tax mode are
        ' in place.
        SetReadOnlyNyukingaku()
        SetReadOnlyShukkingaku()

        ' Tekiyo furigana is cleared with each display. txtKakuchoTekiyo is reassigned from
        ' NTokureiName right after, so the blanking in the no-tax branch is overwritten.
        Me.uclTekiyo.DBValue = rowChoboInfo.NTekiyo
        Me.uclTekiyo.ClearFurigana()
        ' 独自仕様での拡張摘要を表示する
        Me.txtKakuchoTekiyo.DBValue = rowChoboInfo.NTokureiName

        If Not isShowShiwakeDenpyo Then
            ' Additional info is looked up by the row's SerialNumber. The shiwake path passes 0
            ' instead and leaves the fusen control holding its previous values.
            Me.SetAdditionalInfoControl(rowChoboInfo.SerialNumber, Me.lblAdditionalInfoInput)

            Me.uclFusen.ClipNoteTitleText = rowChoboInfo.FusenTitle
            Me.uclFusen.ClipNoteText = rowChoboInfo.FusenText
            ' A null FusenColorKbn maps to ClipNoteColorType.None. Any other value is cast
            ' directly to the enum.
            If rowChoboInfo.IsFusenColorKbnNull Then
                Me.uclFusen.ClipNoteColorType = ZaiFwConst.ClipNoteColorType.None
            Else
                Me.uclFusen.ClipNoteColorType = CType(rowChoboInfo.FusenColorKbn, ZaiFwConst.ClipNoteColorType)
            End If
        Else
            SetAdditionalInfoControl(0, Me.lblAdditionalInfoInput)
        End If

        Me.uclKakuninMark.SetKakuninMarkNaibuID(rowChoboInfo.KakuninMarkNaibuID)
        Me.txtGenzaiZandaka.DBValue = rowChoboInfo.NGenzaiZandaka

        ' 消費税情報が日付指定に依存する為、消費税ガイドについては日付が異なる場合時のみ再ビルドする
        If Me.CurrentImplantGuide Is Me.ShohizeiGuide Then
            ' Rebuilds only when the shohizei guide is the current implant guide and was last
            ' built for a date other than the ValidDate set above.
            If Not Me.ShohizeiGuide.ShowGuideValidDate = Me.ValidDate Then
                Me.ShohizeiGuide.ReBuildGuide()
            End If
        End If

        '再描画を許可
        If Me.ActiveControl IsNot Nothing AndAlso
            Me.ActiveControl Is Me.uclKamokuCode Then
            ' Otherwise the filter stays at All, as set at the start of this method.
            Me.KamokuGuide.DispDataFilter = ZaiFwSwKamokuGuideData.DispFilterKbn.Chobo
        End If
        MyBase.SetSheetRedraw(True)

    End Sub

#End Region


End Class
