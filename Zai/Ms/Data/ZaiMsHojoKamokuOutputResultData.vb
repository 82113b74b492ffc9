' Groups an output flag, an output style dataset and a CZaiHojoKamokuOutputData dataset into one
' ResultData. The two datasets exist from construction and the flag starts False. The class keeps
' no rule tying the flag to what the datasets hold.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsHojoKamokuOutputResultData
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
    ''' 補助科目出力データセット
    ''' </summary>
    Private m_HojoKamokuOutputDs As CZaiHojoKamokuOutputData = New CZaiHojoKamokuOutputData()

#End Region

#Region "プロパティ宣言"

    ''' <summary>
    ''' 出力データ有無フラグを取得または設定する
    ''' </summary>
    Public Property OutputDataFlg As Boolean
        Get
            ' Returned exactly as last set; nothing here recomputes it from HojoKamokuOutputDs.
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
            ' Hands out the held style dataset itself, so style rows added through it belong to
            ' this result.
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>
    ''' 補助科目出力データセットを取得または設定する
    ''' </summary>
    Public Property HojoKamokuOutputDs As CZaiHojoKamokuOutputData
        Get
            Return Me.m_HojoKamokuOutputDs
        End Get
        Set(ByVal value As CZaiHojoKamokuOutputData)
            ' Accepts Nothing, after which HojoKamokuOutputDs returns Nothing instead of the empty
            ' dataset built at construction.
            Me.m_HojoKamokuOutputDs = value
        End Set
    End Property

#End Region

End Class
