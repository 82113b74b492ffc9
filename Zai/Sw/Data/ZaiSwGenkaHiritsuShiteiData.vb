' Holds three Decimal inputs for specifying a cost ratio: the previous month's product balance,
' sales, and the prior-period cost ratio. Each is a plain get/set field defaulting to 0, and no
' calculation between them happens here.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' 原価率指定用データクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.3.0")>
Public Class ZaiSwGenkaHiritsuShiteiData
    Inherits Framework.Data.ResultData

#Region "プロパティ"

    ''' <summary>商品前月残高の格納</summary>
    Private _ShohinZenZandaka As Decimal
    ''' <summary>売上高の格納</summary>
    Private _Uriagedaka As Decimal
    ''' <summary>前期原価率の格納</summary>
    Private _ZenkiGenkaHiritsu As Decimal

    ''' <summary>商品前月残高へのアクセス</summary>
    Public Property ShohinZenZandaka() As Decimal
        Get
            Return _ShohinZenZandaka
        End Get
        Set(ByVal value As Decimal)
            _ShohinZenZandaka = value
        End Set
    End Property

    ''' <summary>売上高へのアクセス</summary>
    Public Property Uriagedaka() As Decimal
        Get
            Return _Uriagedaka
        End Get
        Set(ByVal value As Decimal)
            _Uriagedaka = value
        End Set
    End Property

    ''' <summary>前期原価率へのアクセス</summary>
    Public Property ZenkiGenkaHiritsu() As Decimal
        Get
            ' Nothing here fixes the scale of the ratio, so whether 0.7 or 70 is stored is decided
            ' outside this class.
            Return _ZenkiGenkaHiritsu
        End Get
        Set(ByVal value As Decimal)
            _ZenkiGenkaHiritsu = value
        End Set
    End Property

#End Region
End Class
