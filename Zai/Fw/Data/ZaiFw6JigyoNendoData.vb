' Holds one fiscal-year record on top of ResultData: a period kind, its start and end dates, and a
' validity flag.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.0.0")>
Public Class ZaiFw6JigyoNendoData
    Inherits Framework.Data.ResultData

    Public Property KiKbn As Integer

    Public Property FromJigyoNendo As DateTime

    Public Property ToJigyoNendo As DateTime

    Public Property YukoKbn As Boolean

End Class
