Imports Jalnorex.Ixvorio.Framework.UI

' Written for this build: the grids of the statements this screen shows (frmZaiMsKus*) are laid out only in their
' designers' .resx entries ("sht*.Data"), which the ElTabelle stand-in can't read. Their layout pieces
' (frmZaiMsKus*.SheetData.vb) give each grid its columns through this.
Partial Public Class frmZaiMsKakuchoHojoInput

    ''' <summary>
    ''' Gives a statement's sheet one column per caption, headed with it and as wide as its width. The first two, the
    ''' sub-account's code and name, which each statement's SetData shows and its GetData never reads, take no cursor.
    ''' The paired columns of a statement of two rows a sub-account are each one cell merged over the template's pair of rows
    ''' (SetData's copy of the template carries the merges on to each sub-account).
    ''' </summary>
    Friend Shared Sub LayKusSheet(ByVal sheet As JalnorexSheetEx, ByVal captions() As String, ByVal widths() As Integer, Optional ByVal pairedColumns() As Integer = Nothing)
        sheet.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            sheet.Columns(i).Caption = captions(i)
            sheet.Columns(i).Width = widths(i)
            sheet.Columns(i).CanActivate = (i > 1)
        Next
        For Each paired As Integer In If(pairedColumns, New Integer() {})
            sheet.Merge(New GrapeCity.Win.ElTabelle.Range(paired, 0, paired, 1))
        Next
    End Sub

End Class
