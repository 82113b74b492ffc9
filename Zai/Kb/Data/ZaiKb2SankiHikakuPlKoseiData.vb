' Pairs a header object with a data object for one graph, on top of the inherited style and
' default chart size. Both references start as Nothing and are passed through unchanged.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2SankiHikakuPlKoseiData
  Inherits ZaiKb2GraphBaseData

  Private _header As CZaiKb2SankiHikakuPlKoseiHeaderData = Nothing
  Public Property Header As CZaiKb2SankiHikakuPlKoseiHeaderData
    Get
      Return Me._header
    End Get
    Set(value As CZaiKb2SankiHikakuPlKoseiHeaderData)
      Me._header = value
    End Set
  End Property

  Private _data As CZaiKb2SankiHikakuPlKoseiData = Nothing
  Public Property Data As CZaiKb2SankiHikakuPlKoseiData
    Get
      Return Me._data
    End Get
    Set(value As CZaiKb2SankiHikakuPlKoseiData)
      Me._data = value
    End Set
  End Property
End Class
