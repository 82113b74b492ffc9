' Holds the inputs for one graph: a header, two data objects of one type in HasseiData and
' RuikeiData, and a CZaiTsukisuData object, plus the inherited style and chart size. Each starts
' as Nothing and is returned exactly as stored.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")>
Public Class ZaiKb2GyosekiSuiiData
  Inherits ZaiKb2GraphBaseData

  Private _header As CZaiKb2GyosekiSuiiHeaderData = Nothing
  Public Property Header As CZaiKb2GyosekiSuiiHeaderData
    Get
      Return Me._header
    End Get
    Set(value As CZaiKb2GyosekiSuiiHeaderData)
      Me._header = value
    End Set
  End Property

  ''' <summary>
  ''' HasseiData and RuikeiData share one type, so assigning them the wrong way round still
  ''' compiles; only the property used tells them apart.
  ''' </summary>
  Private _hasseiData As CZaiKb2GyosekiSuiiData = Nothing
  Public Property HasseiData As CZaiKb2GyosekiSuiiData
    Get
      Return Me._hasseiData
    End Get
    Set(value As CZaiKb2GyosekiSuiiData)
      Me._hasseiData = value
    End Set
  End Property
  Private _ruikeiData As CZaiKb2GyosekiSuiiData = Nothing
  Public Property RuikeiData As CZaiKb2GyosekiSuiiData
    Get
      Return Me._ruikeiData
    End Get
    Set(value As CZaiKb2GyosekiSuiiData)
      Me._ruikeiData = value
    End Set
  End Property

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
