' Carries the inputs of a balance-update request as settable auto-properties on top of ResultData.
' Every value is an Integer or a Boolean, so a field that was never set reads as 0 or False rather
' than Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 残高更新データクラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2AppointZandakaData
    Inherits ResultData

#Region "プロパティ"

#Region "処理区分"

    Public Property ProcessKbn As Integer
#End Region
#Region "月数"

    Public Property Tsukisu As Integer
#End Region
#Region "期区分"

    Public Property KiKbn As Integer
#End Region
#Region "勘定科目内部ID"

    Public Property KanjyoNaibuID As Integer
#End Region
#Region "補助科目内部ID"

    Public Property HojoNaibuID As Integer
#End Region
#Region "部門内部ID"

    Public Property BumonNaibuID As Integer
#End Region
#Region "残高指定フラグ"

    Public Property BalanceAppoint As Boolean

#End Region

#End Region

End Class
