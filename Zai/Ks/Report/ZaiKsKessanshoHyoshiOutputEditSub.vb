' Fills in the cover page of a financial statement report from the customization data the report
' is given. ReportStart stores that data in m_CustomInfo and sets up text justification once.
' DataInitialize then picks the title and the frame labels, fills one of the two field sets
' (2-suffixed or not) and blanks the other, and sets the office name. Detail.Format justifies the
' title and, for design values other than "0" and "1", loads a logo picture whose file name is
' built from that value. The handlers depend on ReportStart having run first, since the others
' read m_CustomInfo without a null check.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ZaiKsKessanshoHyoshiOutputEditSub
    Inherits ZaiFwAREditBase
#Region "定数定義"
    ''' <summary>事業年度（自）の接頭辞</summary>
    ''' <remarks></remarks>
    Private Const Ji As String = "自 "
    ''' <summary>事業年度（至）の接頭辞</summary>
    ''' <remarks></remarks>
    Private Const Itaru As String = "至 "
    ''' <summary>ロゴ画像ファイル名の接頭辞</summary>
    ''' <remarks></remarks>
    Private Const PictureName As String = "KsHyoshiP"
    ''' <summary>
    ''' Joined after PictureName and the design value, so a design value of "2" gives the file name
    ''' "KsHyoshiP2.JPG".
    ''' </summary>
    Private Const Extension As String = ".JPG"

    ''' <summary>決算区分　本決算</summary>
    Private Const Kessan As Integer = 0
    ''' <summary>決算区分　中間決算(２半期)</summary>
    Private Const ChukanKessan As Integer = 1
    ''' <summary>決算区分　四半期決算(４半期)</summary>
    Private Const ShihankiKessan As Integer = 2
    ''' <summary>四半期決算区分　第１四半期</summary>
    Private Const ShihankiFirst As Integer = 0
    ''' <summary>四半期決算区分　第２四半期</summary>
    Private Const ShihankiSecond As Integer = 1
    ''' <summary>四半期決算区分　第３四半期</summary>
    Private Const ShihankiThird As Integer = 2
    ''' <summary>四半期決算区分　第４四半期</summary>
    Private Const ShihankiFourth As Integer = 3
#End Region
#Region "構造体宣言"
#End Region
#Region "ワーク変数"
    ''' <summary>
    ''' Nothing until ReportStart assigns it. DataInitialize and Detail_Format both read it directly
    ''' and throw if it is still Nothing.
    ''' </summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData
#End Region
#Region "Editイベント"
    ''' <summary>
    ''' Casts the report's customization object into m_CustomInfo and sets up title justification
    ''' the first time the report starts.
    ''' </summary>
    Private Sub ZaiKsKessanshoHyoshiOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As EventArgs) _
        Handles MyBase.ReportStart
        Try
            ' ReportStart runs before DataInitialize and Detail.Format, which both read
            ' m_CustomInfo. A Customize object of another type fails this cast.
            m_CustomInfo = CType(OutputInfo.Customize, ZaiKsKessanshoResultData)
            ' The guard sets justification up only on the first start, so a report started
            ' again keeps the existing settings.
            If JustifyFieldCount = 0 Then
                JustifyFieldCount = 1
                'ここの数字は該当の FixedText が間に入る数字ではなく、(文字サイズに対する)１行あたりの文字数です
                JustifyLength = 24
                JustifyFieldInit(Detail)
            End If
        Catch ex As Exception
            ' Throw with no argument rethrows the same exception with its stack trace kept, so the
            ' Catch adds no handling of its own.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the title column by three inputs: the comparative flag, the settlement kind and, for
    ''' quarterly settlements, the quarter. It then sets frame visibility, the period and address
    ''' fields, and the office name from the first master and output style rows.
    ''' </summary>
    Private Sub ZaiKsKessanshoHyoshiOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) _
        Handles MyBase.DataInitialize

        Try
            '表示設定権限フラグ等初期化
            If m_CustomInfo.HikakuKessanshoKbn = False Then
                '通常のタイトル
                Select Case m_CustomInfo.KessanshoShiji.KessanKbn
                    ' A KessanKbn or ShihankiKbn outside the listed constants matches no Case, and
                    ' Title keeps the value it already had. For example, KessanKbn 2 with
                    ' ShihankiKbn 1 selects HyodaiShihanki2.
                    Case Kessan
                        ' Each read of M_ZaiKessansho(0) and M_ZaiOutputStyle(0) needs at
                        ' least one row in the table.
                        Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiKessan
                    Case ChukanKessan
                        Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiChukan
                    Case ShihankiKessan

                        Select Case m_CustomInfo.KessanshoShiji.ShihankiKbn
                            Case ShihankiFirst
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki1
                            Case ShihankiSecond
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki2
                            Case ShihankiThird
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki3
                            Case ShihankiFourth
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki4
                        End Select

                End Select
            Else
                '比較タイトル
                'マスタ設定（財務諸表の設定（表示処理））
                Select Case m_CustomInfo.KessanshoShiji.KessanKbn
                    ' Mirrors the normal branch but reads the Hikaku columns, e.g. KessanKbn 1
                    ' selects HyodaiHikakuChukan.
                    Case Kessan
                        Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuKessan
                    Case ChukanKessan
                        Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuChukan
                    Case ShihankiKessan

                        Select Case m_CustomInfo.KessanshoShiji.ShihankiKbn
                            Case ShihankiFirst
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki1
                            Case ShihankiSecond
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki2
                            Case ShihankiThird
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki3
                            Case ShihankiFourth
                                Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki4
                        End Select

                End Select
            End If


            'ユーザカスタマイズの設定（出力形式）
            '罫線有無で表示要素切り替え
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanshoHyoshiDesignKbn.Equals("0") = True Then
                ' Design "0" is the only value that shows the four outer frame labels.
                lblWaku1.Visible = True
                lblWaku2.Visible = True
                lblWaku3.Visible = True
                lblWaku4.Visible = True
            Else
                lblWaku1.Visible = False
                lblWaku2.Visible = False
                lblWaku3.Visible = False
                lblWaku4.Visible = False
            End If

            ' Design "1" is the only value that shows the inner frame labels. Any value other than
            ' "0" and "1" hides both frame sets, which is also the case where Detail_Format loads
            ' a logo.
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanshoHyoshiDesignKbn.Equals("1") = True Then
                lblUchiwaku1.Visible = True
                lblUchiwaku2.Visible = True
                lblUchiwaku3.Visible = True
                lblUchiwaku4.Visible = True
            Else
                lblUchiwaku1.Visible = False
                lblUchiwaku2.Visible = False
                lblUchiwaku3.Visible = False
                lblUchiwaku4.Visible = False
            End If

            '決算書表紙情報
            '決算書表紙（縦）用テキストボックス表示設定
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanshoHyoshiDesignKbn.Equals("1") <> True Then
                'レイアウト（横）は表示
                '起数
                Kisu1.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiKisu

                ' The 起数 label is shown together with the count. Both year fields get their prefix
                ' joined to ChangeGannen's output, e.g. FromNendo "令和 1年4月1日" gives "自 令和元年4月1日".
                lblKi1.Visible = True

                '事業年度（自）
                FromJigyoNendo1.Value = Ji & ChangeGannen(m_CustomInfo.FromNendo)

                '事業年度（至）
                ToJigyoNendo1.Value = Itaru & ChangeGannen(m_CustomInfo.ToNendo)

                'マスタ設定（会計事務所情報設定）
                AddressU1.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiAddress1
                AddressD1.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiAddress2
                KomonsakiName1.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

                '起数非表示
                Kisu2.Value = String.Empty

                'レイアウト（縦）は非表示
                lblKi2.Visible = False
                ' The 2-suffixed fields are blanked rather than hidden, so only the first set
                ' prints text in this branch.
                FromJigyoNendo2.Value = String.Empty
                ToJigyoNendo2.Value = String.Empty

                AddressU2.Value = String.Empty
                AddressD2.Value = String.Empty
                KomonsakiName2.Value = String.Empty
            Else
                '起数非表示
                Kisu1.Value = String.Empty

                ' Mirror of the other branch: the unsuffixed set is blanked and its label hidden,
                ' because design "1" prints only the 2-suffixed set.
                lblKi1.Visible = False
                FromJigyoNendo1.Value = String.Empty
                ToJigyoNendo1.Value = String.Empty

                AddressU1.Value = String.Empty
                AddressD1.Value = String.Empty
                KomonsakiName1.Value = String.Empty


                '★起数
                Kisu2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiKisu

                ' Same values as the unsuffixed set, including the ChangeGannen conversion of both
                ' years, written to the 2-suffixed fields.
                lblKi2.Visible = True

                '事業年度（自）
                FromJigyoNendo2.Value = Ji & ChangeGannen(m_CustomInfo.FromNendo)

                '事業年度（至）
                ToJigyoNendo2.Value = Itaru & ChangeGannen(m_CustomInfo.ToNendo)

                'マスタ設定（会計事務所情報設定）
                AddressU2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiAddress1
                AddressD2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiAddress2
                KomonsakiName2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

            End If

            '会計事務所
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanKaikeiJimushoHyoshiNameKbn = True Then
                ' The office name comes from m_CustomInfo.JimushoName, not from the master row.
                ' When the output style flag is False the field is set to an empty string.
                JimushoName.Value = m_CustomInfo.JimushoName
            Else
                JimushoName.Value = String.Empty
            End If
        Catch ex As Exception
            ' Rethrows unchanged, as in ReportStart.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the data is initialized. It applies the base detail formatting, justifies the
    ''' title and, for logo designs, sets the picture.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Try
            MyBase.DetailFormat(sender, e)
            ' The title is justified on every Detail format, after the base formatting, using
            ' the 24 characters per line set in ReportStart.
            JustifyFull(Title, True, 5.0F, 0.0F, 0.0F)

            'ロゴマークのため、画像挿入
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanshoHyoshiDesignKbn.Equals("0") <> True AndAlso _
               m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanshoHyoshiDesignKbn.Equals("1") <> True Then

                ' Only reached for design values other than "0" and "1". The file name is appended
                ' with no separator, so the returned directory path must already end in one.
                Dim LogoPass As String = PathInfo.GetCrfFilePath(False,
                                                                 UserContext.SubSystemID,
                                                                 UserContext.SubSystemVersion,
                                                                 True)

                '画像ファイル名　"KsHyoshiP" + 画像パターンKbn + ".JPG"
                Dim LogoFileName As String = (PictureName + m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanshoHyoshiDesignKbn + Extension)

                'ファイル名追加
                LogoPass = LogoPass + LogoFileName

                ' In cloud mode the server path is replaced by the path FileDownload returns,
                ' and LoadImage reads that one.
                If AccessController.Instance.isCloud() Then
                    'クラウド SVRパスの変換が必要
                    Dim util As New CloudUtil
                    LogoPass = util.FileDownload(LogoPass)
                End If

                ' Option Strict requires the explicit cast. A LoadImage result that is not a
                ' System.Drawing.Image throws InvalidCastException, which the Catch rethrows.
                Picture.Image = CType(LoadImage(LogoPass), System.Drawing.Image)

            End If


        Catch ex As Exception
            ' Rethrows unchanged, so a missing or unreadable logo file stops the report.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 1年を元年に変換
    ''' </summary>
    ''' <param name="text">変換対象</param>
    ''' <returns>変換後文字列</returns>
    ''' <remarks>障害対応 2022/03/09 障害対応表No153</remarks>
    Private Function ChangeGannen(ByVal text As String) As String
        ' The leading space keeps " 11年" or " 21年" from matching, so only a lone year 1
        ' changes, e.g. "平成 1年" becomes "平成元年". Every occurrence in the string is replaced,
        ' and a Nothing argument throws.
        text = text.Replace(" 1年", "元年")
        Return text
    End Function
#End Region

End Class
