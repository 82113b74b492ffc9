' Carries the result of the extraction item setting step as a ResultData: the export item list,
' the export pattern and the pattern detail set. Nothing is created up front, so all three
' properties are Nothing until a caller assigns them. Dispose relies on all three being set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************
'* [機能概要]
'* 抽出項目設定結果データ
'*
'* [備考]
'*
'************************************************************************************************
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpChushutsuKomokuSetteiResultData
    Inherits ResultData

#Region "メンバ変数"

    ''' <summary>出力データ項目名称リスト</summary>
    Private m_ExportKomoku As ZaiShiwakeDataExportKomokuData

    ''' <summary>仕訳データエクスポートパターンデータセットコラムクラス</summary>
    Private m_ExportPattern As ZaiShiwakeDataExportPatternData

    ''' <summary>仕訳データエクスポートパターン明細データセットクラス</summary>
    Private m_PatternMeisai As CZaiShiwakeDataExportPatternMeisaiData

#End Region

#Region "プロパティ"

    ''' <summary>出力データ項目名称リスト</summary>
    Public Property ExportKomoku() As ZaiShiwakeDataExportKomokuData
        Get
            Return Me.m_ExportKomoku
        End Get
        Set(ByVal Value As ZaiShiwakeDataExportKomokuData)
            Me.m_ExportKomoku = Value
        End Set
    End Property

    ''' <summary> 仕訳データエクスポートパターン </summary>
    Public Property ExportPattern() As ZaiShiwakeDataExportPatternData

        Get
            Return Me.m_ExportPattern
        End Get

        Set(ByVal Value As ZaiShiwakeDataExportPatternData)
            ' Stores the caller's instance as given; from then on Dispose on this object disposes
            ' it.
            Me.m_ExportPattern = Value
        End Set

    End Property

    ''' <summary> 仕訳データエクスポートパターン明細 </summary>
    Public Property PatternMeisai() As CZaiShiwakeDataExportPatternMeisaiData

        Get
            Return Me.m_PatternMeisai
        End Get

        Set(ByVal Value As CZaiShiwakeDataExportPatternMeisaiData)
            Me.m_PatternMeisai = Value
        End Set

    End Property

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Dispose
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose()
        ' Disposes in the order item list, pattern, detail. A property that is still Nothing
        ' raises NullReferenceException at its call, and the sets after it are left undisposed.
        ' Set all three properties before calling.
        Me.m_ExportKomoku.Dispose()
        Me.m_ExportPattern.Dispose()
        Me.m_PatternMeisai.Dispose()
    End Sub

#End Region

End Class
