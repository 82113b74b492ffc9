' Wraps one ZaiShiwakeDenpyoExtensionData dataset in a ResultData. The constructor creates the
' dataset so callers can fill it straight away, and Dispose releases it.
Option Strict On
Option Explicit On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiSwShiwakeOverlapCheckResultData

    Inherits ResultData

    Private _ZaiShiwakeDenpyoExtension As ZaiShiwakeDenpyoExtensionData
    Public Property ZaiShiwakeDenpyoExtension() As ZaiShiwakeDenpyoExtensionData
        Get
            Return Me._ZaiShiwakeDenpyoExtension
        End Get
        Set(ByVal value As ZaiShiwakeDenpyoExtensionData)
            Me._ZaiShiwakeDenpyoExtension = value
        End Set
    End Property

    Sub New()
        ' Assigning through the property setter means the dataset is never Nothing right after
        ' construction.
        Me.ZaiShiwakeDenpyoExtension = New ZaiShiwakeDenpyoExtensionData
    End Sub

    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()

        ' The setter also accepts Nothing, so the dataset is checked before Dispose is called on
        ' it.
        If Me.ZaiShiwakeDenpyoExtension IsNot Nothing Then
            Me.ZaiShiwakeDenpyoExtension.Dispose()
        End If

    End Sub

End Class
