Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdMapping is the designer's .resx entry "dgdMapping.Data",
' which no .resx here holds. This gives the plainest template the screens' own code reads: one cell
' for each key the code names (in one row), made before Load so that InitData's copy and the key
' addresses (SetCellKeyAddress, read by key in .3.vb:315 and SetSheetFocus) hold them; the cells
' bound to TokureiName (TokureiName, and AiteTokureiName, which the counter-account screen fills
' from mapping.TokureiName with the same combo, AiteKamoku.vb:867) and ReceiptYoso get the combo
' editor InitData fills (.10.vb:305-353); AiteKamokuMapping is the counter-account button
' (JiKamoku.vb:527, the only button the code handles).
Partial Public Class frmZaiFtSharedMappingBase

    ''' <summary>テンプレートのセル(コードが読むキー)</summary>
    Private Shared ReadOnly TemplateCellKeys As String() = {
        "TradeName", "TradeNameConditions", "ReceiptYoso",
        "AiteKamokuName", "AiteKamokuNameConditions", "AiteHojoName", "AiteHojoNameConditions",
        "Contents", "ContentsConditions", "KingakuConditions",
        "Contents2", "ContentsConditions2", "KingakuConditions2",
        "Contents3", "ContentsConditions3", "KingakuConditions3",
        "Tekiyo", "TekiyoConditions",
        "KamokuCode", "KamokuName", "HojoCode", "HojoName", "BumonCode", "BumonName",
        "InputKbn_Input", "ZeiritsuKbn_Input", "KazeiKbn_Input", "SeikyuKbn_Input",
        "TokureiName", "AiteTokureiName", "AiteKamokuMapping",
        "ServiceType", "KamokuType", "DataClass", "Payment", "Renban", "AiteRenban", "PreferenceOrder"}

    ''' <summary>テンプレートのセルを作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        For Each key As String In TemplateCellKeys
            Dim cell As TCell = Me.dgdMapping.Template.Cells(key)
            Select Case key
                Case "TokureiName", "AiteTokureiName"
                    cell.DataField = "TokureiName"
                    cell.Editor = New SuperiorComboEditor()
                Case "ReceiptYoso"
                    cell.DataField = "ReceiptYoso"
                    cell.Editor = New SuperiorComboEditor()
                Case "AiteKamokuMapping"
                    cell.Editor = New ButtonEditor()
            End Select
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
