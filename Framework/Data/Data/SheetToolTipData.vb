Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' セルの値が SearchData に一致したときに DisplayData をツールチップに出す
    ''' </summary>
    <Serializable()>
    Public Class SheetToolTipData

        ''' <summary>一致させるセルの値</summary>
        Public Property SearchData As String = String.Empty
        ''' <summary>ツールチップの文字列</summary>
        Public Property DisplayData As String = String.Empty

    End Class

End Namespace
