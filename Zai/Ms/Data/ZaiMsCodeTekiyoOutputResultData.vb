' Groups a Boolean flag, an output style dataset and a CZaiCodeTekiyoOutputData dataset into one
' ResultData. The datasets are created with the object and the flag starts False. Nothing in the
' class links the flag to the dataset contents, so whoever fills the result must set both.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsCodeTekiyoOutputResultData
    Inherits ResultData

#Region "変数宣言"

    ''' <summary>
    ''' 出力データ有無フラグ
    ''' </summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>
    ''' 出力スタイルデータセット
    ''' </summary>
    Private m_OutputStyleDs As ZaiOutputStyleData = New ZaiOutputStyleData()

    ''' <summary>
    ''' コード摘要出力データセット
    ''' </summary>
    Private m_CodeTekiyoOutputDs As CZaiCodeTekiyoOutputData = New CZaiCodeTekiyoOutputData()

#End Region

#Region "プロパティ宣言"

    ''' <summary>
    ''' 出力データ有無フラグを取得または設定する
    ''' </summary>
    Public Property OutputDataFlg As Boolean
        Get
            ' Starts False because Boolean fields default to False when the object is built.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>
    ''' 出力スタイルデータセットを取得または設定する
    ''' </summary>
    Public Property OutputStyleDs As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>
    ''' コード摘要出力データセットを取得または設定する
    ''' </summary>
    Public Property CodeTekiyoOutputDs As CZaiCodeTekiyoOutputData
        Get
            ' Hands out the held dataset itself, so filling it through this getter changes this
            ' result directly.
            Return Me.m_CodeTekiyoOutputDs
        End Get
        Set(ByVal value As CZaiCodeTekiyoOutputData)
            Me.m_CodeTekiyoOutputDs = value
        End Set
    End Property

#End Region

End Class
