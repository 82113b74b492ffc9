' Stand-in written for this project: the screens of the conversion program for other accounting packages (会計パッケージ
' 変換, Pckaikei.UI.dll), which no part holds and which this program only opens (menu page 14, 089 ZaiFwMenuControl).
' FormController finds them by class name in the program folder's *.UI*.dll. Each screen shows what it stands in for and
' what the menu handed it (GeneralDataHolder.GeneralData), and closes (閉じる, F12); the conversion itself is that program's work.
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>会計パッケージ変換プログラムの画面の代役（画面名・受け取った値を表示して閉じる）</summary>
Public MustInherit Class PckaikeiStandInForm
    Inherits FormBase

    Private ReadOnly m_lblHanded As New Label() With {.Name = "lblHanded", .AutoSize = True, .Location = New System.Drawing.Point(16, 52)}

    Protected Sub New(ByVal formName As String, ByVal title As String)
        Me.Name = formName
        Me.Text = title
        Me.ClientSize = New System.Drawing.Size(640, 140)
        Dim lblStandsFor As New Label() With {.Name = "lblStandsFor", .AutoSize = True, .Location = New System.Drawing.Point(16, 20),
                                              .Text = String.Format("会計パッケージ変換プログラムの画面 {0}（{1}）の代役です。", formName, title)}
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
        Dim handed As New List(Of String)()
        Dim holder As GeneralDataHolder = TryCast(Me.DataHolder, GeneralDataHolder)
        If holder IsNot Nothing Then
            For Each value As Object In holder.GeneralData
                handed.Add(Convert.ToString(value))
            Next
        End If
        m_lblHanded.Text = "メニューから受け取った値：" & If(handed.Count = 0, "なし", String.Join(", ", handed))
    End Sub

End Class

''' <summary>仕訳データ変換・取込処理</summary>
Public Class frmPckaikeiShiwakeHenkanBatch
    Inherits PckaikeiStandInForm
    Public Sub New()
        MyBase.New("frmPckaikeiShiwakeHenkanBatch", "仕訳データ変換・取込処理")
    End Sub
End Class

''' <summary>取込情報設定（受け取る値 "0" 勘定科目、"1" 補助科目、"2" 課税区分、"9" その他区分）</summary>
Public Class frmPckaikeiMasterParamMapping
    Inherits PckaikeiStandInForm
    Public Sub New()
        MyBase.New("frmPckaikeiMasterParamMapping", "取込情報設定")
    End Sub
End Class

''' <summary>その他区分登録</summary>
Public Class frmPckaikeiOtherMasterList
    Inherits PckaikeiStandInForm
    Public Sub New()
        MyBase.New("frmPckaikeiOtherMasterList", "その他区分登録")
    End Sub
End Class

''' <summary>会計パッケージ選択</summary>
Public Class frmPckaikeiSetting
    Inherits PckaikeiStandInForm
    Public Sub New()
        MyBase.New("frmPckaikeiSetting", "会計パッケージ選択")
    End Sub
End Class

''' <summary>仕訳情報設定</summary>
Public Class frmPckaikeiShiwakeMapping
    Inherits PckaikeiStandInForm
    Public Sub New()
        MyBase.New("frmPckaikeiShiwakeMapping", "仕訳情報設定")
    End Sub
End Class

''' <summary>会計パッケージ仕訳情報確認・訂正</summary>
Public Class frmPckaikeiEditPackage
    Inherits PckaikeiStandInForm
    Public Sub New()
        MyBase.New("frmPckaikeiEditPackage", "会計パッケージ仕訳情報確認・訂正")
    End Sub
End Class
