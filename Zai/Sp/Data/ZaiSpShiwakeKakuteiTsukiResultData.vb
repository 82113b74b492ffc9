' Result data for the journal detail input closing-date setting screen. It holds the closing-month
' setting data and the distributed-management master data behind get/set properties and releases
' both in Dispose.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 仕訳明細データ入力締め日設定画面の結果データクラスです。
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiSpShiwakeKakuteiTsukiResultData
    Inherits Framework.Data.ResultData
    
#Region "メンバー変数"
    ''' <summary>
    ''' Both are created with New at construction, so Dispose works on an untouched object, but
    ''' assigning Nothing through a setter makes Dispose throw.
    ''' </summary>
    Private m_ZaiShiwakeKakuteiTsuki As New ZaiShiwakeKakuteiTsukiData
    Private m_ZaiBunsanControl As New ZaiBunsanControlData
#End Region

#Region "プロパティ"
    ''' <summary>仕訳明細データ入力締め設定データプロパティ</summary>
    Public Property ZaiShiwakeKakuteiTsukiData() As ZaiShiwakeKakuteiTsukiData
        Get
            Return Me.m_ZaiShiwakeKakuteiTsuki
        End Get
        Set(ByVal Value As ZaiShiwakeKakuteiTsukiData)
            Me.m_ZaiShiwakeKakuteiTsuki = Value
        End Set
    End Property

    ''' <summary>工事台帳分散管理マスタデータプロパティ</summary>
    Public Property ZaiBunsanControlData() As ZaiBunsanControlData
        Get
            Return Me.m_ZaiBunsanControl
        End Get
        Set(ByVal Value As ZaiBunsanControlData)
            Me.m_ZaiBunsanControl = Value
        End Set
    End Property
#End Region

    Public Sub Dispose()
        Me.m_ZaiShiwakeKakuteiTsuki.Dispose()
        Me.m_ZaiBunsanControl.Dispose()
    End Sub

End Class
