' Carries the result of a ledger recalculation: the ledger result set it was based on and an
' integer voucher-move code, both plain properties with no checks, and a Dispose that releases the
' set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' -----------------------------------------------------------------------------
''' クラス名 : ZaiGtMotoZanReCalcResultData
''' <summary>
''' 元帳再計算結果データ 
''' </summary>
''' -----------------------------------------------------------------------------
''' <remarks>
''' </remarks>
''' <history>
''' </history>
''' -----------------------------------------------------------------------------
<ClassVersionAttribute("1.1.0")>
Public Class ZaiGtMotoZanReCalcResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "メンバー宣言"

    ''' <summary>元帳再計算元情報</summary>
    Private m_MotoResultData As CZaiMotochoResultData
    ''' <summary>伝票移動区分</summary>
    Private m_DenpyoMoveKbn As Integer

#End Region

#Region "プロパティ定義"
    ''' <summary>元帳再計算元情報</summary>
    Public Property MotoResultData() As CZaiMotochoResultData
        Get
            ' Nothing until assigned. This same object is the one Dispose releases.
            Return Me.m_MotoResultData
        End Get
        Set(ByVal value As CZaiMotochoResultData)
            Me.m_MotoResultData = value
        End Set
    End Property
    ''' <summary>伝票移動区分</summary>
    Public Property DenpyoMoveKbn() As Integer
        Get
            ' Reads 0 until set, and any Integer is accepted.
            Return Me.m_DenpyoMoveKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_DenpyoMoveKbn = value
        End Set
    End Property

#End Region

#Region "Dispose処理"
    ''' <summary>
    ''' MotoResultData must be assigned before this runs. The call is made directly on the field, so
    ''' a Nothing value raises a NullReferenceException.
    ''' </summary>
    Public Overloads Sub Dispose()
        '' Disposeの処理
        Me.m_MotoResultData.Dispose()

    End Sub

#End Region

End Class
