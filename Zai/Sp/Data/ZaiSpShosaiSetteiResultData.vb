' Holds a ZaiChohyoOrderData together with a Boolean flag as one ResultData subclass. The order
' object is created with the instance, while the flag has no initializer and so starts as False.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************************************
' <summary>
' 詳細出力設定(一覧)
' </summary>
'************************************************************************************************************************
<ClassVersion("1.0.0")> _
Public Class ZaiSpShosaiSetteiResultData : Inherits ResultData


#Region " プロパティ定義 "
    ''' <summary>在帳票順序DS</summary>
    Private m_ZaiChohyoOrder As New ZaiChohyoOrderData()
    ''' <summary>更新データ有無</summary>
    Private m_HasUpdateData As Boolean
    ''' <summary>在帳票順序DSプロパティ</summary>
    ''' <value>The New ZaiChohyoOrderData</value>
    Public Property ZaiChohyoOrder() As ZaiChohyoOrderData
        Get
            Return Me.m_ZaiChohyoOrder
        End Get
        Set(ByVal Value As ZaiChohyoOrderData)
            Me.m_ZaiChohyoOrder = Value
        End Set
    End Property

    ''' <summary>更新データ有無プロパティ</summary>
    ''' <value>The Boolean</value>
    Public Property HasUpdateData() As Boolean
        Get
            ' Stays False until a caller sets it, because this class never changes it on its own.
            Return Me.m_HasUpdateData
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HasUpdateData = Value
        End Set
    End Property
#End Region

#Region "Dispose処理"
    Public Sub Dispose()
        ' Only the order object needs releasing, because the flag is a value type. A field set to
        ' Nothing makes this call throw.
        Me.m_ZaiChohyoOrder.Dispose()
    End Sub
#End Region

End Class
