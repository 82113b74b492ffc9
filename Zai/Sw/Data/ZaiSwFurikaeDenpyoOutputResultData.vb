' Carries the output style settings for a transfer-voucher output result. The settings object is
' created with the result, so ZaiOutputStyle is non-Nothing unless a caller assigns Nothing, and
' Dispose releases whichever object is held then.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 振替伝票出力結果データ
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")>
Public Class ZaiSwFurikaeDenpyoOutputResultData
    Inherits Framework.Data.ResultData

    ''' <summary>出力スタイル設定</summary>
    Private m_ZaiOutputStyle As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>出力スタイル設定 プロパティ</summary>
    Public Property ZaiOutputStyle() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_ZaiOutputStyle
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_ZaiOutputStyle = Value
        End Set
    End Property

    Public Sub Dispose()
        m_ZaiOutputStyle.Dispose()
    End Sub
End Class
