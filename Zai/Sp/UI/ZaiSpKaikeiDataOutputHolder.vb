' Carries two output data objects on a DataHolder, KaikeiDataExportShiji and
' KaikeiDataExportShijiShosai. Each one is exposed through a plain get/set property with no logic.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Holderクラス にコメントを入力してください。(@version 1.2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiSpKaikeiDataOutputHolder
Inherits DataHolder
' 一覧データ
Dim m_KaikeiDataExportShiji As CZaiKaikeiDataExportShijiOutputData
''' <summary>
''' Neither field is initialized, so both getters return Nothing until a caller assigns a value.
''' </summary>
Dim m_KaikeiDataExportShijiShosai As CZaiKaikeiDataExportShijiShosaiOutputData

Public Property KaikeiDataExportShiji() As CZaiKaikeiDataExportShijiOutputData
Get
Return m_KaikeiDataExportShiji
End Get
Set(ByVal value As CZaiKaikeiDataExportShijiOutputData)
m_KaikeiDataExportShiji = value
End Set
End Property

Public Property KaikeiDataExportShijiShosai() As CZaiKaikeiDataExportShijiShosaiOutputData
Get
Return m_KaikeiDataExportShijiShosai
End Get
Set(ByVal value As CZaiKaikeiDataExportShijiShosaiOutputData)
m_KaikeiDataExportShijiShosai = value
End Set
End Property
End Class
