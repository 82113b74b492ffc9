' Part of the account-subject input form: it builds change-history rows by comparing two account
' datasets, turns the special-rate cell of a sheet row on or off, and formats and parses the
' "code:name" strings used in combo cells. SetHistoryMaster walks the rows and passes each
' detected change to AddHistoryMasterRow, which stamps it with the user context and appends it to
' the caller's history dataset. SetTokureiEnable relies on GetComboItemName to strip the code
' prefix that GetSeikyuKbnItemValue and GetTokureiItemValue put before names, so all three must
' agree on the colon separator.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Common
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Common
Imports Jalnorex.Ixvorio.Zai.Fw.Parent
Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits frmZaiFwFormBase

#Region "列定数定義"
    ''' <summary>
    ''' 科目情報シートの列定数定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum KanjoKamokuColumn As Integer
        ShiyoKbn = 0                    '使用区分
        KamokuCode = 1                  '科目コード
        KamokuName = 2                  '科目名
        HyojiName = 3                   '表示名
        Furigana = 4                    'フリガナ
        GroupName = 5                   '表示グループ名
        YosoName = 6                    '要素名
        GokeiTenkiKbn = 7               '合計転記区分
        KazeiKbn = 8                    '課税種別
        ZeirituKbn = 9                  '消費税率区分
        ZeiritsuHenkoKbn = 10           '消費税率変更区分
        InputKbn = 11                   '入力区分
        SeikyuKbn = 12                  '請求書区分
        TokureiName = 13                '特例税率区分
        KamokuGuide = 14                '科目ガイド
    End Enum
#End Region
#Region "プライベート変数・定数"
#End Region

#Region "Privateメソッド"
    ''' <summary>
    ''' 履歴マスターより、追加行を追加しします
    ''' </summary>
    ''' <param name="historyMaster">履歴マスタデータ</param>
    ''' <remarks></remarks>
    Private Sub SetHistoryMaster(ByVal historyMaster As ZaiHistoryMasterData)
        ' The time is read once so that every history row added in one call carries the same
        ' timestamp and last-update time.
        Dim dtmNow As Date = Now()
        Dim beforeRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim afterRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        '科目情報シートに表示されている科目情報のうち、更新されたものがあるか検索する
        For Each afterRow In kanjoKamokuDataLoad.M_ZaiKanjoKamoku.Select("", "KamokuCodeChar ASC")
            ' The matching row is looked up in the other dataset by the three-part key of office
            ' ID, internal ID and subject internal ID.
            beforeRow = kanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(afterRow.JimushoID, _
                                                                                             afterRow.NaibuID, _
                                                                                             afterRow.KamokuNaibuID)

            ' A row with no match in kanjoKamokuData adds no history row.
            If beforeRow Is Nothing = False Then
                ' A change of usage flag takes precedence: if the flag and the code or name both
                ' changed, only the flag-change row ("03" or "04") is written.
                If afterRow.ShiyoKbn <> beforeRow.ShiyoKbn Then
                    ' The row's earlier value decides the action: "1" gives "03" and anything else
                    ' gives "04".
                    If beforeRow.ShiyoKbn = "1" Then
                        '無効情報の場合、21'28(07)における履歴種別は20：無効を設定します
                        AddHistoryMasterRow(historyMaster, "03", dtmNow, beforeRow)
                    Else
                        '無効から有効への更新の場合、21'28(07)における履歴種別は21：有効を設定します
                        AddHistoryMasterRow(historyMaster, "04", dtmNow, beforeRow)
                    End If
                ElseIf afterRow.KamokuCode <> beforeRow.KamokuCode _
                    OrElse afterRow.HyojiName <> beforeRow.HyojiName Then
                    '科目コード・表示名が変更されている場合、21'28(07)において、履歴種別に10：更新(コード(名称)）をセットした履歴マスタを作成します
                    AddHistoryMasterRow(historyMaster, "01", dtmNow, beforeRow)
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' 履歴マスター行に追加します
    ''' </summary>
    ''' <param name="historyMaster">履歴マスタ</param>
    ''' <param name="actionKbn">履歴種別</param>
    ''' <param name="updateTime">更新日時</param>
    ''' <param name="afterRow">更新行</param>
    ''' <remarks></remarks>
    Private Sub AddHistoryMasterRow(ByVal historyMaster As ZaiHistoryMasterData _
                                    , ByVal actionKbn As String _
                                    , ByVal updateTime As Date _
                                    , ByVal afterRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        Dim newRow As ZaiHistoryMasterData.M_ZaiHistoryMasterRow  '履歴マスター行

        ' The history row gets its values from beforeRow, so the code and name recorded are those
        ' held in kanjoKamokuData.
        newRow = historyMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
        newRow.NJimushoID = Me.UserContext.JimushoID
        newRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
        newRow.NMasterKbn = "0"    'マスタ区分（"0"は勘定科目固定）
        newRow.NTimeStampDate = updateTime   '更新日時
        newRow.NActionKbn = actionKbn   '履歴種別
        newRow.NUserID = Me.UserContext.User.UserID
        newRow.NKamokuNaibuID = afterRow.KamokuNaibuID  '科目内部ID
        ' The code is padded on the right to four characters, so "12" is stored as "12  "; longer
        ' codes are left unchanged.
        newRow.NCode = afterRow.KamokuCodeChar.PadRight(4)   '科目コード
        newRow.NName = afterRow.HyojiName  '表示名
        newRow.NLastUpdateUserID = Me.UserContext.User.UserID
        newRow.NLastUpdateTime = updateTime
        ' The row is only added to the in-memory dataset; saving it is up to the caller.
        historyMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(newRow)
    End Sub
#End Region

#Region "Privateメソッド"
    ''' <summary>
    ''' 特例税率区分のENABLE設定を行います。
    ''' </summary>
    ''' <param name="rowIndex">変更行Index</param>
    ''' <remarks></remarks>
    Private Sub SetTokureiEnable(ByVal rowIndex As Integer)

        ' The text of the row's cell in column KintoWariMaxByte has its code prefix removed. The
        ' rest is matched against MasterHyojiName, and the first match, or Nothing, is taken.
        Dim seikyu = (From x In seikyuKbnData _
                      Where x.MasterHyojiName = Me.GetComboItemName( _
                            Me.shtKanjoKamoku(KintoWariMaxByte, rowIndex).Text)).FirstOrDefault

        ' Edit mode is allowed only when a billing entry is found and its ControlKbn is "1"; an
        ' empty or unmatched cell falls to the Else branch.
        If seikyu Is Nothing = False AndAlso seikyu.ControlKbn = "1" Then
            '請求区分が記載事項の場合、編集可とする
            Me.shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).Enabled = True
            Me.shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).CanActivate = True
        Else
            '請求区分が記載事項以外の場合、編集不可とする
            Me.shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).Enabled = False
            Me.shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).CanActivate = False
            ' Locking the cell also clears it, so an old special-rate choice is not kept once the
            ' row stops allowing one.
            Me.shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).Text = String.Empty
        End If
    End Sub
#End Region
#Region "Privateメソッド(Get取得処理）"
    ''' <summary>
    ''' 請求区分名称を取得します。
    ''' </summary>
    ''' <param name="seikyuData">請求区分データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSeikyuKbnItemValue(ByVal seikyuData As ZaiFwSeikyuKbnData) As String

        ' The code is left-aligned in a two-character field, so code "1" with name "A" gives "1
        ' :A". GetComboItemName turns that back into "A".
        Return String.Format("{0,-2}:{1}", seikyuData.Code, seikyuData.MasterHyojiName)

    End Function
    ''' <summary>
    ''' 特例税率名称を取得します。
    ''' </summary>
    ''' <param name="tokureiData">特例税率データ</param>
    ''' <returns>特例税率名称</returns>
    ''' <remarks></remarks>
    Private Function GetTokureiItemValue(ByVal tokureiData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) As String

        ' Unlike the billing format, Renban is not padded, so Renban 3 with name "B" gives "3:B".
        Return tokureiData.Renban & ":" & tokureiData.TokureiName

    End Function
    ''' <summary>
    ''' コンボボックスの名称を取得します。
    ''' </summary>
    ''' <param name="value">選択値</param>
    ''' <returns>名称</returns>
    ''' <remarks></remarks>
    Private Function GetComboItemName(ByVal value As String) As String
        ' A blank value or one without a colon returns an empty string, so a cell with no
        ' selection matches no billing entry in SetTokureiEnable.
        If value.Trim = String.Empty OrElse value.IndexOf(":") = -1 Then Return String.Empty

        ' Returns the text after the first colon, so a name that contains a
        ' colon is kept whole.
        Return value.Split(New Char() {":"c}, 2)(1)

    End Function
#End Region
End Class
