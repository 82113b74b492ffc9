' Holds a CZaiKamokuYosanData and a CZaiBumonKamokuYosanData, both created with the object, as one
' ResultData. FindDataset lets code that has only a type name as text reach either one as a
' DataSet, and Dispose releases both in turn.
Option Strict On
Option Explicit On

Imports System.Data

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsGetsugakuYosanData
    Inherits ResultData

#Region " Class Member Declarations "
    ''' <summary>
    ''' Both fields are built at construction, so FindDataset returns a live dataset for either
    ''' known id even before any data is loaded.
    ''' </summary>
    Private m_KamokuYosanDs As CZaiKamokuYosanData = New CZaiKamokuYosanData()    '科目年度予算データセット
    Private m_BumonKamokuYosanDs As CZaiBumonKamokuYosanData = New CZaiBumonKamokuYosanData()    '部門別科目予算用データセットハンドル
#End Region

#Region " Class Property Declarations "
    ''' <summary>科目年度予算データセットハンドル</summary>
    Public Property KamokuYosanDs() As CZaiKamokuYosanData
        Get
            Return m_KamokuYosanDs
        End Get
        Set(ByVal Value As CZaiKamokuYosanData)
            m_KamokuYosanDs = Value
        End Set
    End Property

    ''' <summary>部門別科目予算用データセットハンドル</summary>
    Public Property BumonKamokuYosanDs() As CZaiBumonKamokuYosanData
        Get
            Return m_BumonKamokuYosanDs
        End Get
        Set(ByVal value As CZaiBumonKamokuYosanData)
            m_BumonKamokuYosanDs = value
        End Set
    End Property
#End Region

#Region " Class Method Declarations "
    ''' <summary><para>対象データセットを戻す</para></summary>
    ''' <param name="TypeDataSetId">テーブル等の識別ID</param>
    ''' <returns>データテーブル等への参照</returns>
    Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        ' Matches the id against the two dataset type names, each with its C prefix; an unknown
        ' id, including Nothing, falls through to Return Nothing. For example,
        ' "CZaiBumonKamokuYosanData" returns m_BumonKamokuYosanDs, while "ZaiKamokuYosanData"
        ' without the C returns Nothing.
        Select Case TypeDataSetId
            Case "CZaiKamokuYosanData"
                Return Me.m_KamokuYosanDs
            Case "CZaiBumonKamokuYosanData"
                Return Me.m_BumonKamokuYosanDs
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Dispose処理
    ''' </summary>
    Public Sub Dispose()
        ' The first Dispose runs before the second, so if m_KamokuYosanDs was set to Nothing the
        ' exception ends the method before m_BumonKamokuYosanDs is released.
        Me.m_KamokuYosanDs.Dispose()
        Me.m_BumonKamokuYosanDs.Dispose()
    End Sub
#End Region

End Class
