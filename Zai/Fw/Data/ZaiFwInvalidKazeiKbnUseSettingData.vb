' Holds two Boolean flags for whether invalid 課税区分 values may be used, named for 27.0 and 27.2,
' plus a message string for the screen. Both flags start False; the Boolean constructor sets both
' to one value, while the parameterless constructor keeps the defaults. After construction each
' flag can be set on its own.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("11.1.0")>
Public Class ZaiFwInvalidKazeiKbnUseSettingData
	Inherits ResultData
       '無効課税区分使用範囲設定
       ''' <summary>27.0での無効課税区分使用範囲設定</summary>
       Private m_IsUseVer27_0 As Boolean = False
       ''' <summary>27.2での無効課税区分使用範囲設定</summary>
       Private m_IsUseVer27_2 As Boolean = False

       ''' <summary>
       ''' Example: New(True) gives IsUseVer27_0 = True and IsUseVer27_2 = True.
       ''' </summary>
       Public Sub New(value As Boolean)
           m_IsUseVer27_0 = value
           m_IsUseVer27_2 = value
       End Sub

       Public Sub New()
       End Sub

       ''' <summary>
       ''' 無効課税区分使用範囲設定プロパティ
       ''' </summary>
       Public Property IsUseVer27_0 As Boolean
           Get
               Return m_IsUseVer27_0
           End Get
           Set(value As Boolean)
               m_IsUseVer27_0 = value
           End Set
       End Property

       ''' <summary>
       ''' 無効課税区分使用範囲設定プロパティ
       ''' </summary>
       Public Property IsUseVer27_2 As Boolean
           Get
               Return m_IsUseVer27_2
           End Get
           Set(value As Boolean)
               m_IsUseVer27_2 = value
           End Set
       End Property

       ''' <summary>画面に出すメッセージ（設計時は Nothing）</summary>
       Public Property Message As String
   End Class
