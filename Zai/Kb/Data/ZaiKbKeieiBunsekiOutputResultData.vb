' Carries an output style and a basic-info object back on top of ResultData, and releases them
' through Dispose. The constructor creates the style, but the basic info must be assigned by the
' caller. Dispose acts on whatever objects the properties hold at that moment.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' <para>経営分析データクラス(KB用)</para>
''' </summary>
''' <remarks>経営分析の出力データクラスです。</remarks>
<ClassVersionAttribute("1.0.1")>
 Public Class ZaiKbKeieiBunsekiOutputResultData
     Inherits ResultData
     ''' <summary>
     ''' Gives every instance its own style object, so ZaiOutputStyle is not Nothing until a caller
     ''' replaces it.
     ''' </summary>
     Public Sub New()
         Me.m_ZaiOutputStyle = New ZaiOutputStyleData
     End Sub

     Private m_ZaiOutputStyle As ZaiOutputStyleData
     ''' <summary>出力体裁データセット</summary>
     ''' <value>REFERENCE XX01.CALLZAIKB0070_.OutputStyleDS→AUXIL.OUTPUT-STYLE-DS</value>
     ''' <returns>出力体裁データセット</returns>
     ''' <remarks></remarks>
     Public Property ZaiOutputStyle() As ZaiOutputStyleData
         Get
             Return Me.m_ZaiOutputStyle
         End Get
         Set(ByVal Value As ZaiOutputStyleData)
             Me.m_ZaiOutputStyle = Value
         End Set
     End Property

     Private m_BasicInfo As ZaiBasicInfoData
     ''' <summary>基本情報データセット</summary>
     ''' <value>REFERENCE SS01.ZAIKB0070CALL_.ZAI-BASIC-INFO-DATA→AUXIL-AREA.ZAI-BASIC-INFO-DATA</value>
     ''' <returns>基本情報データセット</returns>
     ''' <remarks></remarks>
     Public Property BasicInfoData() As ZaiBasicInfoData
         Get
             Return Me.m_BasicInfo
         End Get
         Set(ByVal Value As ZaiBasicInfoData)
             Me.m_BasicInfo = Value
         End Set
     End Property

 Public Sub Dispose()
   ' Each field is checked for Nothing, so Dispose also works when BasicInfoData was never set.
   ' The fields keep their references afterwards, so the properties still return the disposed
   ' objects.
   If m_ZaiOutputStyle IsNot Nothing Then
     m_ZaiOutputStyle.Dispose()
   End If
   If (m_BasicInfo IsNot Nothing) Then
     m_BasicInfo.Dispose()
   End If
 End Sub
End Class
