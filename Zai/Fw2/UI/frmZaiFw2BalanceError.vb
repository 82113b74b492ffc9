Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' バランスエラー画面
''' Lists the balance-check rows (assets against liabilities plus net assets) that an output
''' found out of balance. OK continues the output; Cancel stops it.
''' </summary>
Public Class frmZaiFw2BalanceError

    ''' <summary>
    ''' 利用画面区分 (1: 二期比較試算表, 2: 決算書出力（企業）, 4: 試算表勘定集計).
    ''' 4 only informs: its caller does not read the result, so Cancel is not offered.
    ''' </summary>
    Public Property CallsForm As Integer

    ''' <summary>
    ''' The balance-check rows; set before the form is shown.
    ''' </summary>
    Public Property BalanceCheck As CZaiBalanceCheckData

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmZaiFw2BalanceError_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnCancel.Visible = (CallsForm <> 4)

        ' 1 = previous balance (previous month / prior period), 2 = current balance.
        Dim table As New DataTable
        table.Columns.Add("月", GetType(Integer))
        table.Columns.Add("資産の部（前）", GetType(Decimal))
        table.Columns.Add("負債・純資産の部（前）", GetType(Decimal))
        table.Columns.Add("差額（前）", GetType(Decimal))
        table.Columns.Add("資産の部（当）", GetType(Decimal))
        table.Columns.Add("負債・純資産の部（当）", GetType(Decimal))
        table.Columns.Add("差額（当）", GetType(Decimal))
        If BalanceCheck IsNot Nothing Then
            For Each row As CZaiBalanceCheckData.C_ZaiBalanceCheckRow In BalanceCheck.C_ZaiBalanceCheck
                If row.BalanceErrorKbn <> 1 Then Continue For
                table.Rows.Add(row.Tsuki, row.Shisannobu1, row.FusaiJunshisannobu1, row.Sagaku1, row.Shisannobu2, row.FusaiJunshisannobu2, row.Sagaku2)
            Next
        End If
        dgdBalanceError.DataSource = table
        For Each column As DataGridViewColumn In dgdBalanceError.Columns
            If column.Index > 0 Then column.DefaultCellStyle.Format = "#,##0"
        Next
    End Sub

End Class
