Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' The journal count of one period for the month guides, as ZaiFwShohizeiKbnGenponLogic fills it
''' from the count query and the period table (CZaiTsukisuExpansionData): Tsukisu, Nen, Tsuki and
''' NenGetsu are display texts; YukoKbn, ShiwakeInputUmu and KakuteiTsukiStatus keep the period
''' table's flags.
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiShiwakeMaisuData

    Public Property Tsukisu As String

    Public Property KiKbn As ZaiFwConst.KiKbn

    Public Property Nen As String

    Public Property Tsuki As String

    Public Property NenGetsu As String

    Public Property ShiwakeCount As Integer

    Public Property GetujiKessanShiwakeCount As Integer

    Public Property DeleteCount As Integer

    Public Property YukoKbn As Boolean

    Public Property ShiwakeInputUmu As Boolean

    Public Property KakuteiTsukiStatus As Boolean

End Class
