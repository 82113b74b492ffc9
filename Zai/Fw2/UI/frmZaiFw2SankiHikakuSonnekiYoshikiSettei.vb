' Binds five pairs of option buttons on this tab page to the first row of the style table held in
' the parent print-style input form's result data. PageAfterSelect copies the stored codes into
' the buttons when the page is shown. GetData, reached through PageSave and PageBeforeSelect,
' copies the checked buttons back into that same row. The constants give the stored code for each
' button, with button 0 and button 1 of each pair mapping to a Boolean or a one-character string
' code. The confirm button closes the parent form on the last page, or moves to the next page
' otherwise.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2SankiHikakuSonnekiYoshikiSettei
    Inherits TreePageBase2

#Region "定数宣言"
    ''' <summary>
    ''' Boolean codes for the KessanShiwake pair: Fukumu (True) selects button 0 and Fukumanai
    ''' (False) selects button 1.
    ''' </summary>
    Const Fukumanai As Boolean = False
    Const Fukumu As Boolean = True

    ''' <summary>
    ''' String codes for the other four pairs. Values repeat across pairs (SenYen and Ruikei are
    ''' both "1"), so each constant only means something within its own pair. Hassei "0" matches
    ''' button 0 and Ruikei "1" matches button 1.
    ''' </summary>
    Const Yen As String = "0"
    Const SenYen As String = "1"
    Const Ruikei As String = "1"
    Const Hassei As String = "0"
    Const Kimatu As String = "0"
    Const Zennen As String = "1"
    Const Uriage As String = "0"
    Const Goukei As String = "1"

#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

	Protected Overrides Sub PageAfterSelect()
		Try
			' The cast requires the page to be hosted in frmZaiFw2PrintStyleInput; any other
			' parent raises an exception that the Catch below reports.
			Dim oData As ZaiOutputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

			' With no style row, the buttons keep whatever state they already had.
			If (oData.M_ZaiOutputStyle.Count = 0) Then
				Exit Sub
			End If

			Dim oRowStyle As ZaiOutputStyleData.M_ZaiOutputStyleRow = oData.M_ZaiOutputStyle.Item(0)

			' Pairs are mapped in a fixed order, and a value outside its pair throws at once. For
			' example, an NSankiPLTanniKbn of "2" leaves the KessanShiwake buttons set but the
			' last four pairs untouched before the message is shown.
			If (oRowStyle.NSankiPLKessanShiwakeKbn.Equals(Fukumu) = True) Then
				optSankiPLKessanShiwakeKbn0.Checked = True
			ElseIf (oRowStyle.NSankiPLKessanShiwakeKbn.Equals(Fukumanai) = True) Then
				optSankiPLKessanShiwakeKbn1.Checked = True
			Else
				Throw New Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
			End If

			If (oRowStyle.NSankiPLTanniKbn.Equals(Yen) = True) Then
				optSankiPLTanniKbn0.Checked = True
			ElseIf (oRowStyle.NSankiPLTanniKbn.Equals(SenYen) = True) Then
				optSankiPLTanniKbn1.Checked = True
			Else
				Throw New Pap05ArgumentException("予約印刷時の出力単位にエラーデータがあります。")
			End If

			If (oRowStyle.NSankiPLHasseiKbn.Equals(Hassei) = True) Then
				optSankiPLHasseiKbn0.Checked = True
			ElseIf (oRowStyle.NSankiPLHasseiKbn.Equals(Ruikei) = True) Then
				optSankiPLHasseiKbn1.Checked = True
			Else
				Throw New Pap05ArgumentException("予約印刷時の金額出力にエラーデータがあります。")
			End If

			If (oRowStyle.NSankiPLZennnenOutput.Equals(Kimatu) = True) Then
				optSankiPLZennnenOutput0.Checked = True
			ElseIf (oRowStyle.NSankiPLZennnenOutput.Equals(Zennen) = True) Then
				optSankiPLZennnenOutput1.Checked = True
			Else
				Throw New Pap05ArgumentException("前期以前金額にエラーデータがあります。")
			End If

			If (oRowStyle.NSankiPLSeizoGenkaKoseihiBunbo.Equals(Uriage) = True) Then
				optSankiPLSeizoGenkaKoseihiBunbo0.Checked = True
			ElseIf (oRowStyle.NSankiPLSeizoGenkaKoseihiBunbo.Equals(Goukei) = True) Then
				optSankiPLSeizoGenkaKoseihiBunbo1.Checked = True
			Else
				Throw New Pap05ArgumentException("製造原価報告書の構成比の分母にエラーデータがあります。")
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' Leaving the page runs PageSave and so GetData. If that fails, the message is shown and the
	''' function ends with its default False.
	''' </summary>
	Protected Overrides Function PageBeforeSelect() As Boolean
		Try
			If (Me.PageSave = True) Then
				Return True
			Else
				Return False
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Function

	Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
		Try
			'最後のタブのとき
			If (MyBase.IsLastPage = True) Then
				'フォームを閉じる
				CType(Me.ParentForm, frmZaiFw2PrintStyleInput).Close()
			Else
				'次のタブを選択する
				MyBase.MoveNext()
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Protected Overrides Function PageSave() As Boolean
		If (Me.GetData() = True) Then
			Return True
		Else
			Return False
		End If
	End Function

	Friend Function GetData() As Boolean
		Try
			Dim oData As ZaiOutputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

			If (oData.M_ZaiOutputStyle.Count = 0) Then
				Exit Function
			End If

			' Writes go to the Sanki... properties, while PageAfterSelect reads the NSanki...
			' properties of the same row.
			Dim oRowStyle As ZaiOutputStyleData.M_ZaiOutputStyleRow = oData.M_ZaiOutputStyle.Item(0)

			' If neither button of a pair is checked, the exception stops the writes. Pairs before
			' it are already stored in the row, and the later pairs stay unchanged.
			If (optSankiPLKessanShiwakeKbn0.Checked = True) Then
				oRowStyle.SankiPLKessanShiwakeKbn = Fukumu
			ElseIf (optSankiPLKessanShiwakeKbn1.Checked = True) Then
				oRowStyle.SankiPLKessanShiwakeKbn = Fukumanai
			Else
				Throw New Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
			End If

			If (optSankiPLTanniKbn0.Checked = True) Then
				oRowStyle.SankiPLTanniKbn = Yen
			ElseIf (optSankiPLTanniKbn1.Checked = True) Then
				oRowStyle.SankiPLTanniKbn = SenYen
			Else
				Throw New Pap05ArgumentException("予約印刷時の出力単位にエラーデータがあります。")
			End If

			If (optSankiPLHasseiKbn0.Checked = True) Then
				oRowStyle.SankiPLHasseiKbn = Hassei
			ElseIf (optSankiPLHasseiKbn1.Checked = True) Then
				oRowStyle.SankiPLHasseiKbn = Ruikei
			Else
				Throw New Pap05ArgumentException("予約印刷時の金額出力にエラーデータがあります。")
			End If

			If (optSankiPLZennnenOutput0.Checked = True) Then
				oRowStyle.SankiPLZennnenOutput = Kimatu
			ElseIf (optSankiPLZennnenOutput1.Checked = True) Then
				oRowStyle.SankiPLZennnenOutput = Zennen
			Else
				Throw New Pap05ArgumentException("前期以前金額にエラーデータがあります。")
			End If

			If (optSankiPLSeizoGenkaKoseihiBunbo0.Checked = True) Then
				oRowStyle.SankiPLSeizoGenkaKoseihiBunbo = Uriage
			ElseIf (optSankiPLSeizoGenkaKoseihiBunbo1.Checked = True) Then
				oRowStyle.SankiPLSeizoGenkaKoseihiBunbo = Goukei
			Else
				Throw New Pap05ArgumentException("製造原価報告書の構成比の分母にエラーデータがあります。")
			End If

			Return False

		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Function

End Class
