' Holds a header, a data object and a CZaiTsukisuData object for one graph, plus the inherited
' style and chart size. All three fields start as Nothing, and their properties store and return
' references without copying or checking.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2ZChartData
  Inherits ZaiKb2GraphBaseData

  Private _header As CZaiKb2ZChartHeaderData = Nothing
  Private _data As CZaiKb2ZChartData = Nothing
  ''' <summary>
  ''' Stays Nothing unless a caller assigns it; no default object is created here.
  ''' </summary>
  Private _tsukisuData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData = Nothing

  Public Property Header As CZaiKb2ZChartHeaderData
    Get
      Return Me._header
    End Get
    Set(value As CZaiKb2ZChartHeaderData)
      Me._header = value
    End Set
  End Property

  Public Property Data As CZaiKb2ZChartData
    Get
      Return Me._data
    End Get
    Set(value As CZaiKb2ZChartData)
      Me._data = value
    End Set
  End Property

  Public Property TsukisuData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData
    Get
      Return Me._tsukisuData
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData)
      Me._tsukisuData = value
    End Set
  End Property
End Class
