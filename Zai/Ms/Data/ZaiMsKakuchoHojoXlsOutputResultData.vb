' Returns the outcome of the extended sub-account XLS output: a flag, a style data object and the
' output data object. Dispose releases the style object first and then the output data, with no
' Nothing checks, so both must be assigned before it is called.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' XLS出力戻り値データクラス 拡張補助科目 (対応No.441)
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.3.0")> _
Public Class ZaiMsKakuchoHojoXlsOutputResultData

    ''' <summary>
    ''' Defaults to False until the producer sets it.
    ''' </summary>
    Private m_OutputDataFlg As Boolean
    Private m_OutputStyleDs As ZaiOutputStyleData
    ''' <summary>
    ''' Nothing until assigned. If it is still Nothing when Dispose runs, the style object has
    ''' already been disposed and the call then throws.
    ''' </summary>
    Private m_ZaiKakuchoOutputDs As CZaiKakuchoHojoKamokuOutputData

    ''' <summary>
    ''' OutputDataFlgを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>
    ''' OutputStyleDsDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKakuchoOutputDsDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKakuchoOutputDs() As CZaiKakuchoHojoKamokuOutputData
        Get
            Return m_ZaiKakuchoOutputDs
        End Get
        Set(ByVal value As CZaiKakuchoHojoKamokuOutputData)
            m_ZaiKakuchoOutputDs = value
        End Set
    End Property

    ''' <summary>
    ''' リソースを明示的に破棄する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Dispose()
        'OutputStyleDsDataの破棄
        Me.m_OutputStyleDs.Dispose()

        'ZaiKakuchoOutputDsDataの破棄
        Me.m_ZaiKakuchoOutputDs.Dispose()
    End Sub

End Class
