' Carries a summary report's results: a data flag, an output style dataset, and header and detail
' datasets, with each property a direct get/set on its field.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Unlike the yearly and monthly result classes, this one holds no separate totals dataset, only
''' header and detail.
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiHjShukeiOutputResultData
    Inherits ResultData

#Region "宣言"

    ''' <summary>出力データフラグ</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>出力スタイルデータセット</summary>
    Private m_OutputStyleDs As ZaiOutputStyleData

    ''' <summary>株主別集計表ヘッダー用DataSetクラス</summary>
    Private m_ShukeiOutputHeaderDs As CZaiShukeiOutputHeaderData
    ''' <summary>株主別集計表明細行用DataSetクラス</summary>
    Private m_ShukeiOutputMeisaiDs As CZaiShukeiOutputMeisaiData


#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Defaults to False and is set only by callers. Nothing here checks it against the datasets'
    ''' contents.
    ''' </summary>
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
    ''' Dataset properties read Nothing until assigned.
    ''' </summary>
    Public Property ShukeiOutputHeaderDs() As CZaiShukeiOutputHeaderData
        Get
            Return Me.m_ShukeiOutputHeaderDs
        End Get
        Set(ByVal value As CZaiShukeiOutputHeaderData)
            Me.m_ShukeiOutputHeaderDs = value
        End Set
    End Property

    Public Property ShukeiOutputMeisaiDs() As CZaiShukeiOutputMeisaiData
        Get
            Return Me.m_ShukeiOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiShukeiOutputMeisaiData)
            Me.m_ShukeiOutputMeisaiDs = value
        End Set
    End Property

#End Region

End Class
