Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' シートのセルに出すツールチップ（検索値と表示文字列）の一覧
    ''' </summary>
    <Serializable()>
    Public Class SheetToolTipDataCollection
        Inherits List(Of SheetToolTipData)

        ''' <summary>対象の行番号（Integer.MinValue は全行）</summary>
        Public Property RowNo As Integer = Integer.MinValue

    End Class

End Namespace
