' Carries the result of an account XLS output as a ResultData: an output flag, a style object, a
' report number and an account output data object. The output data object is created with the
' instance, while the style object stays Nothing until assigned. The class defines no Dispose.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 勘定科目XLS出力戻り値データクラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiMsKanjoKamokuOutputResultData
    Inherits ResultData

    'ZaiOutputStyleData用変数
    Private m_OutputDataFlg As Boolean
    ''' <summary>
    ''' Nothing until assigned through OutputStyleDs, so readers must check for Nothing before using
    ''' it.
    ''' </summary>
    Private m_OutputStyleDs As ZaiOutputStyleData
    '帳票番号
    Private m_ChohyoNumber As Integer
    '勘定科目出力用データ部
    Private m_KanjoKamokuOutputDs As New CZaiKanjoKamokuOutputData

    ''' <summary>
    ''' OutputDataFlgを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns>bool:OutputDataFlg</returns>
    ''' <remarks></remarks>
    Property OutputDataFlg() As Boolean
        Get
            ' False by default until the producer sets it.
            Return m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' OutputStyleDsオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票番号を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns>int:帳票番号</returns>
    ''' <remarks></remarks>
    Public Property ChohyoNumber() As Integer
        Get
            ' The report number is 0 until set.
            Return m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            m_ChohyoNumber = value
        End Set
    End Property


    ''' <summary>
    ''' CZaiKanjoKamokuOutputDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KanjoKamokuOutputDs() As CZaiKanjoKamokuOutputData
        Get
            Return Me.m_KanjoKamokuOutputDs
        End Get
        Set(ByVal value As CZaiKanjoKamokuOutputData)
            ' Replacing the pre-created object leaves the old one undisposed and no longer
            ' referenced by this class.
            Me.m_KanjoKamokuOutputDs = value
        End Set
    End Property
End Class
