' Bundles the reference datasets that a journal-voucher list entry screen needs as auto-properties
' that start as Nothing: client information, early consumption-tax information, basic settings,
' tax rates, tax categories and their settings, forecast identification, category names, confirmed
' months and month counts. Callers assign what they load, and this instance owns those datasets
' once they are assigned. Dispose empties and releases each non-Nothing one and then drops the
' reference, so the holder must not keep using a dataset after disposing this object.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕訳伝票一覧入力データセットデータクラス(新)
''' </summary>
Public Class ZaiFw2ShiwakeListInputControlData
    Inherits ResultData
    Implements IDisposable

    ''' <summary>
    ''' Parameterless constructor; every dataset property stays Nothing until a caller assigns it.
    ''' </summary>
    Public Sub New()

    End Sub

#Region "プロパティ"
    ''' <summary>
    ''' 行リストメッセージ表示用の控除仕入区分情報データセット
    ''' </summary>
    Public Property KomonsakiData As CmmKomonsakiInfoData

''' <summary>
''' 控除仕入情報データセット
''' </summary>
Public Property KomonsakiEarlyShohizeiData() As CmmKomonsakiEarlyShohizeiInfoData

    ''' <summary>
    ''' 基本情報データセット
    ''' </summary>
    Public Property BasicInfoData As ZaiBasicInfoData

    ''' <summary> 税率データセット </summary>
    Public Property ZeiritsuData As ZaiZeiritsuData

    ''' <summary> 課税区分データセット </summary>
    Public Property KazeiKbnData As ZaiKazeiKbnData

    ''' <summary> 課税区分設定データセット </summary>
    Public Property KazeiKbnSetteiData As ZaiKazeiKbnSetteiData

    ''' <summary> 予想識別データセット </summary>
    Public Property YosoShikibetsuData As ZaiYosoShikibetsuData

    ''' <summary> 財務区分名称情報データセット </summary>
    Public Property InputKbnNameData As ZaiKbnNameInfoData

    ''' <summary> 仕訳確定月データセット </summary>
    Public Property ShiwakeKakuteiTsukiData As ZaiShiwakeKakuteiTsukiData

    ''' <summary> 月数データセット </summary>
    Public Property TsukisuData As CZaiTsukisuData

#End Region

#Region "IDisposable Support"
    ''' <summary>
    ''' Turns True after the first Dispose(Boolean) call, so a second call skips all cleanup.
    ''' </summary>
    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            ' The datasets are touched only when the call comes from Dispose(); with disposing
            ' False only the flag changes.
            If disposing Then
                ' Each block clears the dataset's tables before disposing it and then sets the
                ' property to Nothing, so a later read gets Nothing rather than a disposed object.
                If (Me.KomonsakiData IsNot Nothing) Then
                    Me.KomonsakiData.Clear()
                    Me.KomonsakiData.Dispose()
                    Me.KomonsakiData = Nothing
                End If
                If (Me.BasicInfoData IsNot Nothing) Then
                    Me.BasicInfoData.Clear()
                    Me.BasicInfoData.Dispose()
                    Me.BasicInfoData = Nothing
                End If
                If (Me.ZeiritsuData IsNot Nothing) Then
                    Me.ZeiritsuData.Clear()
                    Me.ZeiritsuData.Dispose()
                    Me.ZeiritsuData = Nothing
                End If
                If (Me.KazeiKbnData IsNot Nothing) Then
                    Me.KazeiKbnData.Clear()
                    Me.KazeiKbnData.Dispose()
                    Me.KazeiKbnData = Nothing
                End If
                If (Me.KazeiKbnSetteiData IsNot Nothing) Then
                    Me.KazeiKbnSetteiData.Clear()
                    Me.KazeiKbnSetteiData.Dispose()
                    Me.KazeiKbnSetteiData = Nothing
                End If
                If (Me.YosoShikibetsuData IsNot Nothing) Then
                    Me.YosoShikibetsuData.Clear()
                    Me.YosoShikibetsuData.Dispose()
                    Me.YosoShikibetsuData = Nothing
                End If
                If (Me.InputKbnNameData IsNot Nothing) Then
                    Me.InputKbnNameData.Clear()
                    Me.InputKbnNameData.Dispose()
                    Me.InputKbnNameData = Nothing
                End If
                If (Me.ShiwakeKakuteiTsukiData IsNot Nothing) Then
                    Me.ShiwakeKakuteiTsukiData.Clear()
                    Me.ShiwakeKakuteiTsukiData.Dispose()
                    Me.ShiwakeKakuteiTsukiData = Nothing
                End If
                If (Me.TsukisuData IsNot Nothing) Then
                    Me.TsukisuData.Clear()
                    Me.TsukisuData.Dispose()
                    Me.TsukisuData = Nothing
                End If
            End If
        End If
        ' Set outside both If blocks, so the instance counts as disposed whichever path ran.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        ' Tells the runtime not to run a finalizer for this instance, since cleanup has already
        ' happened.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
