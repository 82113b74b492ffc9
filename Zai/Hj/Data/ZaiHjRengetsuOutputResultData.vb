' Carries the monthly ledger report's results back to the caller: a data flag, an output style
' dataset, and header, detail and total datasets. Each property reads or writes its field
' directly, and all fields start as False or Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' (会計補助元帳)_月巻帳"出力結果クラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiHjRengetsuOutputResultData
    Inherits ResultData

    '出力データフラグ
    Private m_OutputDataFlg As Boolean

    '出力スタイルDS
    Private m_OutputStyleDs As ZaiOutputStyleData

    '年間集計表ヘッダー用DataSetクラス
    Private m_RengetsuOutputHeaderDs As CZaiRengetsuOutputHeaderData

    '年間集計表明細行用DataSetクラス
    Private m_RengetsuOutputMeisaiDs As CZaiRengetsuOutputMeisaiData

    '年間集計表合計行用DataSetクラス
    Private m_RengetsuOutputGokeiDs As CZaiRengetsuOutputGokeiData


    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' The property names repeat those of ZaiHjNenkanShukeiOutputResultData, but each returns a
    ''' Rengetsu dataset type. Code that uses the same names across the two result classes therefore
    ''' still gets different types.
    ''' </summary>
    Public Property NenkanShukeiHeaderDs() As CZaiRengetsuOutputHeaderData
        Get
            Return Me.m_RengetsuOutputHeaderDs
        End Get
        Set(ByVal value As CZaiRengetsuOutputHeaderData)
            Me.m_RengetsuOutputHeaderDs = value
        End Set
    End Property

    Public Property NenkanShukeiMeisaiDs() As CZaiRengetsuOutputMeisaiData
        Get
            Return Me.m_RengetsuOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiRengetsuOutputMeisaiData)
            Me.m_RengetsuOutputMeisaiDs = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the yearly result, totals here have their own CZaiRengetsuOutputGokeiData type
    ''' instead of reusing the detail type.
    ''' </summary>
    Public Property NenkanShukeiGokeiDs() As CZaiRengetsuOutputGokeiData
        Get
            Return Me.m_RengetsuOutputGokeiDs
        End Get
        Set(ByVal value As CZaiRengetsuOutputGokeiData)
            Me.m_RengetsuOutputGokeiDs = value
        End Set
    End Property

End Class
