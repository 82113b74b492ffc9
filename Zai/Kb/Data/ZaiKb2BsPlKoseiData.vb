' Holds the inputs for one graph: a header plus BsData and PlData, on top of the style and default
' chart size inherited from ZaiKb2GraphBaseData. BsData and PlData have the same type, so only the
' property used tells them apart. All three start as Nothing and are returned exactly as stored.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2BsPlKoseiData
  Inherits ZaiKb2GraphBaseData

  Private _bsData As CZaiKb2BsPlKoseiData = Nothing
  Public Property BsData As CZaiKb2BsPlKoseiData
    Get
      Return _bsData
    End Get
    Set(value As CZaiKb2BsPlKoseiData)
      _bsData = value
    End Set
  End Property
  Private _plData As CZaiKb2BsPlKoseiData = Nothing
  Public Property PlData As CZaiKb2BsPlKoseiData
    Get
      Return _plData
    End Get
    Set(value As CZaiKb2BsPlKoseiData)
      _plData = value
    End Set
  End Property
  Private _header As CZaiKb2BsPlKoseiHeaderData = Nothing
  Public Property Header As CZaiKb2BsPlKoseiHeaderData
    Get
      Return _header
    End Get
    Set(value As CZaiKb2BsPlKoseiHeaderData)
      _header = value
    End Set
  End Property
End Class
