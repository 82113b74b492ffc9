' Binds two flags of the first output-style row to this wizard page's controls: a checkbox and a
' pair of radio buttons. On load, the page takes the output-style, category-name and basic-info
' datasets from the parent form's result data. Each time the page is selected, it copies the row's
' flags into the controls and fills the industry label. Before the page loses selection, it writes
' the controls back into that same row, so edits land in the parent's shared datasets.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data


<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class frmZaiFw2EigyoNaiyoShirabeYoshikiSettei
    Inherits TreePageBase2

#Region "データメンバー"
	Private outputStyleData As ZaiOutputStyleData
	''' <summary>
	''' Set in PageAfterSelect, and stays Nothing while the output-style table is empty; GetData
	''' writes nothing until it is set.
	''' </summary>
	Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow
	''' <summary>
	''' Replaced by the parent's instance on load, so this new instance is only kept if loading
	''' fails before that assignment.
	''' </summary>
	Private kbnNameInfoData As New ZaiKbnNameInfoData
	Private basicInfoData As ZaiBasicInfoData
	Private rowBasicInfoData As ZaiBasicInfoData.M_ZaiBasicInfoRow

#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub


#Region "イベント処理"
    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiFw2EigyoNaiyoShirabeYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
			' The parent must be a frmZaiFw2PrintStyleInput; any other parent makes the cast
			' throw, and the fields not yet assigned stay as they were.
			outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
			kbnNameInfoData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiKbnNameInfoData
			basicInfoData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData
		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

    ''' <summary>
    ''' このページが選択された直後に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overloads Overrides Sub PageAfterSelect()

        Try

			' Only the first row is used; with no rows, the controls keep their current state.
			If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
				rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

				If rowOutputStyleData.KbEigyoShirabeOutputKbn = True Then
					Me.chkKbEigyoShirabeOutputKbn.Checked = True
				Else
					Me.chkKbEigyoShirabeOutputKbn.Checked = False
				End If


				' True selects option 1 and False option 0, the same mapping GetData reads back.
				If rowOutputStyleData.KbEigyoShirabeKessanShiwakeKbn = True Then
					Me.optKbEigyoShirabeKessanShiwakeKbn1.Checked = True
				Else
					Me.optKbEigyoShirabeKessanShiwakeKbn0.Checked = True
				End If

			End If

			SetLabel()

		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

    ''' <summary>
    ''' このページからフォーカスが失われる直前に発生します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overloads Overrides Function PageBeforeSelect() As Boolean

        Try
			' Saving here keeps the shared row in step with the controls before another page is
			' shown.
			PageSave()

		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try

	End Function

	''' <summary>
	''' 確認ボタンが押されたときの処理を行います。
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
		Try

			' On the last page, confirming closes the parent form instead of moving to a next
			' page.
			If IsLastPage = True Then
				ParentForm.Close()
				Exit Sub
			End If

			'次のページ呼び出し
			Me.MoveNext()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub
#End Region

#Region "メソッド"

	''' <summary>
	''' ラベルの内容を設定
	''' </summary>
	''' <remarks>
	''' </remarks>
	Private Sub SetLabel()

		'業種区分
		Dim selectKbnNameStr As String = String.Format("KbnNameID = {0}", 59)
		Dim selectKbnNameRows() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
		' The GyoshuKbn code below is used as an index into these rows in the order Select returns
		' them, so code "2" shows the third row's KbnNameItemName1.
		selectKbnNameRows = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select(selectKbnNameStr), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

		' Expects at least one basic-info row; a missing row or too few category rows throws, and
		' PageAfterSelect reports it.
		rowBasicInfoData = basicInfoData.M_ZaiBasicInfo(0)
		' Any code other than "0" to "3" leaves the label text unchanged.
		If rowBasicInfoData.GyoshuKbn = "0" Then
			Me.lblGyoshuKbn.Text = selectKbnNameRows(0).KbnNameItemName1
		ElseIf rowBasicInfoData.GyoshuKbn = "1" Then
			Me.lblGyoshuKbn.Text = selectKbnNameRows(1).KbnNameItemName1
		ElseIf rowBasicInfoData.GyoshuKbn = "2" Then
			Me.lblGyoshuKbn.Text = selectKbnNameRows(2).KbnNameItemName1
		ElseIf rowBasicInfoData.GyoshuKbn = "3" Then
			Me.lblGyoshuKbn.Text = selectKbnNameRows(3).KbnNameItemName1
		End If


	End Sub


    ''' <summary>
    '''  ページ保存処理
    ''' </summary>
    ''' <returns>TRUE：正常終了、FALSE：エラー発生　又は　中止選択</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

		GetData()

    End Function

	''' <summary>
	''' 画面上の内容をデータセットにつめる
	''' </summary>
	''' <remarks></remarks>
	Friend Sub GetData()

		' Without a row chosen in PageAfterSelect there is nothing to write into.
		If rowOutputStyleData Is Nothing Then
			Exit Sub
		End If

		'営業内容しらべ出力
		If Me.chkKbEigyoShirabeOutputKbn.Checked = True Then
			rowOutputStyleData.KbEigyoShirabeOutputKbn = True
		Else
			rowOutputStyleData.KbEigyoShirabeOutputKbn = False
		End If

		'決算仕訳
		If Me.optKbEigyoShirabeKessanShiwakeKbn1.Checked = True Then
			rowOutputStyleData.KbEigyoShirabeKessanShiwakeKbn = True
		Else
			rowOutputStyleData.KbEigyoShirabeKessanShiwakeKbn = False
		End If

	End Sub

#End Region

End Class
