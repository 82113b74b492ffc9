' Pairs a header object with a data object for one graph, on top of the inherited style and
' default chart size. Both references start as Nothing and are passed through unchanged.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2SankiHikakuBsKoseiData
  Inherits ZaiKb2GraphBaseData

  Private _header As CZaiKb2SankiHikakuBsKoseiHeaderData = Nothing
  Public Property Header As CZaiKb2SankiHikakuBsKoseiHeaderData
    Get
      Return Me._header
    End Get
    Set(value As CZaiKb2SankiHikakuBsKoseiHeaderData)
      Me._header = value
    End Set
  End Property

  Private _data As CZaiKb2SankiHikakuBsKoseiData = Nothing
  Public Property Data As CZaiKb2SankiHikakuBsKoseiData
    Get
      Return Me._data
    End Get
    Set(value As CZaiKb2SankiHikakuBsKoseiData)
      Me._data = value
    End Set
  End Property

End Class
