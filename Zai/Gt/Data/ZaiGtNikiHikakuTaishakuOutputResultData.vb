' Holds the output for a daily comparison balance sheet. It keeps a data-present flag, a form
' number, header and detail arrays, and a count, all stored and returned unchanged. Unlike the
' profit-and-loss class, the output style field is created with each instance. A read before any
' assignment therefore returns an empty style object rather than Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 日計比較貸借対照表用OutputResultDataクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.5.0")>
Public Class ZaiGtNikiHikakuTaishakuOutputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "メンバー宣言"
    ''' <summary>出力データ存在フラグ</summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>出力用スタイル</summary>
    Private m_OutputStyleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>帳票番号（用紙ID）</summary>
    Private m_ChohyoNumber As Integer

    ''' <summary>日計比較貸借対照表ヘッダー情報</summary>
    Private m_TaishakuOutputHeaderDs As CZaiNikiHikakuTaishakuOutputHeaderData()

    ''' <summary>日計比較貸借対照表明細情報</summary>
    Private m_TaishakuOutputMeisaiDs As CZaiNikiHikakuTaishakuOutputMeisaiData()

    ''' <summary>配列数</summary>
    Private m_HairetsuNumber As Integer

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Reads False until set; nothing here derives it from the arrays.
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>出力スタイルDs</summary>
    Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            ' Returns the style object created with this instance unless a caller has replaced it.
            ' Setting it to Nothing makes later reads return Nothing.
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

    ''' <summary>日計比較貸借対照表ヘッダー情報</summary>
    Public Property TaishakuOutputHeaderDs() As CZaiNikiHikakuTaishakuOutputHeaderData()
        Get
            ' The stored array itself is returned, so a caller's element changes are seen here.
            Return Me.m_TaishakuOutputHeaderDs
        End Get
        Set(ByVal value As CZaiNikiHikakuTaishakuOutputHeaderData())
            Me.m_TaishakuOutputHeaderDs = value
        End Set
    End Property

    ''' <summary>日計比較貸借対照表明細情報</summary>
    Public Property TaishakuOutputMeisaiDs() As CZaiNikiHikakuTaishakuOutputMeisaiData()
        Get
            ' Nothing until assigned; the array is not copied.
            Return Me.m_TaishakuOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiNikiHikakuTaishakuOutputMeisaiData())
            Me.m_TaishakuOutputMeisaiDs = value
        End Set
    End Property

    ''' <summary>配列数</summary>
    Public Property HairetsuNumber() As Integer
        Get
            ' Reads 0 until set and is kept apart from the array lengths, so it must be updated
            ' when the arrays are.
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_HairetsuNumber = value
        End Set
    End Property

#End Region
End Class
