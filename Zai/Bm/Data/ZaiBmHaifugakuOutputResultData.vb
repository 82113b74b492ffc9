' Carries the result of building the department allocation amount report: an output-exists flag,
' the report style object, header and detail arrays, and a stored array size. All of them are held
' as plain properties with no checks.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmHaifugakuOutputResultData
    Inherits ResultData


#Region "フィールド"
    ''' <summary>
    ''' Starts True, so a new instance reports that output data exists until a caller sets it to
    ''' False.
    ''' </summary>
    Private m_OutputDataFlg As Boolean = True
    ''' <summary>
    ''' This object is not created here, so OutputStyleDs returns Nothing until a caller assigns
    ''' one.
    ''' </summary>
    Private m_OutputStyleDs As ZaiOutputStyleData

    ''' <summary>
    ''' The arrays are held by reference and not copied, so changes the caller makes to their
    ''' elements show through the properties.
    ''' </summary>
    Private m_HaifugakuOutputHeaderDs() As CZaiBumonHaifugakuOutputHeaderData
    Private m_HaifugakuOutputMeisaiDs() As CZaiBumonHaifugakuOutputMeisaiData
    ''' <summary>
    ''' This value is not computed from the arrays. It changes only through its setter and can
    ''' differ from their Length.
    ''' </summary>
    Private m_HairetsuNumber As Integer

#End Region


#Region "プロパティー"
    ''' <summary>
    ''' 出力対象データの有無を取得または設定します。
    ''' </summary>
    Public Property OutputDataFlg As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(value As Boolean)
            m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 帳票出力共通クラスのインスタンス
    ''' </summary>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property


    ''' <summary>
    ''' 部門別配賦額アウトプットMeisaiDs
    '''　(ヘッダ）
    ''' </summary>
    Public Property HaifugakuOutputHeaderDs() As CZaiBumonHaifugakuOutputHeaderData()
        Get
            Return m_HaifugakuOutputHeaderDs
        End Get
        Set(ByVal value As CZaiBumonHaifugakuOutputHeaderData())
            m_HaifugakuOutputHeaderDs = value
        End Set
    End Property


    ''' <summary>
    ''' 部門別配賦額アウトプットMeisaiDs
    '''　配列(親部門だけ）
    ''' </summary>
    Public Property HaifugakuOutputMeisaiDs() As CZaiBumonHaifugakuOutputMeisaiData()
        Get
            Return m_HaifugakuOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiBumonHaifugakuOutputMeisaiData())
            m_HaifugakuOutputMeisaiDs = value
        End Set
    End Property

    ''' <summary>
    ''' 配列の大きさ
    ''' </summary>
    Public Property HairetsuNumber() As Integer
        Get
            Return m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            m_HairetsuNumber = value
        End Set
    End Property

#End Region

End Class
