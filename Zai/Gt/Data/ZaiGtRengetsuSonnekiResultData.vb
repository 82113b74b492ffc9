' Holds the output for a monthly profit-and-loss statement. It keeps a data-present flag, the
' output style, a form number, header and detail arrays, a count, the amount unit, the from/to
' month range, and the statement, selling/general-expense and manufacturing-cost codes. The range
' and codes mirror those in ZaiGtRengetsuSonnekiInputData but are held in separate fields, so they
' match the search only if a caller copies them over. All members are plain properties with no
' validation.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 月次損益計算書用OutputResultDataクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiGtRengetsuSonnekiResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "プロパティ"
    ''' <summary>出力データが存在するか Fa ない、Tr ある</summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>出力用スタイル</summary>
    Private m_OutputStyleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>帳票番号（用紙ID）</summary>
    Private m_ChohyoNumber As Integer

    ''' <summary>月次損益計算書ヘッダー情報</summary>
    Private m_RengetsuSonnekiOutputHeaderDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData()

    ''' <summary>月次損益計算書明細情報</summary>
    Private m_RengetsuSonnekiOutputMeisaiDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData()

    ''' <summary>配列数</summary>
    Private m_HairetsuNumber As Integer

    ''' <summary>金額単位</summary>
    Private m_KingakuTanni As Integer

    ''' <summary>Fromの月数</summary>
    Private m_TsukisuFrom As Integer
    ''' <summary>Toの月数</summary>
    Private m_TsukisuTo As Integer

    ''' <summary>損益計算書区分</summary>
    Private m_SonnekiKeisanshoKbn As Integer
    ''' <summary>販売一般管理費区分</summary>
    Private m_HanbaiIppankanrihiKbn As Integer
    ''' <summary>製造原価区分</summary>
    Private m_SeizoGenkaKbn As Integer

#End Region

#Region "プロパティ定義"
    ''' <summary>出力データが存在するか Fa ない、Tr ある</summary>
    Public Property OutputDataFlg() As Boolean
        Get
            ' False means no output data and True means there is some. It reads False until set.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>出力用スタイル</summary>
    Public Property OutputStyle() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            ' Exposed under the name OutputStyle, while the daily comparison classes use
            ' OutputStyleDs. The field starts as Nothing.
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>帳票番号（用紙ID）</summary>
    Public Property ChohyoNumber() As Integer
        Get
            ' The form (paper) ID, stored as given and 0 until set.
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>月次損益計算書ヘッダー情報</summary>
    Public Property RengetsuSonnekiOutputHeaderDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData()
        Get
            ' Returns the stored array, so element changes made by a caller are shared.
            Return Me.m_RengetsuSonnekiOutputHeaderDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData())
            Me.m_RengetsuSonnekiOutputHeaderDs = value
        End Set
    End Property

    ''' <summary>月次損益計算書明細情報</summary>
    Public Property RengetsuSonnekiOutputMeisaiDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData()
        Get
            ' Nothing until assigned; assigning replaces the whole array.
            Return Me.m_RengetsuSonnekiOutputMeisaiDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData())
            Me.m_RengetsuSonnekiOutputMeisaiDs = value
        End Set
    End Property

    ''' <summary>配列数</summary>
    Public Property HairetsuNumber() As Integer
        Get
            ' Kept apart from the array lengths and 0 until set, so it must be updated along with
            ' the arrays.
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_HairetsuNumber = value
        End Set
    End Property

    ''' <summary>金額単位</summary>
    Public Property KingakuTanni() As Integer
        Get
            ' The amount unit is held as given; no amounts are scaled in this class.
            Return Me.m_KingakuTanni
        End Get
        Set(ByVal value As Integer)
            Me.m_KingakuTanni = value
        End Set
    End Property

    ''' <summary>Fromの月数</summary>
    Public Property TsukisuFrom() As Integer
        Get
            ' The months are stored with no check that From does not come after To.
            Return Me.m_TsukisuFrom
        End Get
        Set(ByVal value As Integer)
            Me.m_TsukisuFrom = value
        End Set
    End Property

    ''' <summary>Toの月数</summary>
    Public Property TsukisuTo() As Integer
        Get
            Return Me.m_TsukisuTo
        End Get
        Set(ByVal value As Integer)
            Me.m_TsukisuTo = value
        End Set
    End Property

    ''' <summary>損益計算書区分</summary>
    Public Property SonnekiKeisanshoKbn() As Integer
        Get
            ' These three codes read 0 until set and accept any Integer.
            Return Me.m_SonnekiKeisanshoKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_SonnekiKeisanshoKbn = value
        End Set
    End Property

    ''' <summary>販売一般管理費区分</summary>
    Public Property HanbaiIppankanrihiKbn() As Integer
        Get
            Return Me.m_HanbaiIppankanrihiKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_HanbaiIppankanrihiKbn = value
        End Set
    End Property

    ''' <summary>製造原価区分</summary>
    Public Property SeizoGenkaKbn() As Integer
        Get
            Return Me.m_SeizoGenkaKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_SeizoGenkaKbn = value
        End Set
    End Property

#End Region

End Class
