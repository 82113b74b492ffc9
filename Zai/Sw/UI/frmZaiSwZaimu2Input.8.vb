' Belongs to the journal-entry input form. It stores per-control input settings and writes voucher
' data to the database. SetInputSettei matches a control's Name to one field and stores the given
' value in the first row of the input-settings table. WriteDB has two paths. In main or sub input
' mode it saves the current input, asks how many updates other users have made, and then either
' rebinds the voucher view or reflects those updates. Otherwise it finalises temporary data
' through a service gateway, and only when a split has been added. IsAddedBunsan is cleared on
' every path.
Imports Jalnorex.Ixvorio.Zai.Bm.UI
Imports Jalnorex.Ixvorio.Zai.Hj.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports GrapeCity.Win.MultiRow
Imports ZaiFwDataAlias = Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData


Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase


#Region "証憑入力情報設定保持用メソッド"

    ''' <summary>
    ''' 証憑入力情報設定を取得する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="val"></param>
    ''' <remarks>証憑入力情報設定を取得するメソッドを追加</remarks>
    Private Sub SetInputSettei(ByVal sender As Object, ByVal val As String)

        ' Senders that are not controls are ignored, because the mapping below needs the control's
        ' Name.
        If Not TypeOf sender Is Control Then
            Exit Sub
        End If

        Dim ctrl As Control = DirectCast(sender, Control)
        ' Names are compared at run time, so a name matching no case changes nothing. Every
        ' setting goes to row 0 only, so that row must exist before this is called.
        Select Case ctrl.Name

            Case txtDenpyoNumber.Name
                InputSetteiData.M_ZaiInputSettei(0).TanitsuDenpyoNumberInputSettei = val

            Case txtDenpyoDateMonth.Name
                InputSetteiData.M_ZaiInputSettei(0).TanitsuMonthInputSettei = val

            Case txtDenpyoDateDay.Name
                InputSetteiData.M_ZaiInputSettei(0).TanitsuDayInputSettei = val

            Case chkNaibuTorihikiKbn.Name '内部取引区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuNaibuTorihikiInputSettei = val

            Case uclKariKamokuCode.Name '借方-科目コード
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKariKamokuInputSettei = val

            Case uclKariHojoCode.Name '借方-補助コード
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKariHojoInputSettei = val

            Case uclKariBumonCode.Name '借方-部門コード
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKariBumonInputSettei = val

            Case uclKariInputKbn.Name '借方-入力区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKariInputKbnInputSettei = val

            Case uclKariZeiritsuKbn.Name '借方-税率区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKariZeiritsuKbnInputSettei = val

            Case uclKariKazeiKbn.Name '借方-課税区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKariKazeiKbnInputSettei = val

            Case uclKariSeikyuKbn.Name '借方-請求区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKariSeikyuKbnInputSettei = val

            Case uclKashiKamokuCode.Name '貸方-科目コード
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiKamokuInputSettei = val

            Case uclKashiHojoCode.Name '貸方-補助コード
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiHojoInputSettei = val

            Case uclKashiBumonCode.Name '貸方-部門コード
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiBumonInputSettei = val

            Case uclKashiInputKbn.Name '貸方-入力区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiInputKbnInputSettei = val

            Case uclKashiZeiritsuKbn.Name '貸方-税率区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiZeiritsuKbnInputSettei = val

            Case uclKashiKazeiKbn.Name '貸方-課税区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiKazeiKbnInputSettei = val

            Case uclKashiSeikyuKbn.Name '貸方-請求区分
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKashiSeikyuKbnInputSettei = val

            Case uclTekiyo.Name '摘要
                InputSetteiData.M_ZaiInputSettei(0).TanitsuTekiyoInputSettei = val

            Case txtKakuchoTekiyo.Name '拡張摘要
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKakuchoTekiyoInputSettei = val

            Case uclFusen.Name  '付箋
                InputSetteiData.M_ZaiInputSettei(0).TanitsuFusenInputSettei = val


            Case uclKakuninMark.Name '確認マーク
                InputSetteiData.M_ZaiInputSettei(0).TanitsuKakuninMarkInputSettei = val

        End Select

    End Sub

#End Region


#Region "伝票データのＤＢ書込"

    ''' <summary>
    ''' 伝票データのＤＢ書込を行う
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Sub WriteDB(Optional ByVal isGetsujiSelecterMode As Boolean = False)

        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            'メインorサブ入力区分の場合

            If Me.IsAddedBunsan Then
                '分算済みの場合

                'インターフェイス情報の仮ファイルの仮登録フラグを削除し、ＤＢに書き込む
                Me.ShiwakeWriteKariDBToHonDB()

                '---削除された伝票----
                For Each deleteDr As DataRow In Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("DenpyoKanriNumber Is Not Null")
                    ' Each row that has a voucher management number has it cleared. AcceptChanges
                    ' follows, so this edit is committed in memory rather than left as a pending
                    ' change.
                    DirectCast(deleteDr, ZaiFwDataAlias.C_ZaiTannitsuInfoRow).SetDenpyoKanriNumberNull()
                Next
                '--------------------


                '-----追加データ-----
                For Each _InsertDr As DataRow In Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("(ActionKbn Is Not Null) OR (KoshinKbn Is Not Null)")
                    ' A row flagged by either column has both columns cleared, so no row keeps
                    ' either flag after this loop.
                    DirectCast(_InsertDr, ZaiFwDataAlias.C_ZaiTannitsuInfoRow).SetActionKbnNull()
                    DirectCast(_InsertDr, ZaiFwDataAlias.C_ZaiTannitsuInfoRow).SetKoshinKbnNull()
                Next
                '-------------------

                Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

                'エラーの出るなしをチェックしたり、DBに書き込みする前に
                '一度入力内容を保持する
                '保持した内容は後でメッセージの表示が終わったあとで使用する
                Me.SaveInputBeforeOtherUserReflect()

                ' The returned count decides the display step. Zero rebinds the view, and any
                ' other value reflects the other users' data.
                Dim count As Integer = Me.GetOtherUserUpdateData()

                '伝票選択モードの場合は、差し込み内容で置き換える
                '理由：適用の数字部分と学校名、部署名の変換が必要。
                ' 　 　また、再表示前にFilter掛けすれば解消するが置き換えのタイミングを完了ボタンと統一する為
                Dim tempFilterString As String = ShiwakeDataView.RowFilter

                ' The view is replaced by the table's default view. The old RowFilter is copied
                ' across so the same rows stay visible. For example, a filter of "A = 1" still
                ' applies afterwards.
                ShiwakeDataView = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.DefaultView
                ShiwakeDataView.RowFilter = tempFilterString

                ' Rebinding and reflecting are alternatives here: exactly one of them runs for any
                ' count.
                If count = 0 Then
                    Me.ReBindShiwakeDenpyo(False)
                Else
                    Me.OtherUserDataReflect(True)
                End If

            Else
                '未分算の場合

                'エラーの出るなしをチェックしたり、DBに書き込みする前に
                '一度入力内容を保持する
                '保持した内容は後でメッセージの表示が終わったあとで使用する
                Me.SaveInputBeforeOtherUserReflect()

                Dim count As Integer = Me.GetOtherUserUpdateData()

                ' On this path the view is replaced only when the count is above one. A count of
                ' one reflects other users' data against the existing view.
                If count > 1 Then

                    '伝票選択モードの場合は、差し込み内容で置き換える
                    '理由：適用の数字部分と学校名、部署名の変換が必要。
                    ' 　 　また、再表示前にFilter掛けすれば解消するが置き換えのタイミングを完了ボタンと統一する為
                    Dim tempFilterString As String = ShiwakeDataView.RowFilter
                    ShiwakeDataView = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.DefaultView
                    ShiwakeDataView.RowFilter = tempFilterString
                End If

                ' A zero count leaves the screen as it is on this path. No rebind happens, unlike
                ' the split path.
                If count > 0 Then
                    Me.OtherUserDataReflect(True)
                End If

            End If


            ' Only main input mode writes the main input data with "0", and only outside
            ' month-selection mode. Sub input mode never reaches this call.
            If Not isGetsujiSelecterMode AndAlso Me.MainInputKbn Then
                '月次選択モードで無い場合
                Me.WriteDBSetMainInputData("0")

            End If

        Else

            ' Outside main and sub input mode, nothing is written here unless a split was added.
            If Me.IsAddedBunsan Then
                '分算タグ設定変更への対応
                Dim suitochoLogicGW As New Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway.ZaiSwSuitochoLogicGW
                suitochoLogicGW.FixedTempData(Me.UserContext)
            End If

        End If

        ' Cleared on every path, so the next call starts as not split unless the flag is set
        ' again.
        Me.IsAddedBunsan = False

    End Sub

#End Region


End Class
