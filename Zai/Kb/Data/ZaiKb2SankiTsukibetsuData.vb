' Holds the inputs for one graph: a header, a data object and a CZaiTsukisuData object, plus the
' style and default 960 by 600 size inherited from ZaiKb2GraphBaseData. Each reference starts as
' Nothing, and each getter returns exactly what was last set.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2SankiTsukibetsuData
  Inherits ZaiKb2GraphBaseData

  Private _data As CZaiKb2SankiTsukibetsuData = Nothing
  Private _header As CZaiKb2SankiTsukibetsuHeaderData = Nothing

  Public Property Header As CZaiKb2SankiTsukibetsuHeaderData
    Get
      Return Me._header
    End Get
    Set(value As CZaiKb2SankiTsukibetsuHeaderData)
      Me._header = value
    End Set
  End Property

  Public Property Data As CZaiKb2SankiTsukibetsuData
    Get
      Return Me._data
    End Get
    Set(value As CZaiKb2SankiTsukibetsuData)
      Me._data = value
    End Set
  End Property

  ''' <summary>
  ''' Same type as the TsukisuData held by ZaiKb2GyosekiSuiiData and ZaiKb2ZChartData, so one object
  ''' can be shared among them.
  ''' </summary>
  Private _tsukisuData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData = Nothing
  Public Property TsukisuData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData
    Get
      Return Me._tsukisuData
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData)
      Me._tsukisuData = value
    End Set
  End Property

End Class
