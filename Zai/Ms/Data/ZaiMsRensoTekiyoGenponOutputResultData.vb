' Carries the result of an associated-summary XLS output as a ResultData: an output flag, the
' output data, and the account system's display number and name. Every property passes straight
' through to its field except the name setter. That setter measures the value in Shift_JIS and
' throws when it exceeds 30 bytes, leaving the stored name unchanged.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Text

''' <summary>
''' 連想摘要(現金明細表)のXLS出力戻り値データクラス
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiMsRensoTekiyoGenponOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' このデータが出力対象データか
    ''' </summary>
    Private m_hasOutputData As Boolean
    ''' <summary>
    ''' 連想摘要出力用データ
    ''' </summary>
    Private m_rensoTekiyoData As CZaiRensoTekiyoOutputData
    ''' <summary>
    ''' 科目体系表示番号
    ''' </summary>
    Private m_kamokuTaikeiDisplayNumber As Integer
    ''' <summary>
    ''' 科目体系名称
    ''' </summary>
    Private m_kamokuTaikeiName As String


    ''' <summary>
    ''' このデータが出力対象データか
    ''' </summary>
    ''' <returns>出力対象データならTrue</returns>
    Public Property OutputDataFlg As Boolean
        Get
            ' False until the producer marks this result as data to be output.
            Return Me.m_hasOutputData
        End Get

        Set(value As Boolean)
            Me.m_hasOutputData = value
        End Set
    End Property

    ''' <summary>
    ''' 連想摘要出力用データを取得・設定する
    ''' </summary>
    ''' <returns>連想摘要出力用データ</returns>
    Public Property RensoTekiyoOutputDs As CZaiRensoTekiyoOutputData
        Get
            Return Me.m_rensoTekiyoData
        End Get

        Set(value As CZaiRensoTekiyoOutputData)
            Me.m_rensoTekiyoData = value
        End Set
    End Property

    ''' <summary>
    ''' 科目体系表示番号
    ''' </summary>
    Public Property KamokuTaikeiDisplayNumber As Integer
        Get
            Return Me.m_kamokuTaikeiDisplayNumber
        End Get

        Set(value As Integer)
            Me.m_kamokuTaikeiDisplayNumber = value
        End Set
    End Property

    ''' <summary>
    ''' 科目体系名称
    ''' </summary>
    Public Property KamokuTaikeiName As String
        Get
            Return Me.m_kamokuTaikeiName
        End Get

        Set(value As String)
            ' Length is measured in Shift_JIS bytes, not characters. Full-width characters take
            ' two bytes each and ASCII characters take one.
            Dim encodingForSearch As Encoding = Encoding.GetEncoding("shift_jis")
            Dim maxByteNum As Integer = 30

            ' For example, 15 full-width characters count 30 bytes and are stored, while 16 count
            ' 32 and throw; 30 ASCII letters are accepted. A Nothing value makes GetByteCount
            ' throw ArgumentNullException before this comparison is reached.
            If (maxByteNum < encodingForSearch.GetByteCount(value)) Then
                ' The message states the 30-byte limit and names the parameter "Value". The
                ' previously stored name stays in place.
                Throw New ArgumentException(String.Format("科目体系名称は最大 {0} バイトです", maxByteNum), "Value")
            Else
                Me.m_kamokuTaikeiName = value
            End If
        End Set
    End Property
End Class
