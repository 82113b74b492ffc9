' Holds the output for a daily comparison profit-and-loss statement. It keeps a data-present flag,
' the output style, a form number, header and detail arrays, and a count, all plain properties
' with no validation. The flag starts False and the count 0, both set explicitly, while the style
' and arrays start as Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 日計比較損益計算書用OutputResultDataクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.5.0")>
Public Class ZaiGtNikiHikakuSonnekiOutputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "メンバー宣言"
    ''' <summary>出力データ存在フラグ</summary>
    Private m_OutputDataFlg As Boolean = False

    ''' <summary>出力用スタイル</summary>
    Private m_OutputStyleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>帳票番号（用紙ID）</summary>
    Private m_ChohyoNumber As Integer

    ''' <summary>日計比較損益計算書ヘッダー情報</summary>
    Private m_NikiHikakuSonnekiHeaderDs As CZaiNikiHikakuSonnekiHeaderData()

    ''' <summary>日計比較損益計算書明細情報</summary>
    Private m_NikiHikakuSonnekiMeisaiDs As CZaiNikiHikakuSonnekiMeisaiData()

    ''' <summary>配列数</summary>
    Private m_HairetsuNumber As Integer = 0


#End Region

#Region "プロパティ"

    ''' <summary>
    ''' The explicit False initializer gives the same value as the Boolean default.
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
    Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            ' Starts as Nothing here, unlike the daily comparison balance-sheet class, which
            ' creates its style up front. A caller reading it before assignment gets Nothing.
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>帳票番号（用紙ID）</summary>
    Public Property ChohyoNumber() As Integer
        Get
            ' The form (paper) ID, which reads 0 until set.
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>日計比較損益計算書ヘッダー情報</summary>
    Public Property NikiHikakuSonnekiHeaderDs() As CZaiNikiHikakuSonnekiHeaderData()
        Get
            ' Returns the stored array, so changes to its elements are shared with the caller.
            Return Me.m_NikiHikakuSonnekiHeaderDs
        End Get
        Set(ByVal value As CZaiNikiHikakuSonnekiHeaderData())
            Me.m_NikiHikakuSonnekiHeaderDs = value
        End Set
    End Property

    ''' <summary>日計比較損益計算書明細情報</summary>
    Public Property NikiHikakuSonnekiMeisaiDs() As CZaiNikiHikakuSonnekiMeisaiData()
        Get
            ' Held by reference like the header array and Nothing until assigned.
            Return Me.m_NikiHikakuSonnekiMeisaiDs
        End Get
        Set(ByVal value As CZaiNikiHikakuSonnekiMeisaiData())
            Me.m_NikiHikakuSonnekiMeisaiDs = value
        End Set
    End Property

    ''' <summary>配列数</summary>
    Public Property HairetsuNumber() As Integer
        Get
            ' Starts at 0 and is not derived from the array lengths; it must be set alongside
            ' them.
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_HairetsuNumber = value
        End Set
    End Property

#End Region
End Class
