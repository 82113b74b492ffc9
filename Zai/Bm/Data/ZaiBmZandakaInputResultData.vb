' Bundles the data for an input step: four objects created with New when the instance is built,
' plus the KiKbn and BumonNaibuID integers. Dispose releases the four objects, so callers finish
' reading them before calling it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 【ZaiBmZandakaInputResultData】
''' 機能：残高情報入力ResultData
''' 備考：
''' </summary>
<ClassVersion("1.0.2")>
Public Class ZaiBmZandakaInputResultData
Inherits ResultData

'変数

Private m_ZaiKanjoKamokuData As New ZaiKanjoKamokuData
Private m_ZaiBasicInfoData As New ZaiBasicInfoData
Private m_CmmZaiKomonsakiBumonInfoData As New CmmZaiKomonsakiBumonInfoData
Private m_ZaiBumonKamokuZandakaData As New ZaiBumonKamokuZandakaData

Private m_KiKbn As Integer
Private m_BumonNaibuID As Integer

''' <summary>
''' Property names drop the m_Zai or m_CmmZai prefix of their fields, so KanjoKamokuData reads
''' m_ZaiKanjoKamokuData and BumonInfoData reads m_CmmZaiKomonsakiBumonInfoData.
''' </summary>
Public Property KanjoKamokuData() As ZaiKanjoKamokuData
Get
Return m_ZaiKanjoKamokuData
End Get
Set(ByVal value As ZaiKanjoKamokuData)
Me.m_ZaiKanjoKamokuData = value
End Set
End Property

Public Property BasicInfoData() As ZaiBasicInfoData
Get
Return m_ZaiBasicInfoData
End Get
Set(ByVal value As ZaiBasicInfoData)
Me.m_ZaiBasicInfoData = value
End Set
End Property

Public Property BumonInfoData() As CmmZaiKomonsakiBumonInfoData
Get
Return m_CmmZaiKomonsakiBumonInfoData
End Get
Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
Me.m_CmmZaiKomonsakiBumonInfoData = value
End Set
End Property

Public Property BumonKamokuZandakaData() As ZaiBumonKamokuZandakaData
Get
Return m_ZaiBumonKamokuZandakaData
End Get
Set(ByVal value As ZaiBumonKamokuZandakaData)
Me.m_ZaiBumonKamokuZandakaData = value
End Set
End Property

Public Property KiKbn As Integer
Get
Return m_KiKbn
End Get
Set(ByVal value As Integer)
m_KiKbn = value
End Set
End Property

Public Property BumonNaibuID As Integer
Get
Return m_BumonNaibuID
End Get
Set(ByVal value As Integer)
m_BumonNaibuID = value
End Set
End Property
''' <summary>
''' Disposes the four objects in declaration order and leaves the fields pointing at them; a field
''' set to Nothing through its property makes its call throw NullReferenceException and skips the
''' calls after it. The two integer fields are untouched.
''' </summary>
Public Sub Dispose()
Me.m_ZaiKanjoKamokuData.Dispose()
Me.m_ZaiBasicInfoData.Dispose()
Me.m_CmmZaiKomonsakiBumonInfoData.Dispose()
Me.m_ZaiBumonKamokuZandakaData.Dispose()
End Sub
End Class
