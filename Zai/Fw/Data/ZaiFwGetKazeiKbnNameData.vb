' Carries the name forms of one 課税区分 as a ResultData, held in three string fields: a full name, a
' 五文字 name and a 一文字 name. Each property only reads or writes its own backing field, with no
' trimming or length check, so a caller may store any string, including Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFwGetKazeiKbnNameData
	Inherits ResultData
	
	''' <summary>課税区分名称</summary>
	Private m_KazeiName	As String
	''' <summary>五文字名称</summary>
	Private m_GomojiName	As String
	''' <summary>一文字名称</summary>
       Private m_IchimojiName As String

       ''' <summary>
       ''' 課税区分名称プロパティ
       ''' </summary>
       Public Property KazeiName() As String
           Get
               ' Returns Nothing until the setter has been called, since the field has no
               ' initializer.
               Return m_KazeiName
           End Get
           Set(ByVal Value As String)
               m_KazeiName = Value
           End Set
       End Property

       ''' <summary>五文字名称プロパティ</summary>
       Public Property GomojiName() As String
           Get
               Return m_GomojiName
           End Get
           Set(ByVal Value As String)
               m_GomojiName = Value
           End Set
       End Property

       ''' <summary>一文字名称プロパティ</summary>
       Public Property IchimojiName() As String
           Get
               Return m_IchimojiName
           End Get
           Set(ByVal Value As String)
               m_IchimojiName = Value
           End Set
       End Property
   End Class
