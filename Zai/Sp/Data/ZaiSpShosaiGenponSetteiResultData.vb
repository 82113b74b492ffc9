' Result data for the detailed 原本 settings. It holds the report order master (現本用) and a flag
' telling whether update data came from the server, and Dispose releases the master.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 詳細原本設定の帳票並列順マスタの結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiSpShosaiGenponSetteiResultData
    Inherits Framework.Data.ResultData


#Region "メンバ変数"

    Private m_ZaiChohyoOrderGenpon As New ZaiChohyoOrderGenponData                  '帳票並列順マスタ（現本用）
    ''' <summary>
    ''' Explicitly False, so a result reads as having no server update until HasUpdateData is set
    ''' True.
    ''' </summary>
    Private m_HasUpdateData As Boolean = False      'サーバから更新データを取得したかどうか。

#End Region

#Region "プロパティ"

    ''' <summary>帳票並列順マスタ（現本用）プロパティ</summary>
    Public Property ZaiChohyoOrderGenpon() As ZaiChohyoOrderGenponData
        Get
            Return Me.m_ZaiChohyoOrderGenpon
        End Get
        Set(ByVal Value As ZaiChohyoOrderGenponData)
            Me.m_ZaiChohyoOrderGenpon = Value
        End Set
    End Property

    ''' <summary>サーバから更新データを取得したかどうか。</summary>
    Public Property HasUpdateData() As Boolean
        Get
            Return Me.m_HasUpdateData
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HasUpdateData = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Disposes only the master and leaves the flag as is; the master starts as a New instance, so
    ''' this throws only if a setter stored Nothing.
    ''' </summary>
    Public Sub Dispose()
        Me.m_ZaiChohyoOrderGenpon.Dispose()
    End Sub

End Class
