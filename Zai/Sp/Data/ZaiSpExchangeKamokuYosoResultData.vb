' Carries the result of the account-item swap lookup as seven data sets, each held in a private
' field that starts as its own fresh instance. Four sets hold the retrieved rows: ZaiKanjoKamoku,
' ZaiGokeiKamoku, ZaiChohyoInyoKamoku and ZaiYoso. Three further sets hold the items to update and
' the print items to update or delete. Each property only reads or writes its own field. Dispose
' is the single point that releases all seven.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 入替処理(単体)取得 結果データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpExchangeKamokuYosoResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    ''' Each field is created at construction, so a getter returns an object even before any setter
    ''' runs. A setter can still store Nothing, and Dispose would then throw on that field.
    ''' </summary>
    Private m_ZaiKanjoKamoku As Fw.Data.ZaiKanjoKamokuData = New ZaiKanjoKamokuData()
    Private m_ZaiGokeiKamoku As Fw.Data.ZaiGokeiKamokuData = New ZaiGokeiKamokuData()
    Private m_ZaiChohyoInyoKamoku As Fw.Data.ZaiChohyoInyoKamokuData = New ZaiChohyoInyoKamokuData()
    Private m_ZaiYoso As Fw.Data.ZaiYosoData = New ZaiYosoData()

    ''' <summary>
    ''' The update and delete sets are separate objects from the four retrieved sets. Rows staged
    ''' here stay apart from the rows read above unless a caller assigns the same instance to two
    ''' properties.
    ''' </summary>
    Private m_UpdateZaiKanjoKamoku As Fw.Data.ZaiKanjoKamokuData = New ZaiKanjoKamokuData()
    Private m_UpdateZaiChohyoInyoKamoku As Fw.Data.ZaiChohyoInyoKamokuData = New ZaiChohyoInyoKamokuData()
    Private m_DeleteZaiChohyoInyoKamoku As Fw.Data.ZaiChohyoInyoKamokuData = New ZaiChohyoInyoKamokuData()

    ''' <summary>
    ''' 勘定科目データセット(資産会計勘定科目テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZaiKanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamoku
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' 合計科目データセット(資産会計合計科目テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZaiGokeiKamoku() As ZaiGokeiKamokuData
        Get
            Return m_ZaiGokeiKamoku
        End Get
        Set(ByVal Value As ZaiGokeiKamokuData)
            m_ZaiGokeiKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票印字科目データセット(資産会計帳票印字科目テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZaiChohyoInyoKamoku() As ZaiChohyoInyoKamokuData
        Get
            Return m_ZaiChohyoInyoKamoku
        End Get
        Set(ByVal Value As ZaiChohyoInyoKamokuData)
            m_ZaiChohyoInyoKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' 予備データセット(資産会計予備テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZaiYoso() As ZaiYosoData
        Get
            Return m_ZaiYoso
        End Get
        Set(ByVal Value As ZaiYosoData)
            m_ZaiYoso = Value
        End Set
    End Property

    ''' <summary>
    ''' 更新対象勘定科目データセット(資産会計勘定科目テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property UpdateZaiKanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return m_UpdateZaiKanjoKamoku
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            m_UpdateZaiKanjoKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' 更新対象帳票印字科目データセット(資産会計帳票印字科目テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property UpdateZaiChohyoInyoKamoku() As ZaiChohyoInyoKamokuData
        Get
            Return m_UpdateZaiChohyoInyoKamoku
        End Get
        Set(ByVal Value As ZaiChohyoInyoKamokuData)
            m_UpdateZaiChohyoInyoKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' 削除する帳票印字科目データセット(資産会計帳票印字科目テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DeleteZaiChohyoInyoKamoku() As ZaiChohyoInyoKamokuData
        Get
            Return m_DeleteZaiChohyoInyoKamoku
        End Get
        Set(ByVal Value As ZaiChohyoInyoKamokuData)
            m_DeleteZaiChohyoInyoKamoku = Value
        End Set
    End Property

    ''' <summary>
    ''' Disposes whatever each field holds when it is called, so an object passed in through a
    ''' setter is disposed here, while any instance it replaced is not. No field is checked for
    ''' Nothing. If one Dispose call throws, the fields after it in this sequence are left
    ''' undisposed. Because it is declared Overloads rather than Overrides, it runs only when called
    ''' through a reference typed as this class.
    ''' </summary>
    Public Overloads Sub Dispose()
        Me.m_ZaiKanjoKamoku.Dispose()
        Me.m_ZaiGokeiKamoku.Dispose()
        Me.m_ZaiChohyoInyoKamoku.Dispose()
        Me.m_ZaiYoso.Dispose()
        Me.m_UpdateZaiKanjoKamoku.Dispose()
        Me.m_UpdateZaiChohyoInyoKamoku.Dispose()
        Me.m_DeleteZaiChohyoInyoKamoku.Dispose()
    End Sub

End Class
