' Written for this build: what the designer's sheet data of shtVerifySettei (the .resx entry the ElTabelle
' stand-in can't read) gave the sheet: the one row of items to verify, twenty check-box columns whose cells the code
' fills from and saves to the verify settings (InitVerifySettei, the save's "Unchecked" test): 0-2 the voucher number,
' month and day, 3-9 the debit account, sub-account, department, input, rate, tax and invoice kinds, 10-16 the same of
' the credit side, 17 the amount, 18 the tax amount, 19 the summary; headed with the words of those items.
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiSwVerify

    ''' <summary>ベリファイ項目シートを1行20列で始めます</summary>
    Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
        Dim captions() As String = {"No.", "月", "日", "借方科目", "借方補助", "借方部門", "借方入力", "借方税率", "借方課区", "借方請求",
                                    "貸方科目", "貸方補助", "貸方部門", "貸方入力", "貸方税率", "貸方課区", "貸方請求", "金額", "消費税額", "摘要"}
        Me.shtVerifySettei.MaxRows = 1
        Me.shtVerifySettei.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            Me.shtVerifySettei.Columns(i).Editor = New CheckBoxEditor()
            Me.shtVerifySettei.Columns(i).Caption = captions(i)
            Me.shtVerifySettei.Columns(i).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
            Me.shtVerifySettei.Columns(i).Width = 54
        Next
        MyBase.OnHandleCreated(e)
    End Sub

End Class
