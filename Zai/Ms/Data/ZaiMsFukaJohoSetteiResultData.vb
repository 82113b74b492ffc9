' Gathers four datasets into one ResultData through plain properties. ZaiBasicInfoData and
' ZaiKbnNameInfoData are created empty with the object. ZaiFukaInfoShiyoData and
' ZaiFukaInfoKamokuSetteiData stay Nothing until a caller assigns them, so code that reads those
' two needs a Nothing check or a prior assignment.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.FW
Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.3.0")>
Public Class ZaiMsFukaJohoSetteiResultData
    Inherits ResultData
#Region " Class Member Declarations "
    Private m_ZaiBasicInfoData As ZaiBasicInfoData = New ZaiBasicInfoData()
    ''' <summary>
    ''' These two fields have no initializer and are never filled inside this class.
    ''' </summary>
    Private m_ZaiFukaInfoShiyoData As ZaiFukaInfoShiyoData
    Private m_CZaiFukaInfoKamokuSetteiData As CZaiFukaInfoKamokuSetteiData
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData = New ZaiKbnNameInfoData()
#End Region
#Region " Class Property Declarations "
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Get
            Return m_ZaiBasicInfoData
        End Get
        Set(value As ZaiBasicInfoData)
            m_ZaiBasicInfoData = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the field as is, which is Nothing until the setter has run.
    ''' </summary>
    Public Property ZaiFukaInfoShiyoData() As ZaiFukaInfoShiyoData
        Get
            Return m_ZaiFukaInfoShiyoData
        End Get
        Set(value As ZaiFukaInfoShiyoData)
            m_ZaiFukaInfoShiyoData = value
        End Set
    End Property
    ''' <summary>
    ''' Wraps the CZaiFukaInfoKamokuSetteiData type under a name without the C prefix.
    ''' </summary>
    Public Property ZaiFukaInfoKamokuSetteiData() As CZaiFukaInfoKamokuSetteiData
        Get
            Return m_CZaiFukaInfoKamokuSetteiData
        End Get
        Set(value As CZaiFukaInfoKamokuSetteiData)
            m_CZaiFukaInfoKamokuSetteiData = value
        End Set
    End Property
    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = value
        End Set
    End Property
#End Region
#Region " Class Method Declarations "
#End Region
End Class
