' Holds a side code and five Decimal amounts for one balance record. Each property simply reads or
' writes its backing field. No amount is computed here: Hassei and Zandaka are stored
' independently of the other three Decimals, so the caller must keep them consistent. Its own
' fields are all String or Decimal, which serialize without extra work.
Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<Serializable()> _
<ClassVersion("1.0.0")> _
Public Class ZaiGtMotoZandakaData
    Inherits ResultData

#Region "Properties"

    ''' <summary>
    ''' The only non-Decimal field. It starts as Nothing and accepts any string, since no list of
    ''' allowed codes is enforced.
    ''' </summary>
    Private m_KariKashiKbn As String
    ''' <summary>
    ''' 貸借区分
    ''' </summary>
    Public Property KariKashiKbn() As String
        Get
            Return m_KariKashiKbn
        End Get
        Set(Value As String)
            m_KariKashiKbn = Value
        End Set
    End Property

    Private m_ZenkiZengetsuZandaka As Decimal
    ''' <summary>
    ''' 前期前月残高プロパティ
    ''' </summary>
    Public Property ZenkiZengetsuZandaka() As Decimal
        Get
            Return m_ZenkiZengetsuZandaka
        End Get
        Set(ByVal value As Decimal)
            m_ZenkiZengetsuZandaka = value
        End Set
    End Property

    Private m_KariHassei As Decimal
    ''' <summary>
    ''' 当月借方発生プロパティ
    ''' </summary>
    Public Property KariHassei() As Decimal
        Get
            Return m_KariHassei
        End Get
        Set(ByVal value As Decimal)
            m_KariHassei = value
        End Set
    End Property

    Private m_KashiHassei As Decimal
    ''' <summary>
    ''' 当月貸方発生プロパティ
    ''' </summary>
    Public Property KashiHassei() As Decimal
        Get
            Return m_KashiHassei
        End Get
        Set(ByVal value As Decimal)
            m_KashiHassei = value
        End Set
    End Property

    ''' <summary>
    ''' Never derived by the class. For example, with KariHassei set to 300 and KashiHassei set to
    ''' 100, this still reads 0 until the caller assigns a value such as 200.
    ''' </summary>
    Private m_Hassei As Decimal
    ''' <summary>
    ''' 当月発生プロパティ
    ''' </summary>
    Public Property Hassei() As Decimal
        Get
            Return m_Hassei
        End Get
        Set(ByVal value As Decimal)
            m_Hassei = value
        End Set
    End Property

    ''' <summary>
    ''' Likewise not computed from ZenkiZengetsuZandaka and the month's movements. It holds only
    ''' what was last assigned.
    ''' </summary>
    Private m_Zandaka As Decimal
    ''' <summary>
    ''' 当月残高プロパティ
    ''' </summary>
    Public Property Zandaka() As Decimal
        Get
            Return m_Zandaka
        End Get
        Set(ByVal value As Decimal)
            m_Zandaka = value
        End Set
    End Property

#End Region '"Properties"

#Region "Constructor"

    ''' <summary>
    ''' Leaves the five Decimal fields at 0 and KariKashiKbn at Nothing.
    ''' </summary>
    Public Sub New()
    End Sub

#End Region '"Constructor"

End Class
