' Converts a row between its debit and credit sides: one routine copies each debit-side field of a
' source row onto the credit side of a target row, and the other exchanges the debit and credit
' fields within one row. Both work on the same field groups in the same order: internal IDs,
' classification values, codes, names with usage flags, and classification names.
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil

Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeListInputControlUseData

Partial Public Class frmZaiFtSharedImport
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "入力制御処理"

#Region "[行] 振替変換処理"

	''' <summary>
	''' 借方 ⇒ 貸方に値を複写する
	''' </summary>
	Private Sub SetKariToKashi(ByVal sourceRow As C_ZaiShiwakeListInputControlUseRow, ByVal setRow As C_ZaiShiwakeListInputControlUseRow)
		' Only the credit-side fields listed here are overwritten. Every other field of setRow
		' keeps its value, and sourceRow is only read. If both arguments are the same row, its
		' credit side becomes a copy of its debit side.
		setRow.NKashiKamokuNaibuID = sourceRow.NKariKamokuNaibuID
		setRow.NKashiHojoNaibuID = sourceRow.NKariHojoNaibuID
		setRow.NKashiBumonNaibuID = sourceRow.NKariBumonNaibuID

		setRow.NKashiInputKbn = sourceRow.NKariInputKbn
		setRow.NKashiZeiritsuKbn = sourceRow.NKariZeiritsuKbn
		setRow.NKashiKazeiKbn = sourceRow.NKariKazeiKbn
		setRow.NKashiSeikyuKbn = sourceRow.NKariSeikyuKbn

		setRow.NKashiKamokuCode = sourceRow.NKariKamokuCode
		setRow.NKashiHojoCode = sourceRow.NKariHojoCode
		setRow.NKashiBumonCode = sourceRow.NKariBumonCode

		setRow.NKashiKamokuName = sourceRow.NKariKamokuName
		setRow.NKashiHojoName = sourceRow.NKariHojoName
		setRow.NKashiHojoShiyoKbn = sourceRow.NKariHojoShiyoKbn
		setRow.NKashiSpaceHojoShiyoKbn = sourceRow.NKariSpaceHojoShiyoKbn
		setRow.NKashiBumonShiyoKbn = sourceRow.NKariBumonShiyoKbn
		setRow.NKashiProjectShiyoKbn = sourceRow.NKariProjectShiyoKbn

		setRow.NKashiInputKbnName = sourceRow.NKariInputKbnName
		setRow.NKashiZeiritsuKbnName = sourceRow.NKariZeiritsuKbnName
		setRow.NKashiSeikyuKbnName = sourceRow.NKariSeikyuKbnName
	End Sub

	''' <summary>
	''' 借方と貸方の値を入れ替える
	''' </summary>
	Private Sub SwapKariToKashi(ByVal row As C_ZaiShiwakeListInputControlUseRow)
		' Each pair is exchanged on its own, so the order of these calls has no effect on the
		' result.
		Swap(row.NKariKamokuNaibuID, row.NKashiKamokuNaibuID)
		Swap(row.NKariHojoNaibuID, row.NKashiHojoNaibuID)
		Swap(row.NKariBumonNaibuID, row.NKashiBumonNaibuID)

		Swap(row.NKariInputKbn, row.NKashiInputKbn)
		Swap(row.NKariZeiritsuKbn, row.NKashiZeiritsuKbn)
		Swap(row.NKariKazeiKbn, row.NKashiKazeiKbn)
		Swap(row.NKariSeikyuKbn, row.NKashiSeikyuKbn)

		Swap(row.NKariKamokuCode, row.NKashiKamokuCode)
		Swap(row.NKariHojoCode, row.NKashiHojoCode)
		Swap(row.NKariBumonCode, row.NKashiBumonCode)

		Swap(row.NKariKamokuName, row.NKashiKamokuName)
		Swap(row.NKariHojoName, row.NKashiHojoName)
		Swap(row.NKariHojoShiyoKbn, row.NKashiHojoShiyoKbn)
		Swap(row.NKariSpaceHojoShiyoKbn, row.NKashiSpaceHojoShiyoKbn)
		Swap(row.NKariBumonShiyoKbn, row.NKashiBumonShiyoKbn)
		Swap(row.NKariProjectShiyoKbn, row.NKashiProjectShiyoKbn)

		' The name fields are exchanged along with their values, so each name stays with the value
		' it belongs to.
		Swap(row.NKariInputKbnName, row.NKashiInputKbnName)
		Swap(row.NKariZeiritsuKbnName, row.NKashiZeiritsuKbnName)
		Swap(row.NKariSeikyuKbnName, row.NKashiSeikyuKbnName)
	End Sub

#End Region

#End Region

End Class
