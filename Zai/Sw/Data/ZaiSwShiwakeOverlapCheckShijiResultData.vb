' Wraps one ZaiBasicInfoData dataset in a ResultData. The dataset is created in the constructor
' and released by Dispose.
Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSwShiwakeOverlapCheckShijiResultData

    Inherits ResultData

    Private _ZaiBasicInfo As Fw.Data.ZaiBasicInfoData
    Public Property ZaiBasicInfo() As Fw.Data.ZaiBasicInfoData
        Get
            Return Me._ZaiBasicInfo
        End Get
        Set(ByVal value As Fw.Data.ZaiBasicInfoData)
            Me._ZaiBasicInfo = value
        End Set
    End Property

    Sub New()
        Me.ZaiBasicInfo = New Fw.Data.ZaiBasicInfoData
    End Sub

    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()

        ' A caller may have replaced the dataset with Nothing through the property, so it is
        ' checked before disposal.
        If Me.ZaiBasicInfo IsNot Nothing Then
            Me.ZaiBasicInfo.Dispose()
        End If

    End Sub

End Class
