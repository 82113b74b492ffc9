' Holds what an output operation returns as one ResultData: a Boolean flag, an output style
' dataset and a CZaiBumonJigyoKbnOutputData dataset. Both datasets exist from construction and the
' flag starts False, so a reader that sees False still finds empty datasets rather than Nothing.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsBumonJigyoKbnOutputResultData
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
    ''' 部門事業区分出力データセット
    ''' </summary>
    Private m_BumonJigyoKbnOutputDs As CZaiBumonJigyoKbnOutputData = New CZaiBumonJigyoKbnOutputData()

#End Region

#Region "プロパティ宣言"
    ''' <summary>
    ''' Only stores and returns the value; nothing here keeps it in step with whether
    ''' BumonJigyoKbnOutputDs actually has rows.
    ''' </summary>
    Public Property OutputDataFlg As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    Public Property OutputStyleDs As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any instance, including Nothing, and the getter returns that same
    ''' reference.
    ''' </summary>
    Public Property BumonJigyoKbnOutputDs As CZaiBumonJigyoKbnOutputData
        Get
            Return Me.m_BumonJigyoKbnOutputDs
        End Get
        Set(ByVal value As CZaiBumonJigyoKbnOutputData)
            Me.m_BumonJigyoKbnOutputDs = value
        End Set
    End Property

#End Region

End Class
