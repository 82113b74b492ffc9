' Dialog for viewing and setting the current-period cost ratio held in a shared data holder. On
' load it passes the holder's basic info and account info to a service gateway and fills read-only
' figures from the returned data. On OK it writes the entered ratio back into the holder's first
' basic-info row and flags the holder as updated only when the value changed. The caller must
' assign a ZaiSwJidoTanaoroshiKeisanHolder to DataHolder before the form loads.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

<ClassVersionAttribute("1.3.2")>Public Class frmZaiSwGenkaHiritsuShitei

    ''' <summary>
    ''' Typed view of the base DataHolder; CType throws InvalidCastException if a holder of another
    ''' type was assigned.
    ''' </summary>
    Private Property MyDataHolder() As ZaiSwJidoTanaoroshiKeisanHolder
        Get
            Return CType(Me.DataHolder, ZaiSwJidoTanaoroshiKeisanHolder)
        End Get
        Set(ByVal value As ZaiSwJidoTanaoroshiKeisanHolder)
            Me.DataHolder = value
        End Set
    End Property

#Region "デリゲート"


    ''' <summary>
    ''' Any exception during loading is reported in a message box and the form stays open, possibly
    ''' with empty fields.
    ''' </summary>
    Private Sub frmZaiSwGenkaHiritsuShitei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.FormLoad()
        Catch ex As Exception
            'UIユーティリティのメッセージ枠表示処理を呼ぶ
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " フォームロードイベントハンドラ "

#End Region

#Region "プライベートメソッド"

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            Dim newGenkaHiritsu As Decimal = NullReplace.NDec(Me.txtTokiGenkaHiritsu.Value)

            'データホルダーに設定されている原価比率と異なるようであれば、データホルダーの値を更新する
            If MyDataHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).GenkaHiritsu <> newGenkaHiritsu Then
                MyDataHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).GenkaHiritsu = newGenkaHiritsu
                MyDataHolder.IsUpdate = True
            End If

            'OKボタンクリック時の処理をする（フォームクローズ）
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            'UIユーティリティのメッセージ枠表示処理を呼ぶ
            UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            'キャンセルボタン押下時の処理をする（フォームクローズ）
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Catch ex As Exception
            'UIユーティリティのメッセージ枠表示処理を呼ぶ
            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub FormLoad()
        '戻り値のロジック用データホルダー
        Dim retDataHolder As ZaiSwGenkaHiritsuShiteiData
        '基本情報データホルダー
        Dim paramZaiBasicInfoData As ZaiBasicInfoData
        '科目情報データホルダー
        Dim paramZaiShohinUriageKamokuData As CZaiShohinUriageKamokuData

        paramZaiBasicInfoData = MyDataHolder.ZaiBasicInfo
        paramZaiShohinUriageKamokuData = MyDataHolder.ZaiShohinUriageKamokuInfo

        'ロジック呼び出し
        Dim genkaHiritsuLogic As New ServiceGateway.ZaiSwGenkaHiritsuShiteiLogicGW
        ' The gateway receives the holder's own objects, so the dialog and the caller share the
        ' same basic-info data.
        retDataHolder = genkaHiritsuLogic.GetDispData(UserContext, paramZaiBasicInfoData, paramZaiShohinUriageKamokuData)

        '商品の前期末残高
        Me.txtShohinZenZandaka.Value = DecimalUtil.CutDecimal(retDataHolder.ShohinZenZandaka, 9999999999999D, -9999999999999D)

        '売上高
        Me.txtUriagedaka.Value = DecimalUtil.CutDecimal(retDataHolder.Uriagedaka, 9999999999999D, -9999999999999D)

        '前期の原価比率
        Me.txtZenkiGenkaHiritsu.Value = DecimalUtil.CutDecimal(retDataHolder.ZenkiGenkaHiritsu, 100D, 0D)

        '当期の原価比率
        Me.txtTokiGenkaHiritsu.Value = DecimalUtil.CutDecimal(paramZaiBasicInfoData.M_ZaiBasicInfo(0).GenkaHiritsu, 100D, 0D)

    End Sub

#End Region

End Class
