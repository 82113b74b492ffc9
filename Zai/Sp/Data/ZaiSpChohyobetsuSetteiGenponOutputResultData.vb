' Carries the outcome of the report-by-report setting output over the Genpon data as a ResultData.
' It holds a flag for whether output data exists, the report name and number, the output data set,
' and the account framework display number and name. The constructor sets nothing, so the flag
' starts False, the numbers start at 0 and the references start as Nothing. KamokuTaikeiName is
' the only property whose setter checks its input.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

'************************************************************************************************
'* [機能概要]
'* 帳票別設定原本確定結果データ
'*
'* [備考]
'*
'************************************************************************************************
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpChohyobetsuSetteiGenponOutputResultData
    Inherits ResultData

#Region "メンバ変数"

    ''' <summary>出力データ有りフラグ</summary>
    Private m_hasOutputData As Boolean

    ''' <summary>帳票種類名</summary>
    Private m_ChohyoName As String

    ''' <summary>CZaiChohyobetsuSetteiOutputResultDataクラス</summary>
    Private m_ChohyobetsuSetteiOutputDs As CZaiChohyobetsuSetteiOutputResultData

    ''' <summary>科目体系表示番号</summary>
    Private m_kamokuTaikeiDisplayNumber As Integer

    ''' <summary>科目体系名</summary>
    Private m_kamokuTaikeiName As String

    ''' <summary>帳票種類番号</summary>
    Private m_ChohyoNumber As Integer

#End Region

#Region "プロパティ"

    ''' <summary>出力データ有りフラグ</summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return m_hasOutputData
        End Get
        Set(ByVal Value As Boolean)
            m_hasOutputData = Value
        End Set
    End Property

    ''' <summary>CZaiChohyobetsuSetteiOutputResultDataクラス</summary>
    Public Property ChohyobetsuSetteiOutputDs() As CZaiChohyobetsuSetteiOutputResultData
        Get
            Return Me.m_ChohyobetsuSetteiOutputDs
        End Get
        Set(ByVal value As CZaiChohyobetsuSetteiOutputResultData)
            Me.m_ChohyobetsuSetteiOutputDs = value
        End Set
    End Property

    ''' <summary>科目体系表示番号</summary>
    Public Property KamokuTaikeiDisplayNumber() As Integer
        Get
            Return m_kamokuTaikeiDisplayNumber
        End Get
        Set(ByVal Value As Integer)
            m_kamokuTaikeiDisplayNumber = Value
        End Set
    End Property

    ''' <summary>科目体系名</summary>
    Public Property KamokuTaikeiName() As String
        Get
            Return m_kamokuTaikeiName
        End Get
        Set(ByVal Value As String)
            ' The limit is counted in Shift_JIS bytes, not characters. Thirty single-byte
            ' characters pass, fifteen double-byte characters make 30 bytes and pass, and sixteen
            ' make 32 bytes and throw. A Nothing value makes GetByteCount throw
            ' ArgumentNullException before the field changes.
            If System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(Value) > 30 Then
                ' The message cites 30 bytes and the parameter name given is "Value". The previous
                ' name is kept, because the field is written only after the check passes.
                Throw New ArgumentException(String.Format("科目体系名称は最大 {0} バイトです", 30), "Value")
            End If
            m_kamokuTaikeiName = Value
        End Set
    End Property

    ''' <summary>帳票種類名</summary>
    Public Property ChohyoName() As String
        Get
            Return m_ChohyoName
        End Get
        Set(ByVal Value As String)
            m_ChohyoName = Value
        End Set
    End Property

    ''' <summary>帳票種類番号</summary>
    Public Property ChohyoNumber() As Integer
        Get
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_ChohyoNumber = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' The empty constructor leaves OutputDataFlg False, both numbers 0, and ChohyoName,
    ''' KamokuTaikeiName and ChohyobetsuSetteiOutputDs as Nothing.
    ''' </summary>
    Public Sub New()

    End Sub

#End Region

End Class
