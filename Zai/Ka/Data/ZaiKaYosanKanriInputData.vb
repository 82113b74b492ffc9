' Holds the entries of the multi-year execution budget screen: a period-count category and a
' from/to month-count range, each kept in a private field behind a property that stores any
' Integer unchanged.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 財務会計　実行予算管理(年度数)画面の入力を管理　
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKaYosanKanriInputData
    Inherits ResultData

    ''' <summary>期数区分</summary>
    Private m_KiKbn As Integer
    ''' <summary>月数(From〜To)</summary>
    Private m_TsukiSuFrom As Integer
    ''' <summary>
    ''' Both month counts start at 0. Nothing here checks that TsukiSuFrom is at most TsukiSuTo or
    ''' that either lies in a month range, so a caller reading them must allow for a reversed or
    ''' zero range.
    ''' </summary>
    Private m_TsukiSuTo As Integer

    ''' <summary>
    ''' 期数区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_KiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 月数(From)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TsukiSuFrom() As Integer
        Get
            Return Me.m_TsukiSuFrom
        End Get
        Set(ByVal value As Integer)
            Me.m_TsukiSuFrom = value
        End Set
    End Property

    ''' <summary>
    ''' 月数(To)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TsukiSuTo() As Integer
        Get
            Return Me.m_TsukiSuTo
        End Get
        Set(ByVal value As Integer)
            Me.m_TsukiSuTo = value
        End Set
    End Property

End Class
