' Maps two report-output settings between the first row of the parent print-style form's
' M_ZaiOutputStyle table and two pairs of radio buttons on one tree page. PageAfterSelect copies
' the row's codes into the buttons, and GetData, reached through PageSave from PageBeforeSelect,
' writes the checked buttons back as codes. Both directions read the same ResultData object from
' the parent form, so the page must be hosted in frmZaiFw2PrintStyleInput, or the cast throws and
' the error is shown through UIUtil.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

<ClassVersion("10.2.0")> _
Public Class frmZaiFw2BumonSankiHikakuSonnekiSettei
    Inherits TreePageBase2

#Region " 定数宣言 "

    ''' <summary>
    ''' Kimatu and Dougetu are codes for the ZenkiOutput column, and Uriage and Goukei are codes for
    ''' the Bunbo column; the pairs share the values "0" and "1", so each constant belongs only with
    ''' its own column.
    ''' </summary>
    Private Const Kimatu As String = "0"
    Private Const Dougetu As String = "1"
    Private Const Uriage As String = "0"
    Private Const Goukei As String = "1"

#End Region

#Region " コンストラクタ "

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region " プロテクテッド・フレンドメソッド "

    Protected Overrides Sub PageAfterSelect()
        Try
            Dim data As ZaiOutputStyleData

            data = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' An empty table leaves the buttons in their designer state, and only row 0 is ever
            ' read.
            If data.M_ZaiOutputStyle.Count <> 0 Then
                ' Codes that match no constant fall to the Else branches, which default
                ' differently: a stored "2" checks ZenkiOutput1, as if "1", but Bunbo0, as if "0".
                Dim m_ZaiOutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = data.M_ZaiOutputStyle.Item(0)

                'ラジオ部分
                If m_ZaiOutputStyleRow.BumonSankiHikakuSonnekiZenkiOutput.Equals(Kimatu) Then
                    optBumonSankiHikakuSonnekiZenkiOutput0.Checked = True
                Else
                    optBumonSankiHikakuSonnekiZenkiOutput1.Checked = True
                End If

                If m_ZaiOutputStyleRow.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Equals(Goukei) Then
                    optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Checked = True
                Else
                    optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Checked = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' PageSave's result decides whether the page may be left; if an exception is caught,
            ' the function ends without a Return and so yields False.
            If PageSave() = True Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Private Sub btnAffirmation_Click(sender As System.Object, e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page, confirming closes the whole print-style input form instead of
            ' moving on.
            If Me.IsLastPage Then
                Dim parent As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
                parent.Close()
            Else
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Saving only copies the radio states into the shared row through GetData; nothing is stored
    ''' elsewhere here.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        If GetData() = True Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region " フレンドメソッド "

    Friend Function GetData() As Boolean
        Try
            Dim data As ZaiOutputStyleData
            Dim m_ZaiOutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

            data = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' With no row, nothing is written back, matching PageAfterSelect.
            If data.M_ZaiOutputStyle.Count <> 0 Then
                m_ZaiOutputStyleRow = data.M_ZaiOutputStyle.Item(0)

                ' Only option 0 maps to Kimatu and only option 1 below maps to Goukei, so a pair
                ' with no button checked stores Dougetu and Uriage.
                If optBumonSankiHikakuSonnekiZenkiOutput0.Checked Then
                    m_ZaiOutputStyleRow.BumonSankiHikakuSonnekiZenkiOutput = Kimatu
                Else
                    m_ZaiOutputStyleRow.BumonSankiHikakuSonnekiZenkiOutput = Dougetu
                End If

                If optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Checked Then
                    m_ZaiOutputStyleRow.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo = Goukei
                Else
                    m_ZaiOutputStyleRow.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo = Uriage
                End If
            End If

            Return False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

End Class
