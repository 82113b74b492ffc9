' Pairs a header object with a data object for one graph, adding both to the style and the default
' 960 by 600 chart size inherited from ZaiKb2GraphBaseData. Both start as Nothing and are returned
' exactly as stored.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2GokiUriageRiekiKankeiData
  Inherits ZaiKb2GraphBaseData

  Private _header As CZaiKb2GokiUriageRiekiKankeiHeaderData = Nothing
  Public Property Header As CZaiKb2GokiUriageRiekiKankeiHeaderData
    Get
      Return Me._header
    End Get
    Set(value As CZaiKb2GokiUriageRiekiKankeiHeaderData)
      Me._header = value
    End Set
  End Property

  Private _data As CZaiKb2GokiUriageRiekiKankeiData = Nothing
  Public Property Data As CZaiKb2GokiUriageRiekiKankeiData
    Get
      Return Me._data
    End Get
    Set(value As CZaiKb2GokiUriageRiekiKankeiData)
      Me._data = value
    End Set
  End Property
End Class
