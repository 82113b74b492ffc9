' Holds the output for a daily comparison trial balance. It keeps a flag for whether there is data
' and the output style. It also keeps arrays of header, detail and balance-check records, an
' integer array of error codes, a count, an expense-category code and an account list. All members
' are plain properties over private fields with no validation and no Dispose, so arrays and sets
' are held by reference exactly as assigned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 日計比較試算表用OutputResultDataクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiGtNikiHikakuShisanhyouOutputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "プロパティ"

    ''' <summary>
    ''' A Boolean with no initializer, so it reads False until set.
    ''' </summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>出力用スタイル</summary>
    Private m_OutputStyleDs As Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>日計比較試算表ヘッダー情報</summary>
    Private m_NikiHikakuShisanhyoOutputHeaderDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiNikiHikakuShisanOutputHeaderData()

    ''' <summary>日計比較試算表明細情報</summary>
    Private m_NikiHikakuShisanhyoOutputMeisaiDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiNikiHikakuShisanOutputMeisaiData()

    ''' <summary>残高チェック用</summary>
    Private m_BalanceCheckDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBalanceCheckData()

    ''' <summary>複合エラー区分</summary>
    Private m_FukugoErrKbn() As Integer

    ''' <summary>配列数</summary>
    Private m_HairetsuNumber As Integer

    ''' <summary>販売一般管理経費区分</summary>
    Private m_HanbaiIppankanriKbn As Integer

    ''' <summary>指定科目一覧</summary>
    Private m_MishiteiKamokuListDs As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData

#End Region

#Region "プロパティ定義"

    ''' <summary>
    ''' Stores the flag as given; nothing in this class sets it from the arrays.
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>出力スタイル</summary>
    Public Property OutputStyleDs() As Zai.Fw.Data.ZaiOutputStyleData
        Get
            ' Nothing until assigned; callers must check before use.
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>日計比較試算表ヘッダー情報</summary>
    Public Property NikiHikakuShisanhyoOutputHeaderDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiNikiHikakuShisanOutputHeaderData()
        Get
            ' Returns the array itself, so element changes a caller makes are seen here too.
            ' Assigning replaces the whole array.
            Return Me.m_NikiHikakuShisanhyoOutputHeaderDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiNikiHikakuShisanOutputHeaderData())
            Me.m_NikiHikakuShisanhyoOutputHeaderDs = value
        End Set
    End Property

    ''' <summary>日計比較試算表明細情報</summary>
    Public Property NikiHikakuShisanhyoOutputMeisaiDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiNikiHikakuShisanOutputMeisaiData()
        Get
            Return Me.m_NikiHikakuShisanhyoOutputMeisaiDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiNikiHikakuShisanOutputMeisaiData())
            Me.m_NikiHikakuShisanhyoOutputMeisaiDs = value
        End Set
    End Property

    ''' <summary>残高チェック用</summary>
    Public Property BalanceCheckDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBalanceCheckData()
        Get
            ' Held by reference like the header and detail arrays, and Nothing until assigned.
            Return Me.m_BalanceCheckDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBalanceCheckData())
            Me.m_BalanceCheckDs = value
        End Set
    End Property

    ''' <summary>複合エラー区分</summary>
    Public Property FukugoErrKbn() As Integer()
        Get
            ' The stored array is returned directly, so a caller can change its entries in place.
            Return Me.m_FukugoErrKbn
        End Get
        Set(ByVal value As Integer())
            Me.m_FukugoErrKbn = value
        End Set
    End Property

    ''' <summary>配列数</summary>
    Public Property HairetsuNumber() As Integer
        Get
            ' Kept apart from the arrays. Nothing here ties it to their lengths, so whoever fills
            ' the arrays must set it. It reads 0 until set.
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_HairetsuNumber = value
        End Set
    End Property

    ''' <summary>販売一般管理経費区分</summary>
    Public Property HanbaiIppankanriKbn() As Integer
        Get
            ' Any Integer is accepted; the value reads 0 until set.
            Return Me.m_HanbaiIppankanriKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_HanbaiIppankanriKbn = value
        End Set
    End Property


    ''' <summary>指定科目一覧</summary>
    Public Property MishiteiKamokuListDs() As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData
        Get
            ' Nothing until assigned. This class has no Dispose, so releasing the set falls to
            ' whoever created it.
            Return Me.m_MishiteiKamokuListDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData)
            Me.m_MishiteiKamokuListDs = value
        End Set
    End Property

#End Region

End Class
