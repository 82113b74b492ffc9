' Keeps input state on a DataHolder: SelectSerialNumber, SelectSortNumber, the IsExportShijiEdit
' flag, and two data objects of types ZaiKaikeiDataExportShijiData and
' ZaiKaikeiDataExportShijiShosaiData. Every property reads or writes its field directly, with no
' checks.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Holderクラス にコメントを入力してください。(@version 1.2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiSpKaikeiDataShosaiInputHolder
Inherits DataHolder
''' <summary>
''' Both selection numbers start at 0, so the field alone cannot show the difference between an
''' unset selection and a real value of 0.
''' </summary>
Dim m_SelectSerialNumber As Integer
Dim m_SelectSortNumber As Integer
''' <summary>
''' The two data objects are created up front, so their getters return an empty instance rather than
''' Nothing until a caller replaces them.
''' </summary>
Dim m_ZaiKaikeiDataExportShiji As ZaiKaikeiDataExportShijiData = New ZaiKaikeiDataExportShijiData
Dim m_ZaiKaikeiDataExportShijiShosai As ZaiKaikeiDataExportShijiShosaiData = New ZaiKaikeiDataExportShijiShosaiData

Dim m_IsExportShijiEdit As Boolean

''' <summary>
''' Property(SelectSerialNumber) にコメントを入力してください。(@value)
''' </summary>
Public Property SelectSerialNumber() As Integer
Get
Return m_SelectSerialNumber
End Get
Set(ByVal Value As Integer)
m_SelectSerialNumber = Value
End Set
End Property

''' <summary>
''' Property(SelectSortNumber) にコメントを入力してください。(@value)
''' </summary>
Public Property SelectSortNumber() As Integer
Get
Return m_SelectSortNumber
End Get
Set(ByVal Value As Integer)
m_SelectSortNumber = Value
End Set
End Property
Public Property ZaiKaikeiDataExportShiji() As ZaiKaikeiDataExportShijiData
Get
Return m_ZaiKaikeiDataExportShiji
End Get
Set(ByVal Value As ZaiKaikeiDataExportShijiData)
m_ZaiKaikeiDataExportShiji = Value
End Set
End Property

Public Property ZaiKaikeiDataExportShijiShosai() As ZaiKaikeiDataExportShijiShosaiData
Get
Return m_ZaiKaikeiDataExportShijiShosai
End Get
Set(ByVal Value As ZaiKaikeiDataExportShijiShosaiData)
m_ZaiKaikeiDataExportShijiShosai = Value
End Set
End Property

Public Property IsExportShijiEdit() As Boolean
Get
Return m_IsExportShijiEdit
End Get
Set(ByVal Value As Boolean)
m_IsExportShijiEdit = Value
End Set
End Property
End Class
