' Returns the record count of the journal slip temp table to the abnormal-end restore process,
' wrapped in one count object that is created at construction and released by Dispose.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 異常終了復元処理 結果データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpIjyoRestoreShoriResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    Private m_CZaiShiwakeDenpyoTempCount As CZaiShiwakeDenpyoTempCountData = New CZaiShiwakeDenpyoTempCountData()

    ''' <summary>
    ''' 資産仕訳データ処理システム伝票一時テーブル件数取得クラス
    ''' </summary>
    ''' <remarks>資産仕訳データ処理システム伝票一時テーブルのレコード件数を取得する</remarks>
    Public Property CZaiShiwakeDenpyoTempCount() As CZaiShiwakeDenpyoTempCountData
        Get
            Return m_CZaiShiwakeDenpyoTempCount
        End Get
        Set(ByVal Value As CZaiShiwakeDenpyoTempCountData)
            m_CZaiShiwakeDenpyoTempCount = Value
        End Set
    End Property

    ''' <summary>
    ''' The field is dereferenced without a check, so the property must not have been set to Nothing
    ''' before this call.
    ''' </summary>
    Public Overloads Sub Dispose()
        Me.m_CZaiShiwakeDenpyoTempCount.Dispose()
    End Sub
End Class
