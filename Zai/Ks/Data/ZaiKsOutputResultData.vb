' Pairs an output-style object with a base-info object. ZaiBasicInfoData is created with the
' instance, so reading it before any set returns an object, while ZaiOutputStyleData stays Nothing
' until assigned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 出力ユーティリティ　結果データクラス
''' </summary>
<ClassVersionAttribute("1.8.60")>
Public Class ZaiKsOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' 2000/05/11 出力設定
    ''' </summary>
    Private m_ZaiOutputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' The Property has no access modifier, so it takes VB's default, Public.
    ''' </summary>
    Property ZaiOutputStyleData() As ZaiOutputStyleData
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_ZaiOutputStyleData = Value
        End Set
        Get
            Return m_ZaiOutputStyleData
        End Get
    End Property

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    Private m_ZaiBasicInfoData As ZaiBasicInfoData = New ZaiBasicInfoData
    Property ZaiBasicInfoData() As ZaiBasicInfoData
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfoData = Value
        End Set
        Get
            Return m_ZaiBasicInfoData
        End Get
    End Property

End Class
