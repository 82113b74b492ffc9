' Holds search instructions on a DataHolder: the KiKbn integer, the FromTsuki and ToTsuki month
' bounds, a ResultValue flag for passing a result back, and a ZaiFw2SearchJyokenData object for
' the From–To period. Each property is a plain pass-through to its field. The class keeps no link
' between the month fields and SearchShiji, so setting one does not update the other.
Imports System.Linq
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Holderクラス (@version 1.0)
''' </summary>
<ClassVersion("1.0.0")> _
   Public Class ZaiSpShiwakeSearchShijiHolder
	Inherits DataHolder

       ''' <summary>決算期区分</summary>
       Dim m_KiKbn As Integer
       ''' <summary>開始月度</summary>
       Dim m_FromTsuki As Integer
       ''' <summary>終了月度</summary>
       Dim m_ToTsuki As Integer

       ''' <summary>パラメータの戻り値</summary>
       Dim m_ResultValue As Boolean

       ''' <summary>期間(From～To)</summary>
       Dim m_SearchShiji As ZaiFw2SearchJyokenData = New ZaiFw2SearchJyokenData

       ''' <summary>
       ''' 決算期区分 にコメントを入力してください。(@value)
       ''' </summary>
       Public Property KiKbn() As Integer
           Get
               Return m_KiKbn
           End Get
           Set(ByVal value As Integer)
               m_KiKbn = value
           End Set
       End Property

       ''' <summary>
       ''' 期間(From) にコメントを入力してください。(@value)
       ''' </summary>
       Public Property FromTsuki() As Integer
           Get
               ' FromTsuki and ToTsuki are set independently and never compared, so nothing here
               ' prevents FromTsuki from exceeding ToTsuki. Both start at 0.
               Return m_FromTsuki
           End Get
           Set(ByVal value As Integer)
               m_FromTsuki = value
           End Set
       End Property
       ''' <summary>
       ''' 期間(To) にコメントを入力してください。(@value)
       ''' </summary>
       Public Property ToTsuki() As Integer
           Get
               Return m_ToTsuki
           End Get
           Set(ByVal value As Integer)
               m_ToTsuki = value
           End Set
       End Property

       ''' <summary>
       ''' パラメータの戻り値 にコメントを入力してください。(@value)
       ''' </summary>
       Public Property ResultValue() As Boolean
           Get
               ' ResultValue starts as False, so a reader sees False both when the result was
               ' negative and when it was never set.
               Return m_ResultValue
           End Get
           Set(ByVal value As Boolean)
               m_ResultValue = value
           End Set
       End Property

	''' <summary>
	''' Property(SearchShiji) にコメントを入力してください。(@value)
	''' </summary>
	Public Property SearchShiji() As ZaiFw2SearchJyokenData
           Get
               Return Me.m_SearchShiji
           End Get
           Set(ByVal Value As ZaiFw2SearchJyokenData)
               Me.m_SearchShiji = Value
           End Set
       End Property

End Class
