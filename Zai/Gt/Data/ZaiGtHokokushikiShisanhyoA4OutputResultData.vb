' Holds the output for the report-form 資産負債計算書 in A4 landscape. It carries a data flag, the output
' style, a 帳票連番, arrays of header and detail records, balance-check data, a 合計特例調整 kind,
' HairetsuNumber, a 不全資産 marker and a 未指定勘定科目 list. No constructor is declared; field initializers
' create the output style and set ChohyoNumber to 0, and the two arrays, the balance check and the
' list start as Nothing. The header and detail arrays are separate, and nothing here ties their
' lengths or order together.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
''' <summary>
''' 国立大学会計用報告式資産負債計算書（A4横・貸借）出力用クラス
''' </summary>
<ClassVersion("11.1.20")> _
Public Class ZaiGtHokokushikiShisanhyoA4OutputResultData
    Inherits ResultData
#Region "メンバー"
    Private m_OutputDataFlg As Boolean
    ''' <summary>
    ''' Created together with the instance, so OutputStyleDs is not Nothing unless a caller assigns
    ''' Nothing; the statement result classes leave this slot Nothing instead.
    ''' </summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData
    ''' <summary>
    ''' New Integer yields the default 0, the same as a plain declaration.
    ''' </summary>
    Private m_ChohyoNumber As New Integer
    ''' <summary>
    ''' Array field that starts as Nothing rather than as an empty array.
    ''' </summary>
    Private m_ShisanhyoHakushiA4HeaderDs() As CZaiShisanhyoHakushiA4HeaderData
    Private m_ShisanhyoHakushiA4MeisaiDs() As CZaiShisanhyoHakushiA4MeisaiData
    Private m_BalanceCheckDs As CZaiBalanceCheckData
    ''' <summary>
    ''' Defaults to 0, which is neither of the two documented values, until it is assigned.
    ''' </summary>
    Private m_FukugoErrorKbn As Integer
    Private m_HairetsuNumber As Integer
    Private m_FusenshiKbn As Integer
    Private m_MishiteiKamokuListDs As CZaiChohyoMishiteiKamokuListData
#End Region

#Region "プロパティ"
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property
    Public Property ChohyoNumber() As Integer
        Get
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
    End Property
    Public Property ShisanhyoHakushiA4HeaderDs() As CZaiShisanhyoHakushiA4HeaderData()
        Get
            ' Arrays are reference types, so this returns the array held here, and element changes
            ' made by a caller are seen by later readers.
            Return Me.m_ShisanhyoHakushiA4HeaderDs
        End Get
        Set(ByVal Value As CZaiShisanhyoHakushiA4HeaderData())
            Me.m_ShisanhyoHakushiA4HeaderDs = Value
        End Set
    End Property

    Public Property BalanceCheckDs() As CZaiBalanceCheckData
        Get
            Return Me.m_BalanceCheckDs
        End Get
        Set(ByVal Value As CZaiBalanceCheckData)
            Me.m_BalanceCheckDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 合計特例調整区分(1:合計特例調整金額　計上, 2:合計特例調整金額計）
    ''' </summary>
    Public Property FukugoErrorKbn() As Integer
        Get
            Return Me.m_FukugoErrorKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_FukugoErrorKbn = Value
        End Set
    End Property
    Public Property HairetsuNumber() As Integer
        Get
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_HairetsuNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' 不全資産データ有無（0：なし, 1:あり）
    ''' </summary>
    Public Property FusenshiKbn() As Integer
        Get
            Return Me.m_FusenshiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_FusenshiKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' 未指定勘定科目リスト情報クラス
    ''' </summary>
    Public Property MishiteiKamokuListDs() As CZaiChohyoMishiteiKamokuListData
        Get
            Return Me.m_MishiteiKamokuListDs
        End Get
        Set(ByVal Value As CZaiChohyoMishiteiKamokuListData)
            Me.m_MishiteiKamokuListDs = Value
        End Set
    End Property
    Public Property ShisanhyoHakushiA4MeisaiDs() As CZaiShisanhyoHakushiA4MeisaiData()
        Get
            Return Me.m_ShisanhyoHakushiA4MeisaiDs
        End Get
        Set(ByVal Value As CZaiShisanhyoHakushiA4MeisaiData())
            ' The setter replaces the whole array; it does not merge with or resize the one
            ' already held.
            Me.m_ShisanhyoHakushiA4MeisaiDs = Value
        End Set
    End Property
#End Region

End Class
