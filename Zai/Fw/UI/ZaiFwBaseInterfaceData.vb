' Bundles the lookup data objects that a base Windows form needs into one holder, so they can be
' released together. Callers fill the properties and later call Dispose, which disposes each data
' object that is not Nothing and then clears its property. The list of shiwake maisu data is only
' cleared, not disposed. A flag makes repeated Dispose calls do nothing.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ベースのWinフォームに対して必要なインターフェースを集めたもの
''' </summary>
Public Class ZaiFwBaseInterfaceData
    Implements IDisposable

#Region "プロパティ"
    Public Property IBasicInfoData As ZaiBasicInfoData
    Public Property IKanjoKamokuData As ZaiKanjoKamokuData
    Public Property IHojoKamokuDataBySpHojo As ZaiHojoKamokuData
    Public Property IHojoKamokuData As ZaiHojoKamokuData
    Public Property IBumonInfoData As CmmZaiKomonsakiBumonInfoData
    Public Property IKazeiKbnData As ZaiKazeiKbnData
    Public Property IYosoShikibetsuData As ZaiYosoShikibetsuData
    Public Property ITsukisuExpansionData As ZaiFwTsukisuExpansionData
    Public Property IShiwakeMaisuData As List(Of ZaiShiwakeMaisuData)
#End Region


#Region "Dispose"

    '重複する呼び出しを検出するには
    Private disposedValue As Boolean ' Dispose メソッドは既に呼び出されました。

    '' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Later calls skip all cleanup, so a second Dispose never disposes the same object twice.
        If Not Me.disposedValue Then
            ' The public Dispose always passes True. With False, nothing is released, but the
            ' object is still marked as disposed below.
            If disposing Then
                If IBasicInfoData IsNot Nothing Then
                    IBasicInfoData.Dispose()
                End If
                ' Clearing the property after disposing keeps callers from reaching a disposed
                ' object through it. A property that was Nothing simply stays Nothing.
                Me.IBasicInfoData = Nothing

                If IKanjoKamokuData IsNot Nothing Then
                    IKanjoKamokuData.Dispose()
                End If
                Me.IKanjoKamokuData = Nothing

                If IHojoKamokuDataBySpHojo IsNot Nothing Then
                    IHojoKamokuDataBySpHojo.Dispose()
                End If
                Me.IHojoKamokuDataBySpHojo = Nothing

                If IHojoKamokuData IsNot Nothing Then
                    IHojoKamokuData.Dispose()
                End If
                Me.IHojoKamokuData = Nothing

                If IBumonInfoData IsNot Nothing Then
                    IBumonInfoData.Dispose()
                End If
                Me.IBumonInfoData = Nothing

                If IKazeiKbnData IsNot Nothing Then
                    IKazeiKbnData.Dispose()
                End If
                Me.IKazeiKbnData = Nothing

                If IYosoShikibetsuData IsNot Nothing Then
                    IYosoShikibetsuData.Dispose()
                End If
                Me.IYosoShikibetsuData = Nothing

                If ITsukisuExpansionData IsNot Nothing Then
                    ITsukisuExpansionData.Dispose()
                End If
                Me.ITsukisuExpansionData = Nothing

                ' The list items are not disposed here; only the reference to the list is dropped.
                Me.IShiwakeMaisuData = Nothing
            End If
        End If
        ' This is set outside both checks, so any call marks the object as disposed, even when
        ' disposing was False.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能パターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Tells the runtime that finalization is not needed, because cleanup has already run.
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
