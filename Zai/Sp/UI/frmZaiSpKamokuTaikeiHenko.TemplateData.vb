' Written for this build: the templates of dgdGenzaiShiyoKamokuTaikei and dgdHenkoKamokuTaikei are the designer's
' .resx entries "dgdGenzaiShiyoKamokuTaikei.Data" and "dgdHenkoKamokuTaikei.Data", which the ElTabelle stand-in
' can't read. This gives the plainest template the screen's own code reads: one record (MaxMRows 1) of one row of
' the four cells its constants name (ColumnTaikeiName 0, ColumnShiyoCount 1, ColumnHojinKbn 2, ColumnGhoshuKbn 3;
' Load and btnUpdate_Click write them), under the words of those constants' comments.
Partial Public Class frmZaiSpKamokuTaikeiHenko

    ''' <summary>現在・変更する科目体系の表を1行4列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"科目体系名", "使用科目数", "法人・個人区分", "業種区分"}
        Dim widths() As Integer = {220, 80, 110, 110}
        For Each grid As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx In {Me.dgdGenzaiShiyoKamokuTaikei, Me.dgdHenkoKamokuTaikei}
            grid.Template.Cells.MaxColumns = captions.Length
            For i As Integer = 0 To captions.Length - 1
                grid.ColumnHeaders(i).Caption = captions(i)
                grid.Columns(i).Width = widths(i)
            Next
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
