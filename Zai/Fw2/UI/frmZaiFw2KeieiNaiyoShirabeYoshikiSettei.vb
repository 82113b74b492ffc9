''' <summary>
''' Shows and edits three print-style settings for the business-content survey and shows a
''' business-type label, all kept in datasets owned by the parent form. On load, the page takes the
''' output-style, name-master and basic-info datasets from the parent form's ResultData. When the
''' page is selected, it copies the first output-style row into a checkbox and two radio pairs,
''' caches that row, and sets the label. Before the page is left, GetData writes the controls back
''' into the same cached row. Load must run before selection, and selection before saving.
''' </summary>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class frmZaiFw2KeieiNaiyoShirabeYoshikiSettei
    Inherits Framework.UI.TreePageBase2

#Region " 変数宣言 "

    Private outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
    Private rowOutputStyleData As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
    '名称情報(マスター)
    Private kbnNameInfoData As Zai.Fw.Data.ZaiKbnNameInfoData
    '基本情報(企業ごと)
    Private basicInfoData As Zai.Fw.Data.ZaiBasicInfoData
    Private rowBasicInfoData As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow

#End Region

#Region " フォームロード "


    ''' <summary>フォームロード時処理</summary>
    ''' <remarks>フォームロード時の処理を記述します</remarks>
    Private Sub frmZaiFw2KeieiNaiyoShirabeYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            '親フォームからデータセットを取得
            Me.outputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            '名称M
            Me.kbnNameInfoData = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiKbnNameInfoData
            '基本情報
            Me.basicInfoData = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ページ遷移 "

    Protected Overrides Sub PageAfterSelect()
        Try
            '経営内容しらべの設定情報を取得
            If Me.outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                Me.rowOutputStyleData = Me.outputStyleData.M_ZaiOutputStyle(0)

                '①経営内容しらべ出力区分
                If Me.rowOutputStyleData.KbKeieiShirabeOutputKbn = True Then
                    Me.chkKbKeieiShirabeOutputKbn.Checked = True
                Else
                    Me.chkKbKeieiShirabeOutputKbn.Checked = False
                End If

                '②分析表の４線表２～５
                '利益目標と必要売上高・損益分岐点欄
                If Me.rowOutputStyleData.KbKeieiShirabeRiekiMokuhyoOutput = True Then
                    ' True selects option 0 here, while in the settlement-entry section below True
                    ' selects option 1. GetData mirrors each mapping, so a load and save round
                    ' trip keeps the values.
                    Me.optKbKeieiShirabeRiekiMokuhyoOutput0.Checked = True
                Else
                    Me.optKbKeieiShirabeRiekiMokuhyoOutput1.Checked = True
                End If

                '③決算仕訳
                If Me.rowOutputStyleData.KbKeieiShirabeKessanShiwakeKbn = True Then
                    Me.optKbKeieiShirabeKessanShiwakeKbn1.Checked = True
                Else
                    Me.optKbKeieiShirabeKessanShiwakeKbn0.Checked = True
                End If


            End If

            'ラベルをセットする（分析の種類）
            Call Me.SetLabel()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try

            ' Writing the controls into the cached row before leaving means the next page and the
            ' parent form see the current choices.
            Call Me.PageSave()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region " 確認ボタン処理 "

    ''' <summary>確認ボタン処理</summary>
    ''' <remarks>次のページ又は終了処理に移動します</remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page, the button closes the whole parent form instead of moving to
            ' another page.
            If Me.IsLastPage = True Then
                Me.ParentForm.Close()
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ラベルをセットする処理 "

    ''' <summary>ラベルをセットする処理</summary>
    ''' <remarks>ラベルをセットする処理を記述します</remarks>
    Private Sub SetLabel()
        'KbnNameIDがKbNameID=59の名称の取得（分析表の種類）
        Dim patternExId As String = String.Format("KbnNameID = {0}", 59)
        ' The filter on name ID 59 returns the type-name rows. The code below indexes them by
        ' position, so at least four matches are needed for codes "0" to "3".
        Dim selectRowsExIdKbn1 As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow() = _
            CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select(patternExId), Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

        '基本情報
        rowBasicInfoData = Me.basicInfoData.M_ZaiBasicInfo(0)

        ' The code picks a row by position, so "2" shows KbnNameItemName1 of the third matched
        ' row. Any other code leaves the label text unchanged.
        If rowBasicInfoData.GyoshuKbn = "0" Then
            Me.lblGyoshuKbn.Text = selectRowsExIdKbn1(0).KbnNameItemName1
        ElseIf rowBasicInfoData.GyoshuKbn = "1" Then
            Me.lblGyoshuKbn.Text = selectRowsExIdKbn1(1).KbnNameItemName1
        ElseIf rowBasicInfoData.GyoshuKbn = "2" Then
            Me.lblGyoshuKbn.Text = selectRowsExIdKbn1(2).KbnNameItemName1
        ElseIf rowBasicInfoData.GyoshuKbn = "3" Then
            Me.lblGyoshuKbn.Text = selectRowsExIdKbn1(3).KbnNameItemName1
        End If

    End Sub

#End Region

#Region " ページ保存 "

    Protected Overrides Function PageSave() As Boolean

        Call GetData()

    End Function
    ''' <summary>データを各オブジェクトにセット</summary>
    Friend Sub GetData()
        ' Nothing is saved until PageAfterSelect has cached a style row.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If

        '①経営内容しらべ出力区分
        If Me.chkKbKeieiShirabeOutputKbn.Checked = True Then
            Me.rowOutputStyleData.KbKeieiShirabeOutputKbn = True
        Else
            Me.rowOutputStyleData.KbKeieiShirabeOutputKbn = False
        End If

        '②分析表の４線表２～５
        '利益目標と必要売上高・損益分岐点欄
        If Me.optKbKeieiShirabeRiekiMokuhyoOutput0.Checked = True Then
            Me.rowOutputStyleData.KbKeieiShirabeRiekiMokuhyoOutput = True
        Else
            Me.rowOutputStyleData.KbKeieiShirabeRiekiMokuhyoOutput = False
        End If

        '③決算仕訳
        If Me.optKbKeieiShirabeKessanShiwakeKbn1.Checked = True Then
            Me.rowOutputStyleData.KbKeieiShirabeKessanShiwakeKbn = True
        Else
            Me.rowOutputStyleData.KbKeieiShirabeKessanShiwakeKbn = False
        End If

    End Sub

#End Region


End Class
