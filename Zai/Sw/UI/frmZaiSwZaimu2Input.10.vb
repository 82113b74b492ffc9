' This partial form class positions, refreshes and configures the journal-entry list shown in the
' input screen. ShowInputArea checks that a serial number exists in the C_ZaiTannitsuInfo table
' and that the input area is enabled. It then finds that row's index in ShiwakeDataView and hands
' the index to ScrollDenpyo, which moves the vertical scrollbar. RefreshShiwakeData re-sorts and
' rebinds the grid with redraw suspended, scrolls to the end and reinitialises the balance guide,
' all inside a progress dialog. KinoSelectAfterZandakaDisp compares the saved previous
' balance-display settings with the first basic-info row to decide whether the guide must be
' disposed before it is reinitialised.
Option Strict On

Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI


Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase

    '■■ 画面状態 ■■

    '前回残高表示有無
    '前回表示位置
    '前回文字列サイズ

    Public Overrides Sub ShowInputArea(ByVal targetDenpyoNaibuID As Integer)

        'データの存在をチェック
        Dim rows() As DataRow = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select( _
                                                String.Format("SerialNumber = {0}", targetDenpyoNaibuID.ToString))
        '存在しない場合は何もしない
        If rows.Length.Equals(0) Then
            ' DataTable.Select filters on the serial number, and zero matches raise an exception
            ' rather than returning quietly.
            Throw New Pap05ArgumentException("指定された一連番号の伝票は存在しません。")
        End If

        '状態をチェック
        If CurrentInputAreaMode = InputAreaMode.Disabled Then
            ' The mode is checked after existence, so an unknown serial is reported first even
            ' when the area is disabled.
            Throw New Pap05InvalidOperationException("伝票が表示できる状態ではありません。")
        End If

        '表示する対象のスクロール開始位置を表示行数の範囲内に設定する
        For i As Integer = 0 To ShiwakeDataView.Count - 1
            ' The scroll value is the row's index in the sorted view, not in the table, and a
            ' serial that is absent from the view leaves the scroll position unchanged.
            Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = CType(ShiwakeDataView(i).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

            If targetDenpyoNaibuID.Equals(row.SerialNumber) Then
                'スクロール処理
                ScrollDenpyo(i)

                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' The view index is clamped to the scrollbar Maximum; for example, the count 30 passed by
    ''' RefreshShiwakeData becomes 25 when Maximum is 25.
    ''' </summary>
    Private Sub ScrollDenpyo(ByVal value As Integer)

        'Designerモードの時はスルー
        If Me.DesignMode = True Then
            Exit Sub
        End If

        'スクロール開始位置を表示行数の範囲内に設定する
        If Me.vsbDenpyoIchiran.Maximum < value Then
            value = Me.vsbDenpyoIchiran.Maximum
        End If

        ' Assigning an unchanged Value raises no ValueChanged event, so the handler is called
        ' directly to make the list follow the position anyway.
        If Me.vsbDenpyoIchiran.Value = value Then
            Me.vsbDenpyoIchiran.Value = value
            vsbDenpyoIchiran_ValueChanged(vsbDenpyoIchiran, New EventArgs)
        Else
            Me.vsbDenpyoIchiran.Value = value
        End If

        'スクロールバー再描画
        vsbDenpyoIchiran.Refresh()
    End Sub

    ''' <summary>
    ''' 画面の情報を取得し、MultiRowControlと
    ''' スクロールバーのリフレッシュ処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' ・「複数選択可」チェックボックスのON/OFF時
    ''' ・「削除」ボタン押下時
    ''' </remarks>
    Private Sub RefreshShiwakeData(ByVal modifiedSerialNumber() As Integer)

        'Wait Dialogの表示開始
        ShowProgress(True)

        'ソートを行う
        Me.SortTannitsuData()

        '全体を再描画しないようにする
        Me.dgdShiwakeDenpyo.Redraw = False

        'データセット
        Me.ShiwakeDataView = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.DefaultView

        '修正２４１８時、ＭｕｌｔｉＲｏｗＣｏｎｔｒｏｌのオート計算をＯｆｆにする
        Me.dgdShiwakeDenpyo.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.Manual

        '画面の状態を設定
        Me.RefreshForm()

        '伝票情報の再バインド（計算は行わない）
        Me.ReBindShiwakeDenpyo(False)

        '全体を再描画するようにする
        Me.dgdShiwakeDenpyo.Redraw = True

        'スクロール位置を初期化
        'SB#1738 伝票入力状態の一覧表示で、１番下へ配置
        Me.ScrollDenpyo(Me.ShiwakeDataView.Count)

        ' 残高表示をさせる場合
        Me.InitZandakaGuide(False)

        '月次の選択の状態を設定
        Me.UpdateGetsujiSelecter()

        'Wait Dialogの表示終了
        Me.CloseProgress()

    End Sub


    ''' <summary>
    ''' When ZandakaDispKbn differs from the saved value, the If block is skipped and execution
    ''' falls into DisposeLabel. With the same Kbn, a changed position, a changed font-optimisation
    ''' flag or isReDraw also disposes the guide, and otherwise the existing guide is kept.
    ''' </summary>
    Private Sub KinoSelectAfterZandakaDisp(Optional isReDraw As Boolean = False)

        ' 残高表示の設定が変わっていない場合
        If Me.befZandakaDispKbn = BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn Then

            ' The saved font flag is compared with ZandakaKamokuNaibuID5 inverted, so a value of 1
            ' means False and any other value means True.
            If Not befZandakaDispPosition.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition) Then
                ' 残高表示位置が変わっている
                GoTo DisposeLabel ' 破棄処理へ
            ElseIf Not befZandakaDispOptimumFont.Equals(If(BasicInfoData.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 = 1, False, True)) Then
                ' 残高表示最適化が変わっている
                GoTo DisposeLabel ' 破棄処理へ
            ElseIf isReDraw Then
                ' 再描画が指定されている
                GoTo DisposeLabel ' 破棄処理へ
            End If

            ' 残高ガイドは破棄せずに初期化処理へ
            GoTo InitLabel

        End If

DisposeLabel:

        ' 残高表示をさせないに変わっている場合は、ラベルの破棄
        If Me.m_zandakaGuide IsNot Nothing Then
            ' The guide is deleted, then disposed, and the field is cleared so that later Nothing
            ' checks see no guide.
            Me.m_zandakaGuide.DeleteGuide()
            Me.m_zandakaGuide.Dispose()
            Me.m_zandakaGuide = Nothing
        End If

' Both paths end here, and InitZandakaGuide(True) runs whether or not the guide was disposed.
InitLabel:

        ' 残高表示させないの場合は、アラート1行を無くす
        Me.InitZandakaGuide(True)

    End Sub

    ''' <summary>
    ''' Initialデータ取得処理
    ''' </summary>
    ''' <remarks>10月以降の対応により、追加。</remarks>
    Public Overrides Sub GetInitData()
        '初期画面が表示された時は、データを取得していないので
        If Not Me.DataHolder Is Nothing Then
            ' A non-Nothing DataHolder means the data is already loaded, so no second loading
            ' thread is started.
            Exit Sub
        End If

        Me.InitDataThread = New System.Threading.Thread(AddressOf Me.GetDataFromLogic)
        ' As a background thread, the loader does not keep the process alive when the form closes.
        Me.InitDataThread.IsBackground = True
        Me.InitDataThread.Start()
    End Sub

    Protected Overrides Function GetChangeUnFixLock(Optional ByVal tsukisu As Integer = 0) As Boolean

        '仮締め解除用判定処理
        If tsukisu = 0 Then
            ' With no month count given, the count comes from the date fields, plus 13 when KiKbn
            ' is not 1; for example, KiKbn 2 with GetTsukisu returning 4 gives 17.
            tsukisu = GetTsukisu(CInt(Me.txtDenpyoDateMonth.CalculateValue), CInt(Me.txtDenpyoDateDay.CalculateValue)) + If(Me.KiKbn = 1, 0, 13)
        End If

        ' Only Locked and the two temporarily-fixed states return True.
        Select Case Me.GetsujiButtonDecisionState(tsukisu)
            Case ZaiFwGetsujiSelector.TsukiState.Locked, ZaiFwGetsujiSelector.TsukiState.TemporarilyFixedSales, ZaiFwGetsujiSelector.TsukiState.TemporarilyFixedExpenditures
                Return True

            Case Else
                Return False

        End Select

    End Function

    Friend Overrides Sub CallRenzokuSearchShiji()
        Me.ShowRenzokuSearchShiji(-1, -1, Nothing)
    End Sub

    ''' <summary>
    ''' ショートカットガイド使用の有無を返す。
    ''' </summary>
    ''' <value>ショートカットガイド使用の有無</value>
    ''' <returns>ショートカットガイド使用の有無</returns>
    Protected Overrides Function IsUseShortcutGuide() As Boolean
        ' The shortcut guide is used only while the grid has no selection ranges.
        If Me.dgdShiwakeDenpyo.GetSelectionRanges.Length = 0 Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 仕訳明細の並び順を取得します（SQLのソート文字列）.
    ''' </summary>
    ''' <returns>仕訳明細の並び順</returns>
    Protected Overrides Function GetShiwakeSortKey() As String

        ' The setting is compared as a string, and any value other than "1" or "2" falls back to
        ' input order. Every key ends with SerialNumber, so rows that tie on the other columns
        ' still sort in a fixed order.
        Select Case BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber

            Case "1" '日付順
                Return "Tsukisu ASC, DenpyoDate ASC, DenpyoNumber ASC, InputSortNumber ASC, SerialNumber ASC"

            Case "2" '伝票番号順
                Return "Tsukisu ASC, DenpyoNumber ASC, InputSortNumber ASC, SerialNumber ASC"

            Case Else '入力順

                Return "InputSortNumber ASC, SerialNumber ASC"

        End Select

    End Function


End Class
