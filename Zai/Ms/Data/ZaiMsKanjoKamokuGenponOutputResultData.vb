' Carries the result of an account-master XLS output as a ResultData. It holds an output flag, a
' report number, an output data object created with the instance, and a display number and name
' for the account system. The class defines no Dispose of its own, and nothing here releases the
' output data object.
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 勘定科目マスタ(現金明細表)のXLS出力戻り値データクラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiMsKanjoKamokuGenponOutputResultData
    Inherits ResultData

    'ZaiOutputStyleData用変数
    Private m_OutputDataFlg As Boolean
    '帳票番号
    Private m_ChohyoNumber As Integer
    '勘定科目設定(XLS出力用)データ部
    Private m_KanjoKamokuOutputDs As New CZaiKanjoKamokuOutputData
    '科目体系表示番号
    Private m_KamokuTaikeiDisplayNumber As Integer
    '科目体系名称
    Private m_KamokuTaikeiName As String


    ''' <summary>
    ''' OutputDataFlgを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns>bool:OutputDataFlg</returns>
    ''' <remarks></remarks>
    Property OutputDataFlg() As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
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
            ' The report number is 0 until the producer sets it.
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
            ' Replacing the pre-created object does not dispose it, and this class keeps no other
            ' reference to it.
            Me.m_KanjoKamokuOutputDs = value
        End Set
    End Property

    ''' <summary>
    ''' 科目体系表示番号
    ''' </summary>
    Public Property KamokuTaikeiDisplayNumber As Integer
        Get
            ' The display number starts at 0 and the name at Nothing until the producer sets them.
            Return Me.m_KamokuTaikeiDisplayNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_KamokuTaikeiDisplayNumber = value
        End Set
    End Property


    ''' <summary>
    ''' 科目体系名称
    ''' </summary>
    Public Property KamokuTaikeiName As String
        Get
            Return Me.m_KamokuTaikeiName
        End Get
        Set(ByVal value As String)
            ' Stored as given with no length check. By contrast, the same-named property of
            ' ZaiMsRensoTekiyoGenponOutputResultData rejects names longer than 30 Shift_JIS bytes.
            Me.m_KamokuTaikeiName = value
        End Set
    End Property

End Class
