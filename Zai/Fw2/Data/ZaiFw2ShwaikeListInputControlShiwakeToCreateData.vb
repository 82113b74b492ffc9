' Holds the numbering data needed when vouchers are created on the list entry screen: a per-month
' maximum voucher number dataset and two KibetsuData pairs of Toki and Yokki integers. The two
' pairs are created with the instance, so they read 0 and 0 until filled. Dispose releases the
' dataset and drops all three references, after which the pairs are Nothing.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 仕訳伝票一覧入力用データセットデータクラス(新)
''' 作成分に関するもの
''' </summary>
Public Class ZaiFw2ShwaikeListInputControlShiwakeToCreateData
    Inherits ResultData
    Implements IDisposable

    Public Sub New()

    End Sub


#Region "期別データクラス"
    ''' <summary>
    ''' A plain pair of Integers with nothing to dispose; both default to 0.
    ''' </summary>
    Public Class KibetsuData
        Public Toki As Integer
        Public Yokki As Integer
    End Class

#End Region

#Region "プロパティ"

    ''' <summary>経理担当者月別仕訳追番データセット</summary>
    Public Property TsukibetsuMaxDenpyoNumberData As CZaiTsukibetsuMaxDenpyoNumberData

    ''' <summary>履歴取得用伝票最大伝票番号</summary>
    Public Property KibetsuMaxDenpyoNumberData() As KibetsuData = New KibetsuData

    ''' <summary>伝票データが存在しない場合の採番メソッドへの引数用伝票番号決定数。</summary>
    ''' <remarks>
    ''' 仕訳伝票は基本的に伝票が無ければ明細は存在せず。
    ''' 故に仕訳伝票に存在しない伝票番号は、明細テーブルにも存在しない。
    ''' </remarks>
    Public Property KibetsuMaxInputNumberData() As KibetsuData = New KibetsuData

#End Region

#Region "IDisposable Support"
    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Only this property holds a disposable dataset; the two KibetsuData objects below
                ' are released just by setting them to Nothing.
                If (Me.TsukibetsuMaxDenpyoNumberData IsNot Nothing) Then
                    Me.TsukibetsuMaxDenpyoNumberData.Dispose()
                    Me.TsukibetsuMaxDenpyoNumberData = Nothing
                End If
                If (Me.KibetsuMaxDenpyoNumberData IsNot Nothing) Then
                    Me.KibetsuMaxDenpyoNumberData = Nothing
                End If
                If (Me.KibetsuMaxInputNumberData IsNot Nothing) Then
                    Me.KibetsuMaxInputNumberData = Nothing
                End If
            End If
        End If
        ' Set unconditionally, so a repeated Dispose does nothing.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
