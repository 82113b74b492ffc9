' Loads, shows and saves which return-form revision and related consumption-tax options apply,
' treating row 0 of table T_ShzBase in ShzBaseData as the single record being edited. GetDBData
' fills ShzBaseData through a business-logic object created by reflection from a version-named
' gateway DLL. It also reads the client's KazeiKubun and copies T_ShzBase into BackupShzBaseData
' as the as-loaded snapshot. ShowData combines that row with the client's fiscal-year span to
' choose which revisions the combo shows, which one is selected and how each radio button starts.
' SaveDBData writes the row back, then ConvertData passes every before/after pair to a conversion
' object, so GetDBData must run first.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiShVR051YoshikiSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>データベースから情報を取得します</summary>
    Private Sub GetDBData()
        'ビジネスロジックオブジェクトを生成
        Dim businessLogic = CreateInstanceShzYoshikiSelectBusinessLogic()

        '基本データ取得
        ShzBaseData = CType(Framework.Library.InstanceUtil.ExcuteInstanceMethod(businessLogic, "GetBaseData", {ShzUserContext}), DataSet)
        businessLogic = Nothing

        Dim komonsakiInfo As CmmKomonsakiInfoData
        Dim cmmKomonsakiInfoGw As New ZaiFwKomonsakiInfoLogicGW
        komonsakiInfo = cmmKomonsakiInfoGw.GetKomonsakiInfoData(Me.UserContext)
        ' Only the first row's KazeiKbn is kept, so the query must return at least one row;
        ' KazeiKubun later picks the simplified-versus-general branches in ShowData and is passed
        ' to the conversion object.
        KazeiKubun = komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
        komonsakiInfo = Nothing

        '前期／前々期データ取得
        Dim zenzenkiGW As New ZaiShZenkiZenzenkiInputBusinessLogicGW
        ZenkiZenzenkiData = zenzenkiGW.GetData(Me.UserContext)

        ' Merge copies the rows into a new DataSet, so later edits to ShzBaseData leave this
        ' snapshot unchanged and ConvertData can compare old values against new ones.
        BackupShzBaseData = New DataSet
        BackupShzBaseData.Merge(ShzBaseData.Tables("T_ShzBase"))
    End Sub

    ''' <summary>データベースに情報を保存します</summary>
    Private Sub SaveDBData()
        'ビジネスロジックオブジェクトを生成
        Dim businessLogic = CreateInstanceShzYoshikiSelectBusinessLogic()

        '基本データ設定
        Framework.Library.InstanceUtil.ExcuteInstanceMethod(businessLogic, "SetBaseData", {ShzUserContext, ShzBaseData})
        businessLogic = Nothing

        ' Conversion runs only after SetBaseData has written the edited row, and it compares
        ' against BackupShzBaseData; this method does not refresh that snapshot.
        ConvertData()
    End Sub

    ''' <summary>出力対象の表示形式に転換</summary>
    Private Sub ConvertData()
        Dim Row As DataRow
        Dim Row2 As DataRow
        Dim bkupShinkokushoYoshikiKbn As String
        Dim bkupFuhyoYoshikiKbn As String
        Dim bkupTokuKazeiShiireKbn As String
        Dim bkupKeigenTokurei5_1Kbn As Boolean
        Dim bkupKeigenTokurei5_2Kbn As Boolean
        Dim bkupKeigenTokurei5_3Kbn As Boolean
        Dim bkupNiwaritokureiKbn As Boolean

        ' Only row 0 of each table is compared, so both the snapshot and the current table must
        ' hold at least one row.
        Row2 = BackupShzBaseData.Tables("T_ShzBase").Rows(0)
        bkupShinkokushoYoshikiKbn = Framework.Library.NullReplace.NStr(Row2("ShinkokushoYoshikiKbn"))
        bkupFuhyoYoshikiKbn = Framework.Library.NullReplace.NStr(Row2("FuhyoYoshikiKbn"))
        ' This boolean column is passed on as the string "1" (True) or "0" (False), while the
        ' other flags go as Boolean.
        bkupTokuKazeiShiireKbn = If(Framework.Library.NullReplace.NBool(Row2("TokuKazeiShiireKbn")), "1", "0")
        bkupKeigenTokurei5_1Kbn = Framework.Library.NullReplace.NBool(Row2("KeigenTokurei5_1Kbn"))
        bkupKeigenTokurei5_2Kbn = Framework.Library.NullReplace.NBool(Row2("KeigenTokurei5_2Kbn"))
        bkupKeigenTokurei5_3Kbn = Framework.Library.NullReplace.NBool(Row2("KeigenTokurei5_3Kbn"))
        bkupNiwaritokureiKbn = Framework.Library.NullReplace.NBool(Row2("NiwaritokureiKbn"))

        ' Current values are read in the same order as the snapshot values, so each pair lines up
        ' as old then new in the argument array given to the method named by ShzConvertMethodName;
        ' reordering either side would pair the wrong values.
        Row = ShzBaseData.Tables("T_ShzBase").Rows(0)
        Dim newShinkokushoYoshikiKbn As String = Framework.Library.NullReplace.NStr(Row("ShinkokushoYoshikiKbn"))
        Dim newFuhyoYoshikiKbn As String = Framework.Library.NullReplace.NStr(Row("FuhyoYoshikiKbn"))
        Dim tokuKazeiShiireKbn As String = If(Framework.Library.NullReplace.NBool(Row("TokuKazeiShiireKbn")), "1", "0")
        Dim keigenTokurei5_1Kbn As Boolean = Framework.Library.NullReplace.NBool(Row("KeigenTokurei5_1Kbn"))
        Dim keigenTokurei5_2Kbn As Boolean = Framework.Library.NullReplace.NBool(Row("KeigenTokurei5_2Kbn"))
        Dim keigenTokurei5_3Kbn As Boolean = Framework.Library.NullReplace.NBool(Row("KeigenTokurei5_3Kbn"))
        Dim niwaritokureiKbn As Boolean = Framework.Library.NullReplace.NBool(Row("NiwaritokureiKbn"))

        'ビジネスロジックオブジェクトを生成
        Dim outputStyleConvertLogic = CreateInstanceShzOutputStyleConvertLogic()

        '対象様式へ転換する
        Framework.Library.InstanceUtil.ExcuteInstanceMethod(outputStyleConvertLogic, ShzConvertMethodName,
                                            {ShzUserContext, KazeiKubun, bkupShinkokushoYoshikiKbn, newShinkokushoYoshikiKbn, bkupFuhyoYoshikiKbn, newFuhyoYoshikiKbn, bkupTokuKazeiShiireKbn, tokuKazeiShiireKbn,
                                            bkupKeigenTokurei5_1Kbn, keigenTokurei5_1Kbn, bkupKeigenTokurei5_2Kbn, keigenTokurei5_2Kbn,
                                            bkupKeigenTokurei5_3Kbn, keigenTokurei5_3Kbn, bkupNiwaritokureiKbn, niwaritokureiKbn})

        Row2 = Nothing
        Row = Nothing
    End Sub

    ''' <summary>
    ''' 消費税集計表データ取得用インスタンスを生成します
    ''' </summary>
    Private Function CreateInstanceShzYoshikiSelectBusinessLogic() As Object
        ' The DLL name carries the version; for example, a SubSystemVersion of 3 gives
        ' "Shz.UI.ServiceGateway3.dll". The class is created with no constructor arguments, and
        ' its methods are reached only by name through ExcuteInstanceMethod.
        Dim dllPath As String = String.Format("Shz.UI.ServiceGateway{0}.dll", ShzUserContext.SubSystemVersion)
        Dim instance As Object = Framework.Library.InstanceUtil.CreateInstance(dllPath, ShzYoshikiSelectBusinessLogicClassName, New Object() {})

        Return instance
    End Function

    ''' <summary>
    ''' 出力形式転換用インスタンスを生成します
    ''' </summary>
    Private Function CreateInstanceShzOutputStyleConvertLogic() As Object
        ' Uses the same DLL name as the business-logic factory and differs only in the class name,
        ' so both objects come from the same version.
        Dim dllPath As String = String.Format("Shz.UI.ServiceGateway{0}.dll", ShzUserContext.SubSystemVersion)
        Dim instance As Object = Framework.Library.InstanceUtil.CreateInstance(dllPath, ShzOutputStyleConvertLogicClassName, New Object() {})

        Return instance
    End Function

    ''' <summary>画面を描画します</summary>
    Private Sub ShowData()
        Dim Row As DataRow
        Dim fromNendo As DateTime
        Dim toNendo As DateTime
        Dim selShinkokushoYoshikiKbn As String
        Dim selFuhyoYoshikiKbn As String
        Dim hasShohizeiDenpyo As Boolean

        ' All settings are read from row 0 up front. The date rules below may overwrite
        ' selShinkokushoYoshikiKbn and selFuhyoYoshikiKbn, but only the controls change here, not
        ' the row.
        Row = ShzBaseData.Tables("T_ShzBase").Rows(0)
        selShinkokushoYoshikiKbn = Framework.Library.NullReplace.NStr(Row("ShinkokushoYoshikiKbn"))
        selFuhyoYoshikiKbn = Framework.Library.NullReplace.NStr(Row("FuhyoYoshikiKbn"))
        Dim tokuKazeiShiireKbn As Boolean = Framework.Library.NullReplace.NBool(Row("TokuKazeiShiireKbn"))
        Dim kanpuYoshikiKbn As String = Framework.Library.NullReplace.NStr(Row("KanpuYoshikiKbn"))
        Dim keigenTokurei5_1Kbn As Boolean = Framework.Library.NullReplace.NBool(Row("KeigenTokurei5_1Kbn"))
        Dim keigenTokurei5_2Kbn As Boolean = Framework.Library.NullReplace.NBool(Row("KeigenTokurei5_2Kbn"))
        Dim keigenTokurei5_3Kbn As Boolean = Framework.Library.NullReplace.NBool(Row("KeigenTokurei5_3Kbn"))
        Dim niwaritokureiKbn As Boolean = Framework.Library.NullReplace.NBool(Row("NiwaritokureiKbn"))
        Row = Nothing

        ' Set by several date branches to force all three KeigenTokurei options to their 0 choice
        ' at the end, ignoring the stored flags.
        Dim force5_5Kbn As Boolean = False

        ' When slip results exist, several branches choose the code from the calculated period
        ' instead of from the stored selection, and the appendix option is derived from the slip
        ' data.
        hasShohizeiDenpyo = If(ShohizeiDenpyoKekkaInfo Is Nothing, False, True)

        ' Keys are the revision codes stored in ShinkokushoYoshikiKbn; each becomes a combo item
        ' whose Value is the key and whose text is the label.
        Dim shinkokuYoshikiList As New Dictionary(Of String, String) From
            {
                {"6", "令和5年10月改正様式"},
                {"5", "令和2年4月改正様式"},
                {"4", "令和元年10月改正様式"},
                {"3", "平成27年10月改正様式"},
                {"2", "平成27年4月改正様式"},
                {"1", "平成26年4月改正様式"},
                {"0", "平成9年4月改正様式"}
            }

        ' Clearing first keeps repeated calls from adding duplicate items.
        cboShinkokushoYoshikiKbn.Items.Clear()

        For Each key As String In shinkokuYoshikiList.Keys
            cboShinkokushoYoshikiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, shinkokuYoshikiList(key), String.Empty, key))
        Next

        ' keys starts with every code and ends as the set of codes to hide. So RemoveAll(x <> "n")
        ' leaves only n hidden, while Remove("n") leaves only n visible. A keys.Contains(sel) test
        ' asks whether the current code would be hidden.
        Dim keys As New List(Of String)
        keys.AddRange(shinkokuYoshikiList.Keys)

        ' Without slip results, fromNendo and toNendo keep the default Date value 0001-01-01,
        ' which then reaches toCalcDate and the later period checks.
        If hasShohizeiDenpyo = True Then
            '指定月の期間を取得
            Dim tsukisuGW As New ZaiFwTsukisuCalcLogicGW
            Dim ZaiTsukiData = tsukisuGW.GetTsukiInfo(Me.UserContext, 1)
            Dim TsukiRows As CZaiTsukisuData.C_ZaiTsukisuRow() = Nothing

            ' Month rows are filtered on Tsuki, KiKbn = 1 and YukoKbn; the start comes from
            ' FromCalcKikan's row and the end from ToCalcKikan's row. Each lookup reads index 0
            ' directly and so expects at least one match.
            TsukiRows = CType(ZaiTsukiData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1 AND YukoKbn = True", FromCalcKikan)), CZaiTsukisuData.C_ZaiTsukisuRow())
            fromNendo = TsukiRows(0).KikanFrom

            TsukiRows = CType(ZaiTsukiData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1 AND YukoKbn = True", ToCalcKikan)), CZaiTsukisuData.C_ZaiTsukisuRow())
            toNendo = TsukiRows(0).KikanTo

            TsukiRows = Nothing
            ZaiTsukiData = Nothing
        End If

        ' Stored in fromCalcDate/toCalcDate so the computed period outlives this method.
        fromCalcDate = fromNendo
        toCalcDate = toNendo

        ' 取り敢えず起動時に最新の帳票リストアップで更新する
        Dim convert2023 As Date = New Date(2023, 10, 1)
        ' This is a string comparison, so any single-digit code below "6", or an empty code,
        ' counts as older. Example: stored "5" with toCalcDate 2024-03-31 becomes "6"; without
        ' slip results toCalcDate is 0001-01-01 and nothing changes.
        If ShzBaseData IsNot Nothing AndAlso selShinkokushoYoshikiKbn < "6" Then
            If convert2023 <= toCalcDate Then
                selShinkokushoYoshikiKbn = "6"
            End If
        End If

        ' The client's whole fiscal year picks the branch, and the slip period (fromNendo/toNendo)
        ' only refines the choice inside a branch. Branches are tested in order and the first
        ' match wins.
        Dim BaseDataFromNendo As Date = UserContext.Komonsaki.FromJigyoNendo
        Dim BaseDataToNendo As Date = UserContext.Komonsaki.ToJigyoNendo
        ' Year ended by 2014-03-31: only "0" stays visible, the appendix is set to "1", and any
        ' other stored code becomes "0".
        If BaseDataToNendo <= DateValue("2014/03/31") Then
            keys.Remove("0")
            selFuhyoYoshikiKbn = "1"
            If keys.Contains(selShinkokushoYoshikiKbn) = True Then selShinkokushoYoshikiKbn = "0"

        ElseIf BaseDataFromNendo <= DateValue("2014/03/31") AndAlso DateValue("2014/04/01") <= BaseDataToNendo Then
            ' Year spanning 2014-04-01: only "0" is hidden. With slip results, the slip end date
            ' picks "0" or "1"; without them, a stored "0" becomes "1" with appendix "1".
            keys.RemoveAll(Function(x) x <> "0")
            If hasShohizeiDenpyo Then
                If toNendo <= DateValue("2014/03/31") Then
                    selShinkokushoYoshikiKbn = "0"
                ElseIf DateValue("2014/04/01") <= toNendo Then
                    selShinkokushoYoshikiKbn = "1"
                End If
            Else
                If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                    selShinkokushoYoshikiKbn = "1"
                    selFuhyoYoshikiKbn = "1"
                End If
            End If

        ElseIf DateValue("2014/04/01") <= BaseDataFromNendo AndAlso BaseDataToNendo <= DateValue("2015/03/31") Then
            ' Year inside 2014-04-01 to 2015-03-31: only "1" is visible, and any other stored code
            ' becomes "1".
            keys.Remove("1")
            If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                selShinkokushoYoshikiKbn = "1"
                selFuhyoYoshikiKbn = "1"
            End If

            '消費税軽減５ ②申告様式補正処理
        ElseIf BaseDataFromNendo <= DateValue("2019/09/30") AndAlso DateValue("2019/10/01") <= BaseDataToNendo AndAlso BaseDataToNendo <= DateValue("2020/03/31") Then
            ' Year starting by 2019-09-30 and ending from 2019-10-01 to 2020-03-31: only "4" is
            ' hidden. Without slip results, a stored "4" is kept with appendix "1" and forced
            ' options; with them, the slip end picks the code.
            keys.RemoveAll(Function(x) x <> "4")
            If hasShohizeiDenpyo = False Then
                If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                    selShinkokushoYoshikiKbn = "4"
                    force5_5Kbn = True
                    selFuhyoYoshikiKbn = "1"
                End If
            Else
                ' A slip period ending before 2019-10-01 gets "3" with forced options, and the
                ' appendix keeps its stored value.
                If DateValue("2019/10/01") <= toNendo Then     '１月計算の場合 開始日=2019/09/01 終了日=2019/09/30
                    selShinkokushoYoshikiKbn = "4"
                    selFuhyoYoshikiKbn = "1"
                Else
                    selShinkokushoYoshikiKbn = "3"
                    force5_5Kbn = True
                End If
            End If


        ElseIf BaseDataFromNendo <= DateValue("2019/09/30") AndAlso DateValue("2020/04/01") <= BaseDataToNendo Then
            ' Year starting by 2019-09-30 and ending on or after 2020-04-01: only "5" is hidden,
            ' and a stored "5" gets appendix "1" and forced options.
            keys.RemoveAll(Function(x) x <> "5")
            If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                selShinkokushoYoshikiKbn = "5"
                selFuhyoYoshikiKbn = "1"
                force5_5Kbn = True
            End If

        ElseIf DateValue("2019/10/01") <= BaseDataFromNendo Then
            ' Year starting on or after 2019-10-01: the end date picks bands that step through
            ' "4", "5" and "6". Example: a year from 2023-04-01 to 2024-03-31 lands in the
            ' 2023-10-01 to 2024-09-30 band, leaving "5" and "6" visible, so a stored "4" becomes
            ' "6".
            If DateValue("2019/10/01") <= BaseDataToNendo AndAlso BaseDataToNendo <= DateValue("2020/03/31") Then
                keys.Remove("4")
                selShinkokushoYoshikiKbn = "4"
                selFuhyoYoshikiKbn = "1"

            ElseIf DateValue("2020/04/01") <= BaseDataToNendo AndAlso BaseDataToNendo <= DateValue("2022/03/31") Then
                ' Same shape as the earlier branch for years ending on or after 2020-04-01: only
                ' "5" is hidden.
                keys.RemoveAll(Function(x) x <> "5")
                If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                    selShinkokushoYoshikiKbn = "5"
                    selFuhyoYoshikiKbn = "1"
                    force5_5Kbn = True
                End If

            ElseIf DateValue("2022/04/01") <= BaseDataToNendo AndAlso BaseDataToNendo <= DateValue("2023/09/30") Then
                ' Only "5" stays visible, and any other code becomes "5" with forced options.
                keys.Remove("5")
                If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                    selShinkokushoYoshikiKbn = "5"
                    selFuhyoYoshikiKbn = "1"
                    force5_5Kbn = True
                End If

            ElseIf DateValue("2023/10/01") <= BaseDataToNendo AndAlso BaseDataToNendo <= DateValue("2024/09/30") Then
                keys.Remove("6")
                keys.Remove("5")
                If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                    selShinkokushoYoshikiKbn = "6"
                    selFuhyoYoshikiKbn = "1"
                    force5_5Kbn = True
                End If

            ElseIf DateValue("2024/10/01") <= BaseDataToNendo Then
                ' Only "6" stays visible, and any other code becomes "6".
                keys.Remove("6")
                If keys.Contains(selShinkokushoYoshikiKbn) = True Then
                    selShinkokushoYoshikiKbn = "6"
                    selFuhyoYoshikiKbn = "1"
                    force5_5Kbn = True
                End If
            End If

        Else
            ' Covers years not matched above; with date-only values, these start from 2014-04-01
            ' and end between 2015-04-01 and 2019-09-30. covertShinkokushoYoshikiKbn gathers the
            ' replacement code, which is applied at the end only when the current code would be
            ' hidden.
            Dim covertShinkokushoYoshikiKbn As String = selShinkokushoYoshikiKbn

            '消費税軽減５ ②申告様式補正処理
            If ZaiShConst.KomonsakiKazeiKubun.IsIppanKazei(KazeiKubun) Then
                ' General taxation splits at 2015-09-30/2015-10-01, while the simplified block
                ' below splits at 2015-12-31/2016-01-01; otherwise the two blocks follow a similar
                ' pattern.
                If BaseDataFromNendo <= DateValue("2015/03/31") AndAlso DateValue("2015/04/01") <= BaseDataToNendo AndAlso BaseDataToNendo <= DateValue("2015/09/30") Then
                    ' Year crossing 2015-04-01 and ending by 2015-09-30: only "2" is hidden. With
                    ' slip results, the slip start picks "1" or "2"; otherwise the replacement is
                    ' "2".
                    keys.RemoveAll(Function(x) x <> "2")
                    '取り敢えず起動時に最新の帳票リストアップで更新する
                    If hasShohizeiDenpyo = False Then
                        covertShinkokushoYoshikiKbn = "2"
                    Else
                        '２０１４年４月～２０１５年３月
                        If fromNendo <= DateValue("2015/03/31") Then
                            selShinkokushoYoshikiKbn = "1"
                            '２０１５年４月～２０１５年９月
                        ElseIf DateValue("2015/04/01") <= fromNendo Then
                            selShinkokushoYoshikiKbn = "2"
                        End If
                        covertShinkokushoYoshikiKbn = selShinkokushoYoshikiKbn
                    End If

                ElseIf BaseDataFromNendo <= DateValue("2015/03/31") AndAlso DateValue("2015/10/01") <= BaseDataToNendo Then
                    ' Year crossing 2015-04-01 and ending from 2015-10-01: only "3" is hidden.
                    ' Example: a slip period from 2015-10-01 to 2015-12-31 fails the first two
                    ' tests and gives "3".
                    keys.RemoveAll(Function(x) x <> "3")
                    '取り敢えず起動時に最新の帳票リストアップで更新する
                    If hasShohizeiDenpyo = False Then
                        covertShinkokushoYoshikiKbn = "3"
                    Else
                        '２０１４年４月～２０１５年９月
                        If fromNendo <= DateValue("2015/03/31") AndAlso toNendo <= DateValue("2015/09/30") Then
                            selShinkokushoYoshikiKbn = "1"
                            '２０１５年４月～２０１５年９月
                        ElseIf DateValue("2015/04/01") <= fromNendo AndAlso toNendo <= DateValue("2015/09/30") Then
                            selShinkokushoYoshikiKbn = "2"
                            '２０１５年10月～
                        ElseIf DateValue("2015/10/01") <= toNendo Then
                            selShinkokushoYoshikiKbn = "3"
                        End If
                        covertShinkokushoYoshikiKbn = selShinkokushoYoshikiKbn
                    End If

                ElseIf DateValue("2015/04/01") <= BaseDataFromNendo AndAlso BaseDataFromNendo <= DateValue("2015/09/30") AndAlso BaseDataToNendo <= DateValue("2015/09/30") Then
                    ' Year within 2015-04-01 to 2015-09-30: only "2" stays visible.
                    keys.Remove("2")
                    covertShinkokushoYoshikiKbn = "2"

                ElseIf DateValue("2015/04/01") <= BaseDataFromNendo AndAlso BaseDataFromNendo <= DateValue("2015/09/30") AndAlso DateValue("2015/10/01") <= BaseDataToNendo Then
                    ' Only "3" is hidden, and with slip results the slip end date picks "2" or
                    ' "3".
                    keys.RemoveAll(Function(x) x <> "3")
                    '取り敢えず起動時に最新の帳票リストアップで更新する
                    If hasShohizeiDenpyo = False Then
                        covertShinkokushoYoshikiKbn = "3"
                    Else
                        '２０１５年４月～２０１５年９月
                        If toNendo <= DateValue("2015/09/30") Then
                            selShinkokushoYoshikiKbn = "2"
                            '２０１５年10月～
                        ElseIf DateValue("2015/10/01") <= toNendo Then
                            selShinkokushoYoshikiKbn = "3"
                        End If
                        covertShinkokushoYoshikiKbn = selShinkokushoYoshikiKbn
                    End If

                ElseIf DateValue("2015/10/01") <= BaseDataFromNendo Then
                    ' Year starting from 2015-10-01: only "3" stays visible.
                    keys.Remove("3")
                    covertShinkokushoYoshikiKbn = "3"

                End If

            Else

                ' Example: a simplified-taxation year from 2015-01-01 to 2015-12-31 matches here,
                ' leaving only "2" hidden.
                If BaseDataFromNendo <= DateValue("2015/03/31") AndAlso DateValue("2015/04/01") <= BaseDataToNendo AndAlso BaseDataToNendo <= DateValue("2015/12/31") Then
                    keys.RemoveAll(Function(x) x <> "2")
                    '取り敢えず起動時に最新の帳票リストアップで更新する
                    If hasShohizeiDenpyo = False Then
                        covertShinkokushoYoshikiKbn = "2"
                    Else
                        '２０１４年４月～２０１５年３月
                        If fromNendo <= DateValue("2015/03/31") Then
                            selShinkokushoYoshikiKbn = "1"
                            '２０１５年４月～２０１５年12月
                        ElseIf DateValue("2015/04/01") <= fromNendo Then
                            selShinkokushoYoshikiKbn = "2"
                        End If
                        covertShinkokushoYoshikiKbn = selShinkokushoYoshikiKbn
                    End If

                ElseIf BaseDataFromNendo <= DateValue("2015/03/31") AndAlso DateValue("2016/01/01") <= BaseDataToNendo Then
                    ' Unlike the general-taxation block, here the slip start date, not its end,
                    ' picks "1", "2" or "3".
                    keys.RemoveAll(Function(x) x <> "3")
                    '取り敢えず起動時に最新の帳票リストアップで更新する
                    If hasShohizeiDenpyo = False Then
                        covertShinkokushoYoshikiKbn = "3"
                    Else
                        '２０１４年４月～２０１５年３月
                        If fromNendo <= DateValue("2015/03/31") Then
                            selShinkokushoYoshikiKbn = "1"
                            '２０１５年４月～２０１５年12月
                        ElseIf DateValue("2015/04/01") <= fromNendo AndAlso fromNendo <= DateValue("2015/12/31") Then
                            selShinkokushoYoshikiKbn = "2"
                            '２０１６年～
                        ElseIf DateValue("2016/01/01") <= fromNendo Then
                            selShinkokushoYoshikiKbn = "3"
                        End If
                        covertShinkokushoYoshikiKbn = selShinkokushoYoshikiKbn
                    End If

                ElseIf DateValue("2015/04/01") <= BaseDataFromNendo AndAlso BaseDataFromNendo <= DateValue("2015/12/31") AndAlso BaseDataToNendo <= DateValue("2015/12/31") Then
                    ' Year within 2015-04-01 to 2015-12-31: only "2" stays visible.
                    keys.Remove("2")
                    covertShinkokushoYoshikiKbn = "2"

                ElseIf DateValue("2015/04/01") <= BaseDataFromNendo AndAlso BaseDataFromNendo <= DateValue("2015/12/31") AndAlso DateValue("2016/01/01") <= BaseDataToNendo Then
                    ' Only "3" is hidden, and with slip results the slip start picks "2" or "3".
                    keys.RemoveAll(Function(x) x <> "3")
                    '取り敢えず起動時に最新の帳票リストアップで更新する
                    If hasShohizeiDenpyo = False Then
                        covertShinkokushoYoshikiKbn = "3"
                    Else
                        '２０１５年４月～２０１５年12月
                        If fromNendo <= DateValue("2015/12/31") Then
                            selShinkokushoYoshikiKbn = "2"
                            '２０１６年～
                        ElseIf DateValue("2016/01/01") <= fromNendo Then
                            selShinkokushoYoshikiKbn = "3"
                        End If
                        covertShinkokushoYoshikiKbn = selShinkokushoYoshikiKbn
                    End If

                ElseIf DateValue("2016/01/01") <= BaseDataFromNendo Then
                    ' Year starting from 2016-01-01: only "3" stays visible.
                    keys.Remove("3")
                    covertShinkokushoYoshikiKbn = "3"

                End If

            End If

            ' When no inner branch matched, covertShinkokushoYoshikiKbn still equals the current
            ' code, so only the appendix changes to "1".
            If keys.Contains(selShinkokushoYoshikiKbn) Then
                selShinkokushoYoshikiKbn = covertShinkokushoYoshikiKbn
                selFuhyoYoshikiKbn = "1"
            End If

        End If

        ' Items are hidden rather than removed, so the combo keeps the full list of codes.
        For i As Integer = 0 To cboShinkokushoYoshikiKbn.Items.Count - 1
            Dim cField As String
            cField = cboShinkokushoYoshikiKbn.Items(i).Value.ToString()
            If keys.Contains(cField) Then
                cboShinkokushoYoshikiKbn.Items(i).Visible = False
            End If
        Next

        ' The search matches on each item's Value (the code), not on its display text.
        cboShinkokushoYoshikiKbn.SelectedIndex = cboShinkokushoYoshikiKbn.FindStringExact(selShinkokushoYoshikiKbn, -1, GrapeCity.Win.Input.TargetMember.Value)

        If niwaritokureiKbn = True Then
            chkNiwaritokureiKbn.Checked = True
        Else
            chkNiwaritokureiKbn.Checked = False
        End If

        ' For codes "0" and "4", or when there are no slip results, the appendix follows
        ' selFuhyoYoshikiKbn, where any value but "0" picks option 1; otherwise it is derived from
        ' the slip data.
        If selShinkokushoYoshikiKbn = "0" OrElse selShinkokushoYoshikiKbn = "4" OrElse hasShohizeiDenpyo = False Then
            If "0".Equals(selFuhyoYoshikiKbn) Then
                optFuhyoYoshikiKbn0.Checked = True
            Else
                optFuhyoYoshikiKbn1.Checked = True
            End If
        Else
            Dim kazeiKbnIn As String

            ' Simplified taxation filters KazeiKbn with an inclusion list, and other taxation with
            ' an exclusion list.
            If ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(KazeiKubun) Then
                kazeiKbnIn = "IN (10,11,12,13,14,15,16,20,21,22,23,24,25,26,37,70)"
            Else
                kazeiKbnIn = "NOT IN (0,30,31,32,33,34,35,36,72,80,81,82)"
            End If

            Dim yoshikiKbn As Integer = Framework.Library.NullReplace.NInt(selShinkokushoYoshikiKbn)
            Dim zeiritsuKbn As String

            ' Codes below "5" search rate categories '1' and '2'; later codes also include '3'.
            If yoshikiKbn < Framework.Library.NullReplace.NInt("5") Then
                zeiritsuKbn = "'1', '2'"
            Else
                zeiritsuKbn = "'1', '2', '3'"
            End If

            ' Example: general taxation with the three-rate list yields "ZeiritsuKbn IN ('1', '2',
            ' '3') AND KazeiKbn NOT IN (0,30,...)".
            Dim searchStr As String = String.Format("ZeiritsuKbn IN ({0}) AND KazeiKbn {1}", zeiritsuKbn, kazeiKbnIn)
            Dim shinkokuYoshikiSearchRows As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow() =
                CType(ShohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(searchStr), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

            ' Any matching slip row selects appendix option 1, and none selects option 0.
            If shinkokuYoshikiSearchRows.Length = 0 Then
                optFuhyoYoshikiKbn0.Checked = True
            Else
                optFuhyoYoshikiKbn1.Checked = True
            End If

        End If

        ' Otherwise 5_1 follows its stored flag, and under simplified taxation 5_2 and 5_3 are
        ' always shown as 0.
        If force5_5Kbn Then
            optKeigenTokurei5_1kbn0.Checked = True
            optKeigenTokurei5_2Kbn0.Checked = True
            optKeigenTokurei5_3Kbn0.Checked = True
        Else
            If keigenTokurei5_1Kbn = True Then
                optKeigenTokurei5_1kbn1.Checked = True
            Else
                optKeigenTokurei5_1kbn0.Checked = True
            End If
            If ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(KazeiKubun) Then
                optKeigenTokurei5_2Kbn0.Checked = True
                optKeigenTokurei5_3Kbn0.Checked = True
            Else
                If keigenTokurei5_2Kbn = True Then
                    optKeigenTokurei5_2Kbn1.Checked = True
                Else
                    optKeigenTokurei5_2Kbn0.Checked = True
                End If
                If keigenTokurei5_3Kbn = True Then
                    optKeigenTokurei5_3Kbn1.Checked = True
                Else
                    optKeigenTokurei5_3Kbn0.Checked = True
                End If
            End If
        End If

        ' Only enabled groups are set; a disabled group keeps its earlier state.
        If gpbTokuKazeiShiireKbn.Enabled = True Then
            If tokuKazeiShiireKbn = False Then
                optTokuKazeiShiireKbn0.Checked = True
            Else
                optTokuKazeiShiireKbn1.Checked = True
            End If
        End If

        ' A kanpuYoshikiKbn other than "0" or "1" leaves both options as they were.
        If gpbKanpuYoshikiSelect.Enabled = True Then
            If "0".Equals(kanpuYoshikiKbn) Then
                optKanpuYoshikiKbn0.Checked = True
            ElseIf "1".Equals(kanpuYoshikiKbn) Then
                optKanpuYoshikiKbn1.Checked = True
            End If
        End If

    End Sub


End Class
