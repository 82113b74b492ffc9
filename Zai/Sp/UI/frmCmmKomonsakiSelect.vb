' Written for this build: the suite's shared client-select dialog (Common.UI), which no part holds.
' It is joined to 019's own client-select screen (the same job). On OK the chosen client goes into the
' UserContext the owner lends the dialog, where frmZaiSpCreateKamokuGenpon reads it after the dialog.
Namespace Global.Common.UI

    ''' <summary>
    ''' 顧問先選択画面
    ''' </summary>
    Public Class frmCmmKomonsakiSelect
        Inherits Jalnorex.Ixvorio.Zai.Sp.UI.frmZaiSpKomonsakiSelect

        ''' <summary>
        ''' 呼出元画面の UserContext を使う顧問先選択画面
        ''' </summary>
        Public Sub New(ByVal owner As Jalnorex.Ixvorio.Framework.UI.FormBase)
            MyBase.New()
            Me.UserContext = owner.UserContext
        End Sub

        ''' <summary>年度の選択可否（この画面は顧問先の現年度を選ぶ）</summary>
        Public Property NendoEnabled As Boolean

        ''' <summary>ヘッダーの業務名</summary>
        Public Property HeaderGyomuName As String
            Get
                Return Me.uclHeader.GyomuName
            End Get
            Set(ByVal value As String)
                Me.uclHeader.GyomuName = value
            End Set
        End Property

        ''' <summary>
        ''' 確定時、選んだ顧問先を UserContext の顧問先にする
        ''' </summary>
        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            If Me.DialogResult = DialogResult.OK AndAlso Me.KomonsakiSelectCollection.Count > 0 Then
                Dim selected As Jalnorex.Ixvorio.Framework.UI.KomonsakiSelectData = Me.KomonsakiSelectCollection.GetKomonsakiSelectData(0).Komonsaki
                Me.UserContext.Komonsaki.KomonsakiID = selected.KomonsakiID
                Me.UserContext.Komonsaki.NaibuID = selected.NaibuID
            End If
            MyBase.OnFormClosed(e)
        End Sub

    End Class

End Namespace
