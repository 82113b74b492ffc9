' Holds one CmmKomonsakiBankData object as the data part of a ResultData search result. The object
' is set and read through CmmKomonsakiBank and released by Dispose.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 拡張補助科目設定入力 検索結果データへのバージョン管理付与 (対応No.441)
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.3.0")> _
Public Class ZaiMsKakuchoHojoInputResultData
    Inherits ResultData

    ''' <summary>CmmKomonsakiBankData</summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiBank As CmmKomonsakiBankData

    ''' <summary>
    ''' CmmKomonsakiBankDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiBank() As CmmKomonsakiBankData
        Get
            Return m_CmmKomonsakiBank
        End Get
        Set(ByVal value As CmmKomonsakiBankData)
            m_CmmKomonsakiBank = value
        End Set
    End Property

    ''' <summary>
    ''' リソースを明示的に破棄する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Dispose()
        'CmmKomonsakiBankDataの破棄
        If Not m_CmmKomonsakiBank Is Nothing Then
            ' This runs only when the bank data has been set. The field keeps its reference
            ' afterwards, so a second Dispose call reaches the same object's Dispose again.
            Me.m_CmmKomonsakiBank.Dispose()
        End If
    End Sub

End Class
