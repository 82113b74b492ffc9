' Pairs a ZaiKbnNameInfoData created at construction with a CZaiFukaInfoKamokuSetteiData that
' stays Nothing until a caller assigns it, both exposed as plain read-write properties of a
' ResultData.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.3.0")>
Public Class ZaiMsChohyoSetteiKusResultData
    Inherits ResultData

#Region " Class Member Declarations "
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData = New ZaiKbnNameInfoData()
    ''' <summary>
    ''' No initializer, unlike the field above, so ZaiFukaInfoKamokuSetteiData must be assigned
    ''' before callers use its rows.
    ''' </summary>
    Private m_CZaiFukaInfoKamokuSetteiData As CZaiFukaInfoKamokuSetteiData
#End Region

#Region " Class Property Declarations "
    ''' <summary>
    ''' 財務区分名称ビュー
    ''' </summary>
    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(Value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 付加情報科目設定データセット
    ''' </summary>
    Public Property ZaiFukaInfoKamokuSetteiData() As CZaiFukaInfoKamokuSetteiData
        Get
            ' The property name drops the C prefix of the type and field it wraps.
            Return m_CZaiFukaInfoKamokuSetteiData
        End Get
        Set(value As CZaiFukaInfoKamokuSetteiData)
            m_CZaiFukaInfoKamokuSetteiData = value
        End Set
    End Property
#End Region

#Region " Class Method Declarations "

#End Region
End Class
