' Loads, saves and refreshes the journal rows behind this ledger input screen. GetDataFromLogic
' fills ShiwakeInterfaceData.TannitsuInfoDs only when MainInputKbn or SubInputKbn is set. On the
' first call it queries the rows and caches them in ShiwakeInputBaseDataHolder, and later calls
' reuse that cache. WriteDB runs when input mode is on and merges other users' updates through
' OtherUserShiwakeReflect, which rebuilds ChoboInfoDs from TannitsuInfoDs and rebinds
' ShiwakeDataView. WriteDB also clears IsAddedBunsan on every path. ProcessDialogKey sends key
' handling to three specific controls and leaves the rest to the base form.
Partial Public Class frmZaiSwSuitochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region " 定数 "
#End Region ' 定数

#Region " 宣言 "

#End Region ' 宣言

#Region " プロパティ "

#End Region ' プロパティ

#Region " パブリックメソッド "

    ''' <summary>
    ''' 業務固有によるデータの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataFromLogic()

        ' Both cultures are fixed to ja-JP with user overrides turned off, so culture-dependent
        ' parsing and formatting on this thread follow the default ja-JP settings.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP", False)
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("ja-JP", False)

        ' Without either input flag the screen gets an empty dataset, not queried rows.
        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            Me.ShiwakeInterfaceData = New Zai.Sw.Data.ZaiSwShiwakeInterfaceData()
            Me.ShiwakeInterfaceData.Hyojikeishiki = Zai.Fw.UI.ZaiFwUIUtil.SuitouHyoujikeishiki.Shiwake
            Me.ShiwakeInterfaceData.ChoboInfoDs = Nothing

            '初回起動時
            If IsNothing(Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs) Then
                'Logic層より日付が初期日付の場合は最新入力月の仕訳データをとってくる。
                Dim tsukiDs As Zai.Fw.Data.CZaiTsukisuData = TsukisuCalcGW.GetTsukiInfoDBLess(UserContext, 1, Me.ShiwakeInputStartMonth)
                ' The range spans only months flagged ShiwakeInputUmu. For example, if April to
                ' June are flagged, it runs from April's KikanFrom to June's KikanTo. With no
                ' flagged row, Compute yields DBNull and the Date conversion throws.
                Dim firstDate As Date = CType(tsukiDs.C_ZaiTsukisu.Compute("MIN(KikanFrom)", "ShiwakeInputUmu = True"), Date)
                Dim lastDate As Date = CType(tsukiDs.C_ZaiTsukisu.Compute("MAX(KikanTo)", "ShiwakeInputUmu = True"), Date)
                Me.ShiwakeInterfaceData.TannitsuInfoDs = CType(New ServiceGateway.ZaiSwSuitochoInputLogicGW().GetShiwakeListBySerialNumber( _
                    UserContext, firstDate, lastDate, 0, Me.BasicInfoData, Nothing), Zai.Fw.Data.CZaiTannitsuInfoData)
                ' Caching the loaded dataset makes the next call take the reuse branch below.
                Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs = Me.ShiwakeInterfaceData.TannitsuInfoDs
            Else
                '2回目の起動時
                Me.ShiwakeInterfaceData.TannitsuInfoDs = Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs
                ' Reused rows are re-sorted before display.
                SortTannitsuData()
            End If
        Else
            ' The empty dataset gives the AcceptChanges call below a non-null table.
            Me.ShiwakeInterfaceData = New Zai.Sw.Data.ZaiSwShiwakeInterfaceData()
            Me.ShiwakeInterfaceData.TannitsuInfoDs = New Zai.Fw.Data.CZaiTannitsuInfoData()
            Me.ShiwakeInterfaceData.Hyojikeishiki = Zai.Fw.UI.ZaiFwUIUtil.SuitouHyoujikeishiki.Shiwake
        End If
        ' Marks every loaded row Unchanged, so later edits are tracked from this baseline.
        ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
    End Sub

#End Region ' パブリックメソッド

#Region " オーバーライドメソッド "

    ''' <summary>
    ''' データベース書き込み
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub WriteDB(Optional ByVal isGetsujiSelecterMode As Boolean = False)
        If Me.MainInputKbn OrElse Me.SubInputKbn Then

            If Me.IsAddedBunsan Then
                ' ShiwakeWriteKariDBToHonDB runs before the row flags below are cleared.
                ShiwakeWriteKariDBToHonDB()

                '分散時には削除時の作成データがそのまま残ることで登録時に正しい伝票操作区分で書き込みできないため、
                '書き込み時にクリアする。
                Dim targetDatas As DataRow() = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("DenpyoKanriNumber Is Not Null")
                ' Select returns only rows whose DenpyoKanriNumber has a value.
                For Each targetData As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In targetDatas
                    targetData.SetDenpyoKanriNumberNull()
                Next

                ' A row with either flag set has both flags cleared.
                targetDatas = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("(ActionKbn Is Not Null) OR (KoshinKbn Is Not Null)")
                For Each targetData As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In targetDatas
                    targetData.SetActionKbnNull()
                    targetData.SetKoshinKbnNull()
                Next

                ' Accepting here keeps the cleared flags from counting as pending edits.
                Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

                SaveInputBeforeOtherUserReflect()

                ' Any positive result merges other users' data. Only 1 or 3 also resets the ledger
                ' account name, so 2 merges but keeps the name.
                Dim updateResult As Integer = GetOtherUserUpdateData()
                If 0 < updateResult Then
                    OtherUserShiwakeReflect(True)
                    OtherUserDataReflect(True)
                End If
                If 1 = updateResult OrElse 3 = updateResult Then
                    ReSetChoboKamokuName()
                End If

                ' Repainting is suspended while the grid rebinds, then restored.
                dgdShiwakeDenpyo.Redraw = False
                ReBindShiwakeDenpyo()
                dgdShiwakeDenpyo.Redraw = True

            Else

                SaveInputBeforeOtherUserReflect()

                Dim updateResult As Integer = GetOtherUserUpdateData()
                If 0 < updateResult Then
                    OtherUserShiwakeReflect(True)
                    OtherUserDataReflect(True)
                End If

                If 1 = updateResult OrElse 3 = updateResult Then
                    ReSetChoboKamokuName()
                End If

                dgdShiwakeDenpyo.Redraw = False
                ReBindShiwakeDenpyo()
                dgdShiwakeDenpyo.Redraw = True

            End If

            '本支所・単利試算表の場合は本所のデータファイルに書き込み
            If Not isGetsujiSelecterMode AndAlso Me.MainInputKbn Then
                ' Skipped in month-selector mode, or when only SubInputKbn is set.
                WriteDBSetMainInputData("1")
            End If

        Else
            '読み取り専用画面にて背景色の復元用に
            If Me.IsAddedBunsan Then
                ' In read-only mode the server-side FixedTempData call happens only when
                ' IsAddedBunsan is set.
                Dim suitochoLogicGW As New ServiceGateway.ZaiSwSuitochoLogicGW
                suitochoLogicGW.FixedTempData(Me.UserContext)
            End If
        End If

        ' Reset on every path, so the next WriteDB does not repeat the IsAddedBunsan handling.
        Me.IsAddedBunsan = False

    End Sub

#End Region ' オーバーライドメソッド

#Region " イベントハンドラ "

#End Region ' イベントハンドラ

#Region " privateメソッド "


    ''' <summary>
    ''' 他ユーザによる更新分を画面表示データに反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OtherUserShiwakeReflect(ByVal isOtherUserUpdate As Boolean)

        ' Nothing is rebuilt unless multi-user mode is on, a merge was requested and
        ' ChoboKamokuNaibuId is not -1.
        If Not Zai.Fw.UI.ZaiFwUIUtil.IsMultiUserEnable Then
            Exit Sub
        End If

        If Not isOtherUserUpdate OrElse Me.ChoboKamokuNaibuId = -1 Then
            Exit Sub
        End If

        '帳簿データを作成する
        Dim suitochoLogicGW As New ServiceGateway.ZaiSwSuitochoLogicGW

        ' The previous ledger dataset is disposed before it is replaced.
        If Not IsNothing(ShiwakeInterfaceData.ChoboInfoDs) Then
            ShiwakeInterfaceData.ChoboInfoDs.Dispose()
        End If

        ' Rebuilds the ledger rows from the current TannitsuInfoDs, using the first BasicInfoData
        ' row for display and sort settings.
        ShiwakeInterfaceData.ChoboInfoDs = suitochoLogicGW.ConvertTannitsuToSuitocho( UserContext, _
                    Me.ChoboKamokuNaibuId, Me.ChoboKamokuKariKashiKbn, Me.ChoboHojoNaibuId, Me.ChoboBumonNaibuId, _
                    BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn, BasicInfoData.M_ZaiBasicInfo(0).SuitouchoIchiranDispKbn, _
                    BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber, _
                    ShiwakeInterfaceData.TannitsuInfoDs)
        suitochoLogicGW = Nothing

        ' The carry-forward balance row is added only after the new ledger data exists.
        Me.AddTopRowKurikoshiZandaka(CallSuitochoKaishiZandaka())

        '帳簿データを再設定する
        If Not IsNothing(ShiwakeInterfaceData.ChoboInfoDs) AndAlso Not IsNothing(Me.ShiwakeDataView) Then
            ' A fresh DefaultView starts unfiltered, so the old RowFilter is copied onto it.
            Dim rowFilter As String = Me.ShiwakeDataView.RowFilter
            Me.ShiwakeDataView = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.DefaultView
            Me.ShiwakeDataView.RowFilter = rowFilter
        End If

    End Sub

    ''' <summary>
    ''' ProcessDialogKey
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        'Pクライアントと３画面でキーイベントが異なるため、そのイベントが入っている
        '「内部取引」「付箋」「確認」のProcessDialogKeyをオーバーライドする。
        Dim ret As Boolean
        ' Each of these three controls gets its own key handler, and only other controls fall
        ' through to the base form.
        If Me.ActiveControl Is Me.chkNaibuTorihikiKbn Then
            ret = Me.ProcessDialogKeyNaibuTorihikiKbn(keyData)
        ElseIf Me.ActiveControl Is Me.uclFusen Then
            ret = Me.ProcessDialogKeyFusen(keyData)
        ElseIf Me.ActiveControl Is Me.uclKakuninMark Then
            ret = Me.ProcessDialogKeyKakuninMark(keyData)
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
        Return ret
    End Function

#End Region ' privateメソッド

End Class
