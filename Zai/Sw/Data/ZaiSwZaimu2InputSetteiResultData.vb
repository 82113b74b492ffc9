Option Explicit On
Option Strict On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' データクラス:財務データ入力設定処理用ResultData
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSwZaimu2InputSetteiResultData
    Inherits ResultData

#Region "変数宣言"

    ''' <summary>
    ''' 顧問先基本情報ＤＳ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiInfo As New CmmKomonsakiInfoData
    ''' <summary>
    ''' 財務 基本情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiBasicInfo As New ZaiBasicInfoData
    ''' <summary>
    ''' 財務 入力設定
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiInputSettei As New ZaiInputSetteiData

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 顧問先DS
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Set(ByVal Value As CmmKomonsakiInfoData)
            ' Assigning here drops the instance created with the field without disposing it, and
            ' Dispose later releases only the instance held at that time.
            m_CmmKomonsakiInfo = (Value)
        End Set
        Get
            CmmKomonsakiInfo = m_CmmKomonsakiInfo
        End Get
    End Property
    ''' <summary>
    ''' 財務 基本情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Set(ByVal Value As ZaiBasicInfoData)
            m_ZaiBasicInfo = Value
        End Set
        Get
            ZaiBasicInfo = m_ZaiBasicInfo
        End Get
    End Property

    ''' <summary>
    ''' 財務 入力設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiInputSettei() As ZaiInputSetteiData
        Set(ByVal Value As ZaiInputSetteiData)
            m_ZaiInputSettei = Value
        End Set
        Get
            ZaiInputSettei = m_ZaiInputSettei
        End Get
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
        ' Each field starts as a new instance, but a setter given Nothing makes the matching call
        ' throw NullReferenceException, and the datasets after it are then not released.
        m_CmmKomonsakiInfo.Dispose()
        m_ZaiBasicInfo.Dispose()
        m_ZaiInputSettei.Dispose()
    End Sub


#End Region

End Class
