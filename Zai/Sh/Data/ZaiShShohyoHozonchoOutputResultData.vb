' Returns the result of an output run. It holds a flag saying whether any data was produced, style
' information for the output, and a DataSet holding the output sheet content. It also holds
' DetailNumber and StartNumber, which have the same names and types as those on
' ZaiShShohyoHozonchoInputData. The style object and the DataSet are created with the instance, so
' a consumer can read them without a Nothing check. Whether the DataSet holds any tables depends
' on whoever fills it.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' The version value is metadata for the framework attribute only.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiShShohyoHozonchoOutputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "プロパティ"

    ''' <summary>
    ''' 出力データがあるか
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False, meaning no output data, until the producer sets it.
    ''' </summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>
    ''' 出力時におけるスタイルシートの情報をセット
    ''' </summary>
    Public Property OutputStyleDs() As Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property
    ''' <summary>
    ''' Pre-created so the style object is never Nothing unless replaced.
    ''' </summary>
    Private m_OutputStyleDs As New Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>
    ''' 消費税納付明細書の出力スプレッドをセット
    ''' </summary>
    Public Property ShohyoHozonchoOutputDs() As DataSet
        Get
            Return Me.m_ShohyoHozonchoOutputDs
        End Get
        Set(ByVal Value As DataSet)
            Me.m_ShohyoHozonchoOutputDs = Value
        End Set
    End Property
    ''' <summary>
    ''' Starts as an empty DataSet with no tables, so OutputDataFlg rather than a Nothing check
    ''' tells whether there is content.
    ''' </summary>
    Private m_ShohyoHozonchoOutputDs As New DataSet


    ''' <summary>
    ''' 明細番号（出力条件）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DetailNumber() As String
        Get
            Return Me.m_DetailNumber
        End Get
        Set(ByVal Value As String)
            Me.m_DetailNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until set.
    ''' </summary>
    Private m_DetailNumber As String

    ''' <summary>
    ''' 開始番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property StartNumber() As Integer
        Get
            Return Me.m_StartNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_StartNumber = Value
        End Set
    End Property
    ''' <summary>
    ''' Reads 0 when unset.
    ''' </summary>
    Private m_StartNumber As Integer

#End Region

End Class
