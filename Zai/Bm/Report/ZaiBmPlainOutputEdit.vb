''' <summary>
''' Written for this build: the page the department budget and balance print screens' report edits that stand in no part
''' share (ZaiBmYosanOutputEdit, ZaiBmZandakaTangetsuOutputEdit, ZaiBmZandakaRengetsuOutputEdit; 060's print screens ask
''' for them by name for preview, print and PDF): the plain page of Fw.Report.ZaiFwPlainOutputEdit, as 050's cash-flow
''' edits, in the department category; each line carries its department and account before its amounts.
''' </summary>
Public MustInherit Class ZaiBmPlainOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Protected Sub New(ByVal title As String, ByVal amounts As PlainColumn())
        MyBase.New(title, New PlainColumn() {
            New PlainColumn("部門", "BumonCode", 0.4!), New PlainColumn("", "BumonName", 1.0!),
            New PlainColumn("科目", "KamokuCode", 0.4!), New PlainColumn("", "KamokuName", 1.0!)}.Concat(amounts).ToArray(),
            Fw.Data.ZaiFwConst.Category.Bukyokubetsu, 7.0!)
    End Sub

    ''' <summary>The twelve month columns of the detail table's prefix (YosanGaku1..12, Zandaka1..12)</summary>
    Protected Shared Function MonthColumns(ByVal prefix As String) As PlainColumn()
        Return Enumerable.Range(1, 12).Select(Function(m) New PlainColumn(String.Empty, prefix & m.ToString(), 0.6!, "#,##0")).ToArray()
    End Function

    ''' <summary>The caption of the amount column at index (after the four lead columns): "4月" from the header's Tsuki of that month</summary>
    Protected Shared Function MonthCaption(ByVal header As DataRow, ByVal index As Integer, ByVal caption As String) As String
        Dim month As Integer = index - 3
        If month < 1 OrElse month > 12 Then Return caption
        Dim tsuki As Object = header("Tsuki" & month.ToString())
        Return If(IsDBNull(tsuki), String.Empty, CStr(tsuki) & "月")
    End Function

End Class
