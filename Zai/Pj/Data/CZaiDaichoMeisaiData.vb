' Adds a data set type identifier constant to a partial class.
Option Strict Off
Option Explicit On

Partial Public Class CZaiDaichoMeisaiData
    ''' <summary>
    ''' The value is the class's own name, spelled exactly.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiDaichoMeisaiData"

End Class
