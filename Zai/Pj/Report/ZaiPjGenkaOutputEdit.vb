' Prints a project cost report from the result data that the caller puts in info.Customize.
' OutputEdit checks that the data is present and hands off to PrintReport. PrintReport opens one
' form for each header row and applies the base class colour, draw, position and bold settings to
' it. It then writes the header texts and the detail rows that share the header's Renban. A flag
' records whether a form is open, so that the Finally block closes it if filling fails partway.
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' プロジェクト事業原価出力票クラス
''' </summary>
Public Class ZaiPjGenkaOutputEdit
    Inherits ZaiFwEditBase

#Region " 定数定義 "

    '帳票ID
    Const FORM As String = "ZaiPjGenkaOutputEdit"

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

    End Sub

#End Region

#Region " 抽象メソッド "

    ''' <summary>
    ''' 帳票クラス作成処理
    ''' </summary>
    ''' <param name="Report">帳票クラス</param>
    ''' <param name="info">帳票印刷に必要な情報</param>
    ''' <remarks></remarks>
    Overrides Sub OutputEdit(ByVal Report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)

        ' Without Customize there is no result data to cast, so the method returns before any form
        ' is opened and nothing is printed.
        If info.Customize Is Nothing Then
            Exit Sub
        End If
        PrintReport(Report, info)

    End Sub

#End Region


    ''' <summary>
    ''' 帳票編集処理
    ''' </summary>
    ''' <param name="report">帳票クラス</param>
    ''' <param name="info">帳票印刷に必要な情報</param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Only Nothing is screened out above, so a Customize object of any other type makes CType
        ' throw before any form opens.
        Dim data As ZaiPjGenkaOutputResultData = CType(info.Customize, ZaiPjGenkaOutputResultData)

        Dim formId As String = FORM
        ' This layer string is applied by LayerSet right after every FormOpen, so each form gets
        ' the same layers.
        Dim layer As String = "A,B"

        Dim ProjectGenkahd As CZaiProjectGenkaHeaderData = data.ProjectGenkaHeaderDs
        Dim ProjectGenkadt As CZaiProjectGenkaMeisaiData = data.ProjectGenkaMeisaiDs
        ' keta is set only from the first M_ZaiOutputStyle row: ShosaiFugoKbn "0" gives False, and
        ' any other value gives True. An empty style table makes the (0) index throw. The value is
        ' passed unchanged to every RSetFormat call below.
        Dim keta As Boolean = False

        '印刷詳細解除券を「2」(解除)の場合、３桁表示する
        If data.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            keta = False
        Else
            keta = True
        End If

        ' reportFlg is True exactly between a FormOpen and its matching FormClose, and the Finally
        ' block relies on it.
        Dim reportFlg As Boolean = False
        Try
            ' Each header row produces one form. An empty header table opens no form and goes
            ' straight to disposing the datasets.
            For Each ProjectGenkahdRow As CZaiProjectGenkaHeaderData.C_ZaiProjectGenkaHeaderRow In ProjectGenkahd.C_ZaiProjectGenkaHeader

                report.FormOpen(formId, True)
                ' The flag is set only after FormOpen returns, so a FormOpen that throws leaves
                ' nothing for the Finally block to close.
                reportFlg = True

                report.LayerSet(layer)

                ' These base class settings run after every FormOpen, in this order, so every form
                ' opened gets the same colour, drawing, position and bold state before any text is
                ' written.
                ColorSetting(report, info, ZaiFwConst.Category.onp_Color)

                DrawInfo(report, info, info.ClassName, "", 0D, False)

                PositionSetting(report, info, info.ClassName)

                SetBoldAll(report)

                Dim titleStr As String = ""

                ' KanseiKbn 0 prefixes 未成, and every other value prefixes 完成. For example, a title
                ' of "X" prints as "未成X" or "完成X".
                If ProjectGenkahdRow.KanseiKbn = 0 Then
                    ' 未成
                    titleStr = "未成" + data.ProjectGenkaTitle
                Else
                    ' 完成
                    titleStr = "完成" + data.ProjectGenkaTitle
                End If

                report.Text("Title_c1", titleStr)

                ' The client ID and name come from UserContext, not from the result data, so they
                ' are the same on every form.
                report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
                report.Text("KomonsakiName", UserContext.Komonsaki.Name)

                report.Text("FromJigyoNendoEra", data.ProjectGenkaFromJigyoNendoEra)
                ' Only the year values pass through ReplaceGannen; the era, month and day are
                ' printed as they are. The From and To period values come from data, so each form
                ' repeats them.
                report.Text("FromJigyoNendoNen", ReplaceGannen(data.ProjectGenkaFromJigyoNendoYear))
                report.Text("FromJigyoNendoTsuki", data.ProjectGenkaFromJigyoNendoMonth)
                report.Text("FromJigyoNendoHi", data.ProjectGenkaFromJigyoNendoDay)

                report.Text("ToJigyoNendoEra", data.ProjectGenkaToJigyoNendoEra)
                report.Text("ToJigyoNendoNen", ReplaceGannen(data.ProjectGenkaToJigyoNendoYear))
                report.Text("ToJigyoNendoTsuki", data.ProjectGenkaToJigyoNendoMonth)
                report.Text("ToJigyoNendoHi", data.ProjectGenkaToJigyoNendoDay)

                ' The submission era, year, month and month count come from the current header
                ' row, so unlike the period above they can differ from form to form.
                report.Text("TeishutsuEra", ProjectGenkahdRow.TeishutsuEra)
                report.Text("TeishutsuNen", ReplaceGannen(ProjectGenkahdRow.TeishutsuYear))
                report.Text("TeishutsuTsuki", ProjectGenkahdRow.TeishutsuMonth)
                report.Text("Tsukisu", ProjectGenkahdRow.TeishutsuTsukiSu)

                report.Text("Tanni", data.ProjectGenkaTanni)

                ' The page number is taken from the header row as stored and is not counted here.
                report.Text("Page", ProjectGenkahdRow.Page)

                ' The eight expense subject captions and the cost name come from data, so every
                ' form shows the same column headings.
                report.Text("KeihiKamoku1_c1", data.ProjectGenkaKeihiKamoku1)
                report.Text("KeihiKamoku2_c1", data.ProjectGenkaKeihiKamoku2)
                report.Text("KeihiKamoku3_c1", data.ProjectGenkaKeihiKamoku3)
                report.Text("KeihiKamoku4_c1", data.ProjectGenkaKeihiKamoku4)
                report.Text("KeihiKamoku5_c1", data.ProjectGenkaKeihiKamoku5)
                report.Text("KeihiKamoku6_c1", data.ProjectGenkaKeihiKamoku6)
                report.Text("KeihiKamoku7_c1", data.ProjectGenkaKeihiKamoku7)
                report.Text("KeihiKamoku8_c1", data.ProjectGenkaKeihiKamoku8)
                report.Text("GenkaName_c1", data.ProjectGenkaName)

                Dim rowNo As Integer = 0
                ' The filter string becomes, for example, "Renban=3", which selects only the
                ' detail rows of this header, sorted by RetsuRenban. Detail rows whose Renban
                ' matches no header row are never printed.
                For Each ProjectGenkadtRow As CZaiProjectGenkaMeisaiData.C_ZaiProjectGenkaMeisaiRow In _
                    ProjectGenkadt.C_ZaiProjectGenkaMeisai.Select(String.Format("Renban={0}", ProjectGenkahdRow.Renban), "RetsuRenban")

                    ' RetsuRenban is used directly as the field index. For example, RetsuRenban 4
                    ' writes to "PjCode(4)", "Togetsu1(4)" and so on, so the value must be an
                    ' index that exists on the form. Two rows with the same RetsuRenban write to
                    ' the same fields.
                    rowNo = ProjectGenkadtRow.RetsuRenban


                    ' The name below goes to PjName when its Shift_JIS byte count is under 19, and
                    ' to PjNameMAX otherwise. For example, 9 full-width characters make 18 bytes
                    ' and go to PjName, while 10 full-width characters make 20 bytes and go to
                    ' PjNameMAX.
                    report.Text("PjCode(" & rowNo & ")", ProjectGenkadtRow.ProjectCode)

                    'プロジェクト名の表文字数は２０文字
                    'Shift-JISで２０文字は全角１０桁＝半角２０桁
                    '半角１９桁は全角９文字、半角９桁＋半角１０桁なら９．５文字
                    If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(ProjectGenkadtRow.ProjectName) < 19 Then
                        'ProjectName(16)～(20)の空きがいっぱいになる場合は、16～20の文字数を拡張する
                        report.Text("PjName(" & rowNo & ")", ProjectGenkadtRow.ProjectName)
                    Else
                        'ProjectNameMAX(11)～(20)の空きがいっぱいになる場合は、11～20の文字数を拡張する
                        report.Text("PjNameMAX(" & rowNo & ")", ProjectGenkadtRow.ProjectName)
                    End If

                    ' Each of the 11 expense columns prints four amounts: Togetsu, Ruikei, Yosan
                    ' and Yosanzan. All of them use the same RSetFormat pattern, width 19 and
                    ' keta, so changing the layout means changing all 44 calls alike.
                    report.Text("Togetsu1(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu1, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei1(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei1, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan1(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan1, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan1(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan1, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu2(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu2, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei2(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei2, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan2(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan2, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan2(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan2, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu3(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu3, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei3(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei3, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan3(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan3, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan3(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan3, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu4(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu4, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei4(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei4, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan4(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan4, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan4(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan4, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu5(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu5, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei5(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei5, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan5(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan5, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan5(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan5, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu6(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu6, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei6(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei6, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan6(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan6, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan6(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan6, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu7(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu7, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei7(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei7, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan7(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan7, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan7(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan7, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu8(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu8, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei8(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei8, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan8(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan8, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan8(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan8, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu9(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu9, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei9(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei9, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan9(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan9, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan9(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan9, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu10(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu10, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei10(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei10, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan10(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan10, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan10(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan10, "###,###,###,###,###", 19, keta))
                    report.Text("Togetsu11(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Togetsu11, "###,###,###,###,###", 19, keta))
                    report.Text("Ruikei11(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Ruikei11, "###,###,###,###,###", 19, keta))
                    report.Text("Yosan11(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosan11, "###,###,###,###,###", 19, keta))
                    report.Text("Yosanzan11(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.Yosanzan11, "###,###,###,###,###", 19, keta))


                    ' The indirect cost and total cost amounts use the same pattern, width and
                    ' keta as the column amounts above.
                    report.Text("KansetsuTogetsu(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.KansetsuTogetsu, "###,###,###,###,###", 19, keta))
                    report.Text("KansetsuRuikei(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.KansetsuRuikei, "###,###,###,###,###", 19, keta))
                    report.Text("GenkaTogetsu(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.GenkaTogetsu, "###,###,###,###,###", 19, keta))
                    report.Text("GenkaRuikei(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.GenkaRuikei, "###,###,###,###,###", 19, keta))
                    report.Text("GenkaYosan(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.GenkaYosan, "###,###,###,###,###", 19, keta))
                    report.Text("GenkaYosanzan(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.GenkaYosanzan, "###,###,###,###,###", 19, keta))
                    ' 原価率が０以外
                    If ProjectGenkadtRow.GenkaRate <> 0 Then
                        ' A GenkaRate of zero leaves the field unwritten instead of printing a
                        ' zero rate. The "%" is appended after RSetFormat returns, so it falls
                        ' outside the width of 10 passed in.
                        report.Text("GenkaRate(" & rowNo & ")", RSetFormat(ProjectGenkadtRow.GenkaRate, "#####0.00", 10, keta) + "%")
                    End If

                Next

                ' The form is closed after all its detail rows are written, and the flag is
                ' cleared so that the Finally block does not close it a second time.
                report.FormClose()
                reportFlg = False

            Next

            ' The disposal sits inside the Try and not in the Finally, so it runs only after every
            ' header row has been printed without an exception.
            ProjectGenkahd.Dispose()
            ProjectGenkadt.Dispose()
        Finally
            ' When an exception leaves a form open, it is closed here. With no Catch, the
            ' exception then passes on to the caller of OutputEdit.
            If reportFlg = True Then
                report.FormClose()
                reportFlg = False
            End If
        End Try

    End Sub

End Class
