' Carries the result of a KEY summary XLS output as a ResultData: an output flag, a style object
' and a KEY summary output data object. The constructor creates both objects, so readers get
' non-Nothing objects unless a setter replaces them. The flag starts at False, and the class
' defines no Dispose.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' KEY摘要XLS出力戻り値データクラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiMsKeyTekiyoOutputResultData
    Inherits ResultData

    '***** 共通条件 *****
    'ZaiOutputStyleData用変数
    Private m_OutputDataFlg As Boolean
    Private m_OutputStyleDs As ZaiOutputStyleData
    'KEY摘要出力用データ部
    Private m_KeyTekiyoOutputDs As CZaiKeyTekiyoOutputData

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        '上位クラスは、各プロパティ初期化処理を保持しているので初期処理は必要とされます。
        Me.m_OutputStyleDs = New ZaiOutputStyleData
        ' Creating both objects here means a freshly built result can be filled in directly,
        ' without a Nothing check.
        Me.m_KeyTekiyoOutputDs = New CZaiKeyTekiyoOutputData
    End Sub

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
    ''' CZaiKeyTekiyoOutputDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KeyTekiyoOutputDs() As CZaiKeyTekiyoOutputData
        Get
            Return Me.m_KeyTekiyoOutputDs
        End Get
        Set(ByVal value As CZaiKeyTekiyoOutputData)
            ' Accepts Nothing or a new object without disposing the one it replaces.
            Me.m_KeyTekiyoOutputDs = value
        End Set
    End Property
End Class
