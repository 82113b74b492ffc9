' Stand-in written for this project: the machine-setting screen (端末環境設定) of the common module (Cmm.UI.dll), which
' no part holds and which menu job 02-41 (mnuCmmMachineSetting, its M_ZaiMenuControl row's FormID) opens by name.
' FormController finds it by class name in the program folder's *.UI*.dll. It shows what it stands in for and what the
' menu handed it (the menu hands it no data), and closes (閉じる, F12); the machine's settings are that module's work.
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>端末環境設定の代役（画面名・受け取った値を表示して閉じる）</summary>
Public Class frmCmmMachineSetting
    Inherits FormBase

    Private ReadOnly m_lblHanded As New Label() With {.Name = "lblHanded", .AutoSize = True, .Location = New System.Drawing.Point(16, 52)}

    Public Sub New()
        Me.Name = "frmCmmMachineSetting"
        Me.Text = "端末環境設定"
        Me.ClientSize = New System.Drawing.Size(640, 140)
        Dim lblStandsFor As New Label() With {.Name = "lblStandsFor", .AutoSize = True, .Location = New System.Drawing.Point(16, 20),
                                              .Text = "共通モジュールの画面 frmCmmMachineSetting（端末環境設定）の代役です。"}
        Dim btnClose As New Button() With {.Name = "btnClose", .Text = "閉じる", .Location = New System.Drawing.Point(544, 100)}
        AddHandler btnClose.Click, Sub(sender, e) Me.Close()
        AddHandler Me.F12KeyDown, Sub() Me.Close()
        Me.Controls.Add(lblStandsFor)
        Me.Controls.Add(m_lblHanded)
        Me.Controls.Add(btnClose)
        Me.CancelButton = btnClose
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Dim holder As GeneralDataHolder = TryCast(Me.DataHolder, GeneralDataHolder)
        Dim handed As String = "なし"
        If holder IsNot Nothing AndAlso holder.GeneralData.Count > 0 Then
            handed = String.Join(", ", holder.GeneralData.Cast(Of Object)().Select(Function(v) Convert.ToString(v)))
        End If
        m_lblHanded.Text = "メニューから受け取った値：" & handed
    End Sub

End Class
