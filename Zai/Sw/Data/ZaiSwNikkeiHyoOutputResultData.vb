Option Explicit On
Option Strict On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' -----------------------------------------------------------------------------
''' Project	 : 財務インターフェース
''' Class	 : ZaiSwNikkeiHyoOutputResultData
''' -----------------------------------------------------------------------------
''' <summary>
''' 仕訳帳処理　出力結果データクラス
''' </summary>
''' <remarks></remarks>
''' <history>
'''     2011/02/05
'''         データクラスバージョン　1.2.0　に変更する
''' </history>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSwNikkeiHyoOutputResultData
    Inherits ResultData

#Region "変数宣言"

    ''' <summary>
    ''' データフラグ（trueは存在する/falseは存在しない）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OutputDataFlg As Boolean

    ''' <summary>
    ''' 出力スタイルデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OutputStyleDs As ZaiOutputStyleData

    ''' <summary>
    ''' 伝票日付（GGG）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DenpyoDateGGG As String

    ''' <summary>
    ''' 伝票日付（YY）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DenpyoDateYY As Integer

    ''' <summary>
    ''' 伝票日付（MM）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DenpyoDateMM As Integer

    ''' <summary>
    ''' 伝票日付（DD）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DenpyoDateDD As Integer

    ''' <summary>
    ''' 現金出納帳作成データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_NikkeiHyoOutputMeisai As CZaiNikkeihyoOutputMeisaiData

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' データフラグのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            ' The default is False, so a result whose flag was never assigned reads as having no
            ' data.
            m_OutputDataFlg = Value
        End Set
        Get
            OutputDataFlg = m_OutputDataFlg
        End Get
    End Property


    ''' <summary>
    ''' 出力スタイルデータセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Set(ByVal Value As ZaiOutputStyleData)
            ' Dispose releases only the instance held here at that time, and it does not check it
            ' for Nothing.
            m_OutputStyleDs = Value
        End Set
        Get
            OutputStyleDs = m_OutputStyleDs
        End Get
    End Property


    ''' <summary>
    ''' 伝票日付（GGG）のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DenpyoDateGGG() As String
        Set(ByVal Value As String)
            ' The voucher date travels split into parts: the GGG part as text here, and year,
            ' month and day as separate integers. Nothing here checks that the parts form a valid
            ' date.
            m_DenpyoDateGGG = Value
        End Set
        Get
            DenpyoDateGGG = m_DenpyoDateGGG
        End Get
    End Property

    ''' <summary>
    ''' 伝票日付（YY）のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DenpyoDateYY() As Integer
        Set(ByVal Value As Integer)
            ' The year is stored as an Integer, so a leading zero is lost. For example, "05" is
            ' held as 5 and must be formatted again before display.
            m_DenpyoDateYY = Value
        End Set
        Get
            DenpyoDateYY = m_DenpyoDateYY
        End Get
    End Property

    ''' <summary>
    ''' 伝票日付（MM）のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DenpyoDateMM() As Integer
        Set(ByVal Value As Integer)
            m_DenpyoDateMM = Value
        End Set
        Get
            DenpyoDateMM = m_DenpyoDateMM
        End Get
    End Property

    ''' <summary>
    ''' 伝票日付（DD）のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DenpyoDateDD() As Integer
        Set(ByVal Value As Integer)
            m_DenpyoDateDD = Value
        End Set
        Get
            DenpyoDateDD = m_DenpyoDateDD
        End Get
    End Property

    ''' <summary>
    ''' 現金出納帳作成データのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property NikkeiHyoOutputMeisai() As CZaiNikkeihyoOutputMeisaiData
        Set(ByVal Value As CZaiNikkeihyoOutputMeisaiData)
            m_NikkeiHyoOutputMeisai = Value
        End Set
        Get
            NikkeiHyoOutputMeisai = m_NikkeiHyoOutputMeisai
        End Get
    End Property
#End Region
#Region "public Sub Dispose()"
    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()
        ' Neither dataset is checked for Nothing, so both must be assigned before Dispose. If the
        ' first call throws, the second dataset is not released.
        OutputStyleDs.Dispose()
        m_NikkeiHyoOutputMeisai.Dispose()
    End Sub
#End Region


End Class
