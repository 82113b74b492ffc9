' Helpers for the dgdRensoTekiyo grid that decide how a row's tax-related cells react to edits.
' When the input-category cell equals InputKbnZeiGai, the row's tax cells are reset and locked,
' unless the account's internal ID matches one of the two consumption-tax IDs held by the form.
' Combo cells hold "code:name" strings built by the item-value helpers. GetComboItemName recovers
' the name so the billing row can be found to decide whether the special-case name cell is
' editable.
Option Explicit On 
Option Infer On

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmZaiMsRensoTekiyoGenponInput
    Inherits TreePageBase2

#Region "定数"

    '入力区分

    ''' <summary>
    ''' 連想摘要_列Index定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum RensoTekiyoColumn
        ''' <summary>
        ''' Members take values 0 to 6 in declaration order and serve directly as grid column
        ''' indexes, so the order must match the grid layout; SetInPutKbnZeigai also loops over them
        ''' as a range.
        ''' </summary>
        Tekiyo
        Furigana
        KazeiKbn
        ZeiritsuKbn
        InputKbn
        SeikyuKbn
        TokureiName
    End Enum
#End Region

#Region "メンバー変数"

#End Region

#Region "内部共通処理"

    ''' <summary>
    ''' 入力区分：税外（1）がSetされた場合の連想摘要レイアウトSet処理
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="col"></param>
    ''' <remarks></remarks>
    Private Function SetInPutKbnZeigai(ByVal row As Integer, ByVal col As Integer) As Boolean

        '入力区分列のみを対象とする
        If col <> DirectCast(RensoTekiyoColumn.InputKbn, Integer) Then
            ' Return Nothing in a Boolean function yields False, the same result as a non-matching
            ' cell, where the function ends without a Return.
            Return Nothing
        End If

        If dgdRensoTekiyo(row, RensoTekiyoColumn.InputKbn, 0).Text.Equals(InputKbnZeiGai) Then
            ' This check runs before drawing is suspended, so the early False needs no restoring
            ' of Redraw or EditType.
            If IsKariukeKaribaraiShohizeiNaibuID() = True Then
                Return False
            End If

            '再表示のチラツキを防ぐためスプレッドの描画を一時止める　
            dgdRensoTekiyo.EditType = TypeEdit.READ_ONLY
            ' Both settings are switched back only on the success path below; a new exit added in
            ' between would leave the grid read-only and not repainting.
            dgdRensoTekiyo.Redraw = False

            '課税区分欄設定
            dgdRensoTekiyo(row, RensoTekiyoColumn.KazeiKbn, 0).Text = "0"

            'Row情報を更新
            SetKbn(row, "0", "0", "2", String.Empty)

            '税率区分、請求区分、特例名にはデータをセットせず入力禁止にする
            For i As Integer = RensoTekiyoColumn.ZeiritsuKbn To RensoTekiyoColumn.TokureiName
                ' Given the enum order, ZeiritsuKbn to TokureiName covers indexes 3 to 6, so the
                ' InputKbn cell at 4 is disabled along with the tax-rate, billing and special-case
                ' cells.
                dgdRensoTekiyo(row, i, 0).Enabled = False
            Next

            '描画を再開
            dgdRensoTekiyo.Redraw = True
            dgdRensoTekiyo.EditType = TypeEdit.NORMAL
            Return True
        End If
    End Function

    ''' <summary>
    ''' 画面.内部コードと仮受/仮払消費税の内部コードとが一致するか否かを返す。
    ''' </summary>
    ''' <returns>一致ならTrue、それ以外ならFalseを返す。</returns>
    ''' <remarks></remarks>
    Private Function IsKariukeKaribaraiShohizeiNaibuID() As Boolean

        ' A match on either consumption-tax ID blocks the reset in SetInPutKbnZeigai.
        If kamokuNaibuID = kariukeShohizeiNaibuID OrElse _
            kamokuNaibuID = karibaraiShohizeiNaibuID _
        Then
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' 課税区分無効時のメッセージを出せるようにデータ所持
    ''' </summary>
    ''' <param name="filter">フィルタ条件</param>
    ''' <remarks></remarks>
    Private Function GetInvalidKazeiKbnUse(ByVal filter As String) As ZaiFwInvalidKazeiKbnUseSettingData

        Dim result As New ZaiFwInvalidKazeiKbnUseSettingData

        ' Compute counts rows that match the caller's filter joined by "and" to an IN list, so
        ' filter must be a valid DataTable expression. NInt turns the result into an integer, and
        ' any non-zero count sets the flag.
        If NullReplace.NInt(m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.Compute("count(KazeiKbn)", _
                                                                                String.Format("{0} and KazeiKbn in({1})", filter, _
                                                                                "16,26,46,47,56,57,66,67")
                                                                                )) <> 0 Then
            result.IsUseVer27_0 = True
        Else
            result.IsUseVer27_0 = False
        End If

        ' The second code list is counted independently, so both flags can be True.
        If NullReplace.NInt(m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.Compute("count(KazeiKbn)", _
                                                                                String.Format("{0} and KazeiKbn in({1})", filter, _
                                                                                "42,43,44,52,53,54,62,63,64")
                                                                                )) <> 0 Then
            result.IsUseVer27_2 = True
        Else
            result.IsUseVer27_2 = False
        End If


        Return result

    End Function

    ''' <summary>
    ''' 所属税率区分List のコード番号＋税率名称の値を返す
    ''' </summary>
    ''' <param name="index">User入力により所属税率区分Listのコード番号がindexに入る</param>
    ''' <returns>コード番号＋":"＋税率名称を返す。</returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuText(ByVal index As Integer) As String

        ' index goes straight into zeiritsuKbnList, so it must be a valid position; for example
        ' ZeiritsuInputNo 2 and name "A" give "2:A".
        Return zeiritsuKbnList(index).ZeiritsuInputNo & ":" & zeiritsuKbnList(index).ZeiritsuName

    End Function

    ''' <summary>
    ''' 請求区分に応じて特例名欄の入力可否を設定する
    ''' </summary>
    ''' <param name="rowIndex">行Index</param>
    ''' <remarks></remarks>
    Private Sub SetTokureiEnable(ByVal rowIndex As Integer)

        ' Matches by display name, not code: cell text such as "1 :A" is reduced to "A" and
        ' compared with MasterHyojiName, and with duplicate names the first entry wins.
        Dim seikyuData = seikyuKbnData.FirstOrDefault(Function(x) x.MasterHyojiName = GetComboItemName(dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.SeikyuKbn, 0).Text))

        If seikyuData IsNot Nothing AndAlso seikyuData.ControlKbn = "1" Then
            dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.TokureiName, 0).Enabled = True
        Else
            ' A blank or unmatched billing value also lands here, and clearing the text stops a
            ' special-case name staying in a locked cell.
            dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.TokureiName, 0).Enabled = False
            dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.TokureiName, 0).Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' 請求区分のコンボ表示値を返す
    ''' </summary>
    ''' <param name="seikyuData">請求区分データ</param>
    ''' <returns>コード＋":"＋表示名称を返す。</returns>
    ''' <remarks></remarks>
    Private Function GetSeikyuKbnItemValue(ByVal seikyuData As ZaiFwSeikyuKbnData) As String

        ' {0,-2} left-aligns the code in two characters, so code "1" with name "A" gives "1 :A"
        ' while "12" gives "12:A".
        Return String.Format("{0,-2}:{1}", seikyuData.Code, seikyuData.MasterHyojiName)

    End Function

    ''' <summary>
    ''' 特例のコンボ表示値を返す
    ''' </summary>
    ''' <param name="tokureiData">特例データ</param>
    ''' <returns>連番＋":"＋特例名を返す。</returns>
    ''' <remarks></remarks>
    Private Function GetTokureiItemValue(ByVal tokureiData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) As String

        Return CStr(tokureiData.Renban) & ":" & tokureiData.TokureiName

    End Function

    ''' <summary>
    ''' コンボの値から":"以降の名称を返す
    ''' </summary>
    ''' <param name="value">コンボの値</param>
    ''' <returns>名称を返す。":"が無い場合は空文字を返す。</returns>
    ''' <remarks></remarks>
    Private Function GetComboItemName(ByVal value As String) As String

        ' A blank or colon-free value gives an empty name, so SetTokureiEnable finds no billing
        ' row and locks the special-case cell.
        If value.Trim() = String.Empty OrElse value.IndexOf(":") = -1 Then
            Return String.Empty
        End If

        ' The text after the first colon is returned, so "1:A:B" yields "A:B". The value must not be
        ' Nothing, because Trim is called on it.
        Return value.Split(New Char() {":"c}, 2)(1)

    End Function

#End Region


End Class
