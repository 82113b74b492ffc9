' Shared helpers for the consumption-tax screens: looking up and showing messages through the
' framework message gateway, fitting numbers into a numeric editor's range, and checks based on
' dates from the month table. SetValue passes numeric values through CutDecimal, which on overflow
' shows an error and trims digits with CutString. Both CheckDai6Shu overloads reduce their dataset
' to a yes/no flag and hand it to CheckDai6Shu_main. CheckDai6Shu_main and
' GetShohizeiShinkokushoYoshiki both find the period row in CZaiTsukisuData by month and KiKbn and
' compare its dates with fixed cutoffs.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

<ClassVersionAttribute("11.1.1")> _
Public Class ZaiShzUICommon
    ''####################################################################################################
    ''#
    ''#  定数定義
    ''#
    ''####################################################################################################
    ''' <summary>例外時表示文言用コンスタント</summary>
    ''' <remarks></remarks>
    Public NotInheritable Class ExceptionMessage
        Public Const FormLoad As String = "画面をロードする時の処理でエラーが発生しました。"
        Public Const FormClose As String = "画面を閉じる時の処理でエラーが発生しました。"
        Public Const ButtonClick As String = "ボタン押下時の処理でエラーが発生しました。"
        Public Const FunctionKeyClick As String = "ファンクションキー押下時の処理でエラーが発生しました。"
        Public Const Other As String = "画面の処理でエラーが発生しました。"
    End Class

    ''' <summary>
    ''' The private constructor prevents creating instances; every helper is Shared.
    ''' </summary>
    Private Sub New()

    End Sub
    ''' <summary>エラーメッセージ取得・表示</summary>
    ''' <param name="form">画面									</param>
    ''' <param name="MessageID">メッセージID					</param>
    ''' <remarks></remarks>
    Public Shared Function ShowErrorMessage(ByVal form As FormBase, ByVal MessageID As String) As System.Windows.Forms.DialogResult

        ' If the gateway returns Nothing, a fallback message containing the ID is shown instead of
        ' the stored text.
        Dim objOneMessage As MessageInfoData = GetErrorMessage(form, MessageID)
        If (IsNothing(objOneMessage)) Then
            Return UIUtil.ShowErrorMessage("メッセージID：" & MessageID & "が取得出来ません。")
        End If
        Return UIUtil.ShowErrorMessage(objOneMessage.MessageContents())
    End Function

    ''' <summary>メッセージ情報取得</summary>
    ''' <param name="form">画面									</param>
    ''' <param name="MessageID">メッセージID					</param>
    ''' <param name="messageParam1">メッセージパラメータ1		</param>
    ''' <param name="messageStr1">メッセージ文字列1			</param>
    ''' <remarks></remarks>
    Public Shared Function GetErrorMessage(ByVal form As FormBase, ByVal MessageID As String, Optional ByVal messageParam1 As String = "", Optional ByVal messageStr1 As String = "") As MessageInfoData

        Dim gw As New FwkMessageInfoLogicGW
        Dim objOneMessage As MessageInfoData
        ' A new gateway is created on each call and receives the form's UserContext plus the
        ' optional parameter and string; the four remaining arguments are always empty.
        objOneMessage = gw.GetMessageInfo(form.UserContext, MessageID, messageParam1, messageStr1, "", "", "", "")
        Return objOneMessage

    End Function

    ''' <summary>
    ''' 桁溢れエラーを避けながら値を入力します
    ''' </summary>
    ''' <param name="ctrl"></param>
    ''' <param name="val">値</param>
    ''' <remarks></remarks>
    Public Shared Sub SetValue(ByRef ctrl As JalnorexNumericEditor, ByVal val As Object)
        ' Only numeric input is range-checked; anything else is assigned to the editor unchanged.
        If IsNumeric(val) Then
            ctrl.Value = CutDecimal(NullReplace.NDec(val), ctrl.MaxValue, ctrl.MinValue)
        Else
            ctrl.Value = val
        End If
    End Sub

    ''' <summary>
    ''' 桁溢れエラーを避けながら値を入力します
    ''' </summary>
    ''' <param name="val"></param>
    ''' <param name="maxValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function CutDecimal(ByVal val As Decimal, ByVal maxValue As Decimal, ByVal minValue As Decimal) As Decimal
        ' Values between minValue and maxValue are returned unchanged; otherwise an error is shown
        ' and digits are trimmed to the bound's width, so 12345 against a maximum of 999 becomes
        ' 345, and 12345.678 against 999.99 becomes 345.67.
        If val > maxValue Then
            UIUtil.ShowErrorMessage("オーバーフローが発生しました。")
            Return CDec(CutString(val.ToString, maxValue.ToString))
        ElseIf val < minValue Then
            UIUtil.ShowErrorMessage("オーバーフローが発生しました。")
            ' val.ToString keeps its minus sign at the front, so keeping only the trailing digits
            ' drops the sign and the negation puts it back: -12345 against a minimum of -999
            ' becomes -345. A minimum of zero or more is returned as is.
            If minValue < 0 Then
                Return -CDec(CutString(val.ToString, (-minValue).ToString))
            Else
                Return minValue
            End If
        Else
            Return val
        End If
    End Function

    ''' <summary>
    ''' 桁溢れエラーを避けながら値を切ります
    ''' </summary>
    ''' <param name="valStr"></param>
    ''' <param name="maxStr">フォーマット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CutString(ByVal valStr As String, ByVal maxStr As String) As String
        ' The parts before and after the point are trimmed separately: the integer part keeps its
        ' last digits and the fraction keeps its first digits.
        If maxStr.IndexOf(".") <> -1 Then
            '＜＜手書き＞＞
            Dim maxStrSplited() As String = maxStr.Split(".")
            Dim valStrSplited() As String = valStr.Split(".")
            Dim buffer As New System.Text.StringBuilder

            '一度、3つの配列にコピー
            ReDim Preserve maxStrSplited(2)
            ReDim Preserve valStrSplited(2)

            '前半部分
            ' - Nothing で無ければ
            ' - val側の桁数がフォーマットの桁数以上ならば、フォーマットの桁数だけ取り出す
            ' - 値をそのまま入れる
            If Not (IsNothing(valStrSplited(0))) AndAlso _
                    Not (IsNothing(maxStrSplited(0))) AndAlso _
                    valStrSplited(0).Length >= maxStrSplited(0).Length Then

                ' Keeps the rightmost digits, so "12345" against "999" gives "345"; a shorter
                ' integer part is copied whole.
                buffer.Append(valStrSplited(0).Substring(valStrSplited(0).Length - maxStrSplited(0).Length, maxStrSplited(0).Length))
            Else
                buffer.Append(valStrSplited(0))
            End If
            '中間(.)
            buffer.Append(".")

            '後半部分
            ' - Nothing で無ければ
            ' - val側の桁数がフォーマットの桁数以上ならば、フォーマットの桁数だけ取り出す
            ' - 値をそのまま入れる
            If Not (IsNothing(valStrSplited(1))) AndAlso _
                    Not (IsNothing(maxStrSplited(1))) AndAlso _
                    valStrSplited(1).Length >= maxStrSplited(1).Length Then
                ' Keeps the leading fraction digits, so "678" against "99" gives "67"; when valStr
                ' has no point, "0" is written and the result ends in ".0", as in "345.0".
                buffer.Append(valStrSplited(1).Substring(0, maxStrSplited(1).Length))
            ElseIf Not IsNothing(valStrSplited(1)) Then
                buffer.Append(valStrSplited(1))
            Else
                buffer.Append("0")
            End If
            '<<ここまで>>

            Return buffer.ToString()
        Else
            ' Without a decimal point in maxStr, the last Len(maxStr) characters of valStr's
            ' integer part are kept: "12345" against "999" gives "345".
            Dim intStr As String = valStr.Split("."c)(0)
            Return Mid(intStr, Len(intStr) - Len(maxStr) + 1, Len(maxStr))
        End If
    End Function

    ''' <summary>指定された四半期、旧第6種　True=存在あり／False=なし</summary>
    ''' <param name="fromMonth"></param>
    ''' <param name="kiKbn"></param>
    ''' <param name="komonsakiData"></param>
    ''' <param name="tsukisuData"></param>
    ''' <param name="shohizeiDenpyoKeKKaInfoData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function CheckDai6Shu(ByVal fromMonth As Integer, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal komonsakiData As CmmKomonsakiInfoData, ByVal tsukisuData As CZaiTsukisuData, ByVal shohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As Boolean
        ' Counts rows whose KazeiKbn is 16 or 26; one or more such rows sets the flag passed on.
        Return CheckDai6Shu_main(fromMonth, _
            kiKbn, _
            komonsakiData, _
            tsukisuData, _
            NullReplace.NInt(shohizeiDenpyoKeKKaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("COUNT(KazeiKbn)", "KazeiKbn IN (16,26)")) > 0)
    End Function

    ''' <summary>指定された四半期、旧第6種　True=存在あり／False=なし</summary>
    ''' <param name="fromMonth"></param>
    ''' <param name="kiKbn"></param>
    ''' <param name="komonsakiData"></param>
    ''' <param name="tsukisuData"></param>
    ''' <param name="shohizeiUchiwake"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function CheckDai6Shu(ByVal fromMonth As Integer, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal komonsakiData As CmmKomonsakiInfoData, ByVal tsukisuData As CZaiTsukisuData, ByVal shohizeiUchiwake As CZaiShohizeiUchiwakeShukeiInfoData) As Boolean
        Return CheckDai6Shu_main(fromMonth, _
            kiKbn, _
            komonsakiData, _
            tsukisuData, _
            NullReplace.NInt(shohizeiUchiwake.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("COUNT(KazeiKbn)", "KazeiKbn IN (16,26)")) > 0)
    End Function


    Private Shared Function CheckDai6Shu_main(ByVal fromMonth As Integer, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal komonsakiData As CmmKomonsakiInfoData, ByVal tsukisuData As CZaiTsukisuData, ByVal isDai6shuDataUmu As Boolean) As Boolean
        'lnkC001と同じ考え方
        ' 四半期開始日付=2015/4/1より以前 かつ 事業分類区分＝False かつ 事業区分6=True
        ' 四半期開始日付=2015/4/1より以前 かつ 事業分類区分＝True かつ 第6種売上が計上
        Dim fromMonthDate As Date
        ' The check applies only when client data exists and the KazeiKbn of its first row is "1";
        ' in every other case the result is False.
        If komonsakiData IsNot Nothing _
          AndAlso komonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn = "1" Then
            ' The period start comes from the first month-table row that matches fromMonth and
            ' kiKbn; a missing row or an empty client table raises an exception.
            fromMonthDate = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1}", fromMonth, CType(kiKbn, String))), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanFrom
            If fromMonthDate < #4/1/2015# Then
                ' AndAlso binds tighter than OrElse, so this reads as (not JigyobunruiKbn and
                ' JigyoKbn6) or (JigyobunruiKbn and the caller's flag).
                If komonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False AndAlso komonsakiData.M_CmmKomonsakiInfo(0).JigyoKbn6 = True _
                OrElse komonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True AndAlso isDai6shuDataUmu Then
                    Return True
                End If
            End If
        End If

        Return False
    End Function

    ''' <summary>指定された四半期、課税開始日付より消費税申告書の様式を取得します。</summary>
    ''' <param name="fromMonth">四半期開始月</param>
    ''' <param name="toMonth">四半期終了月</param>
    ''' <param name="kiKbn">期区分 [データクラス]列挙型</param>
    ''' <param name="tsukisuData">月数テーブル情報</param>
    ''' <returns>何様式であるか</returns>
    ''' <remarks></remarks>
    Public Shared Function GetShohizeiShinkokushoYoshiki(ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal tsukisuData As CZaiTsukisuData) As ZaiShConst.ShinkokushoYoshikiKbn
        ' Both ends are looked up in the month table; toMonth gives the end date, and fromMonth
        ' gives only the start date used in the final branch.
        Dim fromMonthDate As Date = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1}", fromMonth, CType(kiKbn, String))), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanFrom
        Dim toMonthDate As Date = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1}", toMonth, CType(kiKbn, String))), CZaiTsukisuData.C_ZaiTsukisuRow())(0).KikanTo

        ' Cutoffs are tested from newest to oldest, so the first one the period end reaches wins;
        ' a period ending on or after the newest cutoff gets the 6th form whatever its start.
        If #10/1/2023# <= toMonthDate Then
            Return ZaiShConst.ShinkokushoYoshikiKbn.Shinkokusho_6TH_YOSHIKI
        ElseIf #4/1/2020# <= toMonthDate Then
            Return ZaiShConst.ShinkokushoYoshikiKbn.Shinkokusho_5TH_YOSHIKI
        ElseIf #10/1/2019# <= toMonthDate Then
            Return ZaiShConst.ShinkokushoYoshikiKbn.Shinkokusho_4TH_YOSHIKI
        ElseIf toMonthDate >= #10/1/2015# Then
            Return ZaiShConst.ShinkokushoYoshikiKbn.Shinkokusho_3RD_YOSHIKI
        Else
            ' Only periods that end before the earliest end-date cutoff reach this point, and they
            ' are sorted by their start date instead.
            Select Case fromMonthDate
                Case Is < #4/1/2014#
                    Return ZaiShConst.ShinkokushoYoshikiKbn.Shinkokusho_OLD_YOSHIKI
                Case Is < #4/1/2015#
                    Return ZaiShConst.ShinkokushoYoshikiKbn.Shinkokusho_1ST_YOSHIKI
                Case Else
                    Return ZaiShConst.ShinkokushoYoshikiKbn.Shinkokusho_2ND_YOSHIKI
            End Select
        End If
    End Function

End Class
