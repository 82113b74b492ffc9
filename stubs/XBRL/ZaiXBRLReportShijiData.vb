' Stand-in written for this project: the print-instruction data of the XBRL module of the closing-statement
' program (DSS), which no part holds; only the members 006 frmZaiKsTsudoiRenkeiXBRLOutput sets.
Namespace Data

    ''' <summary>XBRLデータ作成の指示（作成日・作成者・ソフト名）</summary>
    Public Class ZaiXBRLReportShijiData
        Public Property SakuseiDay As String = String.Empty
        Public Property SakuseiNM As String = String.Empty
        Public Property SoftNM As String = String.Empty
    End Class

End Namespace
