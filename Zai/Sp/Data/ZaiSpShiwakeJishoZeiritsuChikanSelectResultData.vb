' Result data for the screen that bulk-changes the actual consumption tax rate in journal details,
' holding only the builder information behind a get/set property.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 仕訳明細データ内の実消費税率を一括変更画面の結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.9.0")> _
Public Class ZaiSpShiwakeJishoZeiritsuChikanSelectResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"
    Private m_CmmKomonsakiInfo As CmmKomonsakiInfoData '工務店情報

#End Region

#Region "プロパティ"

    ''' <summary>工務店情報プロパティ</summary>
    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return Me.m_CmmKomonsakiInfo
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            Me.m_CmmKomonsakiInfo = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The null check and the reset to Nothing through the property make a second call do nothing,
    ''' and an object whose builder info was never set disposes without error.
    ''' </summary>
    Public Sub Dispose()
        If Not CmmKomonsakiInfo Is Nothing Then
            CmmKomonsakiInfo.Dispose()
            CmmKomonsakiInfo = Nothing
        End If
    End Sub

End Class
