' Carries the data a ResultData returns when the print reservation screen initializes. It holds a
' ZaiPrintYoyakuData created with the instance and a ZaiBasicInfoData that is Nothing until set.
' Dispose releases each one that is present.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 印字予約機能 画面初期化検索結果データクラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.0.1")> _
Public Class ZaiMsPrintYoyakuInputResultData
    Inherits ResultData

    ''' <summary>ZaiPrintYoyaku</summary>
    Private m_ZaiPrintYoyaku As New ZaiPrintYoyakuData()

    ''' <summary>
    ''' ZaiPrintYoyakuDataオブジェクトを取得する
    ''' </summary>
    ''' <value>ZaiPrintYoyakuDataオブジェクト</value>
    ''' <returns>ZaiPrintYoyakuDataオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiPrintYoyaku() As ZaiPrintYoyakuData
        Get
            Return m_ZaiPrintYoyaku
        End Get
        Set(ByVal value As ZaiPrintYoyakuData)
            m_ZaiPrintYoyaku = value
        End Set
    End Property

    ''' <summary>基本情報データ</summary>
    Private m_BasicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' BasicInfoDataオブジェクトを取得する
    ''' </summary>
    ''' <value>BasicInfoDataオブジェクト</value>
    ''' <returns>BasicInfoDataオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return m_BasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_BasicInfo = value
        End Set
    End Property

    ''' <summary>
    ''' リソースを明示的に破棄する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Dispose()
        ' This empty branch is taken only when a setter has stored Nothing. The field is not
        ' cleared after disposal, so calling Dispose twice disposes the same object twice.
        If m_ZaiPrintYoyaku Is Nothing Then
            ' 後処理済みの場合何もしない
        Else
            ' 参照型の破棄
            Me.m_ZaiPrintYoyaku.Dispose()
        End If

        ' Basic info is never created in this class, so this check skips it whenever the producer
        ' did not assign it.
        If m_BasicInfo Is Nothing Then
            ' 後処理済みの場合何もしない
        Else
            ' 参照型の破棄
            Me.m_BasicInfo.Dispose()
        End If
    End Sub

End Class
