' Carries three temporary datasets, ZaiShiwakeDenpyoTempData, ZaiHistoryTempData and
' ZaiFusenTempData, as a ResultData. Each one is created when the object is built, so its property
' returns an instance unless a caller assigns Nothing. Dispose releases all three in declaration
' order.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.zai.Fw.Data
''' <summary>
''' 摘要入力　結果データクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSwTempResultData
    Inherits ResultData

#Region "変数"

    ''' <summary>
    ''' 仮話データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiShiwakeDenpyoTemp As New ZaiShiwakeDenpyoTempData
    ''' <summary>
    ''' Like the field above, these two are created with New, so their properties have an instance
    ''' from the start.
    ''' </summary>
    Private m_ZaiHistoryTemp As New ZaiHistoryTempData
    Private m_ZaiFusenTemp As New ZaiFusenTempData

#End Region

#Region "各変数のプロパティ"
    '''<summary>
    ''' 仮話データセットのプロパティ 
    ''' </summary>
    Public Property ZaiShiwakeDenpyoTemp() As ZaiShiwakeDenpyoTempData
        Get
            Return m_ZaiShiwakeDenpyoTemp
        End Get
        Set(ByVal Value As ZaiShiwakeDenpyoTempData)
            ' Assigning a new dataset does not dispose the one it replaces, so the replaced
            ' instance stays the caller's to release.
            m_ZaiShiwakeDenpyoTemp = Value
        End Set
    End Property

    '''<summary>
    ''' 仮履歴データセットのプロパティ 
    ''' </summary>
    Public Property ZaiHistoryTemp() As ZaiHistoryTempData
        Get
            Return m_ZaiHistoryTemp
        End Get
        Set(ByVal Value As ZaiHistoryTempData)
            m_ZaiHistoryTemp = Value
        End Set
    End Property

    '''<summary>
    ''' 仮付箋データセットのプロパティ 
    ''' </summary>
    Public Property ZaiFusenTemp() As ZaiFusenTempData
        Get
            Return m_ZaiFusenTemp
        End Get
        Set(ByVal Value As ZaiFusenTempData)
            m_ZaiFusenTemp = Value
        End Set
    End Property

#End Region
#Region "public Sub Dispose()"
    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()
        ' There are no Nothing checks here, so all three properties must still hold objects when
        ' Dispose runs.
        m_ZaiShiwakeDenpyoTemp.Dispose()
        m_ZaiHistoryTemp.Dispose()
        m_ZaiFusenTemp.Dispose()
    End Sub
#End Region
End Class
