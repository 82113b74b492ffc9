' Result data for the journal detail erase screen: a date range, an all-period division, a delete
' division and a closing-period division, each a value or string behind a plain get/set property.
' It holds no datasets and defines no Dispose.
Imports Jalnorex.Ixvorio.Framework.Data
''' <summary>
''' 仕訳明細消去画面の結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.1")> _
Public Class ZaiSpShiwakeEraseResultData
    Inherits ResultData

#Region "メンバー変数"
    ''' <summary>
    ''' Both dates hold Date's default value (Date.MinValue) until set, and nothing here checks that
    ''' FromDate is not later than ToDate.
    ''' </summary>
    Private m_FromDate As Date                          'FromDate
    Private m_ToDate As Date                            'ToDate
    ''' <summary>
    ''' The two division strings are Nothing until set and KessanKbn is 0; any meaning of their
    ''' values is decided by the code that reads them.
    ''' </summary>
    Private m_AllDateKbn As String                      '全期間区分
    Private m_DeleteKbn As String                       '削除区分
    Private m_KessanKbn As Int32                        '決算期区分
#End Region

#Region "プロパティ"

    ''' <summary>FromDateプロパティ</summary>
    Public Property FromDate() As Date
        Get
            Return Me.m_FromDate
        End Get
        Set(ByVal Value As Date)
            Me.m_FromDate = Value
        End Set
    End Property

    ''' <summary>ToDateプロパティ</summary>
    Public Property ToDate() As Date
        Get
            Return Me.m_ToDate
        End Get
        Set(ByVal Value As Date)
            Me.m_ToDate = Value
        End Set
    End Property

    ''' <summary>全期間区分</summary>
    Public Property AllDateKbn() As String
        Get
            Return Me.m_AllDateKbn
        End Get
        Set(ByVal Value As String)
            Me.m_AllDateKbn = Value
        End Set
    End Property

    ''' <summary>削除区分</summary>
    Public Property DeleteKbn() As String
        Get
            Return Me.m_DeleteKbn
        End Get
        Set(ByVal Value As String)
            Me.m_DeleteKbn = Value
        End Set
    End Property

    ''' <summary>決算期区分</summary>
    Public Property KessanKbn() As Int32
        Get
            Return Me.m_KessanKbn
        End Get
        Set(ByVal Value As Int32)
            Me.m_KessanKbn = Value
        End Set
    End Property


#End Region

End Class
