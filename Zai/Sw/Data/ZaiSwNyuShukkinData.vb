' Carries the result of deposit and withdrawal processing as a ResultData: one integer for telling
' cases apart and one Boolean result. Both are plain backing fields with no checks.
Option Strict On
Option Explicit On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' データクラス:入出金処理用ResultData
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSwNyuShukkinData
    Inherits ResultData
#Region "入出金判断データのプロパティ"
    ''' <summary>
    ''' 入金・出金・それ以外の判断用データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_JadgeNyuShukkinData As Integer
    ''' <summary>
    ''' The setter accepts any integer and checks no range, so the meaning of each value rests with
    ''' the code that sets and reads it.
    ''' </summary>
    Public Property JadgeNyuShukkinData() As Integer
        Set(ByVal Value As Integer)
            m_JadgeNyuShukkinData = Value
        End Set
        Get
            JadgeNyuShukkinData = m_JadgeNyuShukkinData
        End Get
    End Property
#End Region

#Region "処理結果のプロパティ"
    ''' <summary>
    ''' 処理結果
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SyoriKekka As Boolean
    ''' <summary>
    ''' Reads False until a caller sets it, because the field has no initializer.
    ''' </summary>
    Public Property SyoriKekka() As Boolean
        Set(ByVal Value As Boolean)
            m_SyoriKekka = Value
        End Set
        Get
            SyoriKekka = m_SyoriKekka
        End Get
    End Property
#End Region
End Class
