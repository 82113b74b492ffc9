''' <summary>
''' Base for the graph data classes here: adds an output style, Nothing until set, to GraphFormData.
''' </summary>
Public Class ZaiKb2GraphBaseData
  Inherits Jalnorex.Ixvorio.Framework.Data.GraphFormData

  Private _style As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData = Nothing
  Public Property Style As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    Get
      Return Me._style
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
      Me._style = value
    End Set
  End Property

  ''' <summary>
  ''' Each instance starts at 960 by 600 until a caller assigns another size.
  ''' </summary>
  Public Property DefaltChartWidth As Integer = 960
  Public Property DefaltChartHeight As Integer = 600
End Class
