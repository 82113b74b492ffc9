' Output of the consumption-tax default setting. For the debit (Kari) side and the credit (Kashi)
' side separately, it holds the input division, tax-rate division, tax category and invoice
' division, plus four flags for the tab stop of each side's tax-category and tax-rate fields. It
' holds only plain values, with no datasets, FindDataset or Dispose, so nothing needs releasing.
' The Kari and Kashi members mirror each other one for one.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>消費税区分デフォルト設定Output引数クラス</summary>
<ClassVersion("1.0.0")>
Public Class ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
    Inherits ResultData

#Region "メンバー"

    ''' <summary>
    ''' Debit-side values; the division codes are Strings and stay Nothing until the producer sets
    ''' them.
    ''' </summary>
    Private m_KariInputKbn As String
    Private m_KariZeiritsuKbn As String
''' <summary>
''' The tax category on each side is an Integer, unlike the String division codes around it. An
''' unset value therefore reads as 0 and cannot be told apart from an explicit 0, and it compares as
''' a number, not as a code string.
''' </summary>
Private m_KariKazeiKbn As Integer
Private m_KariSeikyuKbn As String
''' <summary>
''' Credit-side values, in the same order as the debit fields above: input, tax rate, tax category,
''' invoice.
''' </summary>
Private m_KashiInputKbn As String
Private m_KashiZeiritsuKbn As String
Private m_KashiKazeiKbn As Integer
Private m_KashiSeikyuKbn As String
    ''' <summary>
    ''' The flags start False until set; each one pairs with the tax-category or tax-rate field of
    ''' one side.
    ''' </summary>
    Private m_KariKazeiKbnTabStopKbn As Boolean		'借方入力課税区分タブストップ区分
    Private m_KariZeiritsuKbnTabStopKbn As Boolean  '借方入力税率区分タブストップ区分
Private m_KashiKazeiKbnTabStopKbn As Boolean    '貸方入力課税区分タブストップ区分
    Private m_KashiZeiritsuKbnTabStopKbn As Boolean '貸方入力税率区分タブストップ区分

#End Region

#Region "プロパティ"

    ''' <summary>借方入力区分</summary>
    ''' <value>借方入力区分</value>
    ''' <returns>借方入力区分</returns>
    Public Property KariInputKbn As String
        Get
            ' Every getter here returns its field by assigning to the property name, and every
            ' setter stores the value unchanged, with no validation or conversion.
            KariInputKbn = m_KariInputKbn
        End Get
        Set(ByVal Value As String)
            m_KariInputKbn = Value
        End Set
    End Property

    ''' <summary>借方入力税率区分</summary>
    ''' <value>借方入力税率区分</value>
    ''' <returns>借方入力税率区分</returns>
    Public Property KariZeiritsuKbn As String
        Get
            KariZeiritsuKbn = m_KariZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            m_KariZeiritsuKbn = Value
        End Set
    End Property

    ''' <summary>借方入力課税区分</summary>
    ''' <value>借方入力課税区分</value>
    ''' <returns>借方入力課税区分</returns>
    Public Property KariKazeiKbn As Integer
        Get
            ' Example: a producer that sets only KariZeiritsuKbn leaves KariKazeiKbn at 0 and
            ' KariInputKbn at Nothing, so a reader sees 0 and Nothing for those two.
            KariKazeiKbn = m_KariKazeiKbn
        End Get
        Set(ByVal Value As Integer)
            m_KariKazeiKbn = Value
        End Set
    End Property

    ''' <summary>借方請求書区分</summary>
    ''' <value>借方請求書区分</value>
    ''' <returns>借方請求書区分</returns>
    Public Property KariSeikyuKbn As String
        Get
            KariSeikyuKbn = m_KariSeikyuKbn
        End Get
        Set(ByVal Value As String)
            m_KariSeikyuKbn = Value
        End Set
    End Property

    ''' <summary>貸方入力区分</summary>
    ''' <value>貸方入力区分</value>
    ''' <returns>貸方入力区分</returns>
    Public Property KashiInputKbn As String
        Get
            KashiInputKbn = m_KashiInputKbn
        End Get
        Set(ByVal Value As String)
            m_KashiInputKbn = Value
        End Set
    End Property

    ''' <summary>貸方入力税率区分</summary>
    ''' <value>貸方入力税率区分</value>
    ''' <returns>貸方入力税率区分</returns>
    Public Property KashiZeiritsuKbn As String
        Get
            KashiZeiritsuKbn = m_KashiZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            m_KashiZeiritsuKbn = Value
        End Set
    End Property

    ''' <summary>貸方入力課税区分</summary>
    ''' <value>貸方入力課税区分</value>
    ''' <returns>貸方入力課税区分</returns>
    Public Property KashiKazeiKbn As Integer
        Get
            ' Same Integer default as KariKazeiKbn: 0 when the producer never set it.
            KashiKazeiKbn = m_KashiKazeiKbn
        End Get
        Set(ByVal Value As Integer)
            m_KashiKazeiKbn = Value
        End Set
    End Property

    ''' <summary>貸方請求書区分</summary>
    ''' <value>貸方請求書区分</value>
    ''' <returns>貸方請求書区分</returns>
    Public Property KashiSeikyuKbn As String
        Get
            KashiSeikyuKbn = m_KashiSeikyuKbn
        End Get
        Set(ByVal Value As String)
            m_KashiSeikyuKbn = Value
        End Set
    End Property

    ''' <summary>借方入力課税区分タブストップ区分</summary>
    ''' <value>借方入力課税区分タブストップ区分</value>
    ''' <returns>借方入力課税区分タブストップ区分</returns>
    Public Property KariKazeiKbnTabStopKbn As Boolean
        Get
            ' Boolean, so an unset flag reads False; there is no third state for a flag that was
            ' never decided.
            KariKazeiKbnTabStopKbn = m_KariKazeiKbnTabStopKbn
        End Get
        Set(ByVal Value As Boolean)
            m_KariKazeiKbnTabStopKbn = Value
        End Set
    End Property

    ''' <summary>借方入力税率区分タブストップ区分</summary>
    ''' <value>借方入力税率区分タブストップ区分</value>
    ''' <returns>借方入力税率区分タブストップ区分</returns>
    Public Property KariZeiritsuKbnTabStopKbn As Boolean
        Get
            KariZeiritsuKbnTabStopKbn = m_KariZeiritsuKbnTabStopKbn
        End Get
        Set(ByVal Value As Boolean)
            m_KariZeiritsuKbnTabStopKbn = Value
        End Set
    End Property

    ''' <summary>貸方入力課税区分タブストップ区分</summary>
    ''' <value>貸方入力課税区分タブストップ区分</value>
    ''' <returns>貸方入力課税区分タブストップ区分</returns>
    Public Property KashiKazeiKbnTabStopKbn As Boolean
        Get
            KashiKazeiKbnTabStopKbn = m_KashiKazeiKbnTabStopKbn
        End Get
        Set(ByVal Value As Boolean)
            m_KashiKazeiKbnTabStopKbn = Value
        End Set
    End Property

    ''' <summary>貸方入力税率区分タブストップ区分</summary>
    ''' <value>貸方入力税率区分タブストップ区分</value>
    ''' <returns>貸方入力税率区分タブストップ区分</returns>
    Public Property KashiZeiritsuKbnTabStopKbn As Boolean
        Get
            KashiZeiritsuKbnTabStopKbn = m_KashiZeiritsuKbnTabStopKbn
        End Get
        Set(ByVal Value As Boolean)
            m_KashiZeiritsuKbnTabStopKbn = Value
        End Set
    End Property

#End Region
End Class
