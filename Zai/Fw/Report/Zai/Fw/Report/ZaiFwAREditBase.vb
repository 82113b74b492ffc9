Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Imports System.Drawing
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Namespace Zai.Fw.Report

    ''' <summary>
    ''' ZaiFwAREditBase(ZAIユーティリティ帳票編集向け基本クラス)
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZaiFwAREditBase
        Inherits AREditBase

#Region "Declare"
        Private rangaiDefault As PointF
        ''' <summary>
        ''' Sideways offset that GetStartPosition adds for a left-aligned time stamp when
        ''' setVariation is 2.
        ''' </summary>
        Private rangaiLong As PointF
        ''' <summary>
        ''' When True, negative numbers are formatted with "△" instead of "-". It is set in
        ''' ReportStart, either from the parent report or from ShosaiFugoKbn in the output style
        ''' data.
        ''' </summary>
        Private IsDelta As Boolean
        Private m_Category As ZaiFwConst.Category
        Private m_ChohyoFontBoldKbn As String
        Private m_BoldOutputPermit As Boolean
        Private trademarkPath As String                                                             ' 著作権表示
        ''' <summary>
        ''' Margin settings row set, loaded once by a top-level report in ReportStart and read again
        ''' in ReportEnd. It stays Nothing for subreports, so ReportEnd draws nothing for them.
        ''' </summary>
        Private outputMarginDs As ZaiOutputMarginData                                               ''' 出力余白データセット定義宣言
        ''' <summary>
        ''' Cache for IsShohizeigakuOutput. Nothing means the value has not been resolved yet.
        ''' </summary>
        Private m_IsShohizeigakuOutput As Boolean?
#End Region

        ''' <summary>
        ''' Category(ZAI用品目・数量・単価区分)
        ''' </summary>
        ''' <remarks></remarks>
        <System.ComponentModel.DefaultValue(GetType(ZaiFwConst.Category), "NoneCategory")> _
        Public Property Category() As ZaiFwConst.Category
            Get
                Return m_Category
            End Get
            Set(ByVal value As ZaiFwConst.Category)
                m_Category = value
            End Set
        End Property

        ''' <summary>
        ''' BoldOutputPermit(ボールドオブジェクト使用許可)
        ''' </summary>
        ''' <remarks></remarks>
        <System.ComponentModel.DefaultValue(True)> _
        Public Property BoldOutputPermit() As Boolean
            Get
                Return m_BoldOutputPermit
            End Get
            Set(ByVal value As Boolean)
                m_BoldOutputPermit = value
            End Set
        End Property

        ''' <summary>
        ''' ParentIsDelta(親帳票のIsDelta)
        ''' </summary>
        ''' <remarks></remarks>
        Private _ParentIsDelta As Boolean
        ''' <summary>
        ''' Holds the IsDelta value resolved in ReportStart. Subreports read it from their parent,
        ''' so every nested report uses the same negative sign.
        ''' </summary>
        Public Property ParentIsDelta() As Boolean
            Get
                Return _ParentIsDelta
            End Get
            Set(ByVal value As Boolean)
                _ParentIsDelta = value
            End Set
        End Property

        ''' <summary>
        ''' ParentCategoryColor(親帳票のカテゴリ色)
        ''' </summary>
        ''' <remarks></remarks>
        Private _ParentCategoryColor As ZaiFwConst.CategoryColor
        ''' <summary>
        ''' Category colour resolved in ReportStart. Subreports reuse it together with
        ''' ParentColorList instead of asking the colour service again.
        ''' </summary>
        Public Property ParentCategoryColor() As ZaiFwConst.CategoryColor
            Get
                Return _ParentCategoryColor
            End Get
            Set(ByVal value As ZaiFwConst.CategoryColor)
                _ParentCategoryColor = value
            End Set
        End Property

        ''' <summary>
        ''' ParentColorList(親帳票のカテゴリ色リスト)
        ''' </summary>
        ''' <remarks></remarks>
        Private _ParentColorList As ZaiCategoryColorData()
        ''' <summary>
        ''' Colour list resolved in ReportStart. When it is not Nothing on the parent, a subreport
        ''' takes both this list and ParentCategoryColor from the parent, whatever its own Category
        ''' is.
        ''' </summary>
        Public Property ParentColorList() As ZaiCategoryColorData()
            Get
                Return _ParentColorList
            End Get
            Set(ByVal value As ZaiCategoryColorData())
                _ParentColorList = value
            End Set
        End Property

        ''' <summary>
        ''' ParentChohyoFontBoldKbn(親帳票のZAI帳票専用「強調(ボールド)」)
        ''' </summary>
        ''' <remarks></remarks>
        Private _ParentChohyoFontBoldKbn As String
        Public Property ParentChohyoFontBoldKbn() As String
            Get
                Return _ParentChohyoFontBoldKbn
            End Get
            Set(ByVal value As String)
                _ParentChohyoFontBoldKbn = value
            End Set
        End Property


#Region "Event"
        Private Sub ZaiFwAREditBase_LayoutLoaded(ByVal sender As Object, ByVal e As System.EventArgs)
        End Sub

        ''' <summary>
        '''    レポート印刷を始める直前に発生します。
        '''   GrapeCity.ActiveReports.SectionReport.ReportStart イベントをオーバーライドします。
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ZaiFwAREditBase_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
            ' A subreport takes the sign style from its parent, and a top-level report reads it
            ' from the service. The DirectCast requires the parent to be a ZaiFwAREditBase,
            ' otherwise it throws InvalidCastException.
            If Me.ParentReport IsNot Nothing Then
                IsDelta = DirectCast(Me.ParentReport, ZaiFwAREditBase).ParentIsDelta
            Else
                Dim editLogic As New ZaiFwEditBaseLogicGW
                Dim ds As ZaiOutputStyleData = editLogic.GetOutputStyle(Me.UserContext)

                ' IsDelta is True only when the style table exists, has at least one row and its
                ' first row has ShosaiFugoKbn "1". A missing table, an empty table or any other
                ' code falls back to "-".
                If Not Equals(ds.M_ZaiOutputStyle, Nothing) AndAlso ds.M_ZaiOutputStyle.Rows.Count <> 0 AndAlso ds.M_ZaiOutputStyle(0).ShosaiFugoKbn = "1" Then
                    IsDelta = True
                Else
                    IsDelta = False
                End If
            End If
            ' Stored here so that any subreport of this report can read it in its own ReportStart.
            Me.ParentIsDelta = Me.IsDelta

            ' The first alternating colour is always transparent. A top-level report takes the
            ' second from the "b1" entry of the Shiwake category list, and a subreport copies it
            ' from its parent.
            Me.KougoColor1 = Color.Transparent
            If Me.ParentReport IsNot Nothing Then
                Me.KougoColor2 = DirectCast(Me.ParentReport, ZaiFwAREditBase).KougoColor2
            Else
                Me.KougoColor2 = GetColor(GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.Shiwake)), "b1")
            End If

            ' Category colouring runs only when Category is not NoneCategory. With NoneCategory
            ' the report just passes the parent's colour values on to its own subreports.
            If Me.m_Category <> ZaiFwConst.Category.NoneCategory Then
                Dim selectedColor As ZaiFwConst.CategoryColor
                Dim colorList As ZaiCategoryColorData()
                ' The parent's colours are used only when the parent already has a colour list.
                ' Otherwise this report looks up colours for its own Category.
                If Not Me.ParentReport Is Nothing AndAlso DirectCast(Me.ParentReport, ZaiFwAREditBase).ParentColorList IsNot Nothing Then
                    selectedColor = DirectCast(Me.ParentReport, ZaiFwAREditBase).ParentCategoryColor
                    colorList = DirectCast(Me.ParentReport, ZaiFwAREditBase).ParentColorList
                Else
                    selectedColor = GetCategoryColor(Me.m_Category)
                    colorList = GetCategoryColorList(selectedColor)
                End If
                ' Published on this instance so that nested subreports find them through
                ' ParentReport.
                ParentCategoryColor = selectedColor
                ParentColorList = colorList
                ' Any keyword missing from the list leaves its colour at the default value.
                ' ColorSetting then skips controls for that keyword, so they keep their designed
                ' colour.
                Dim b1 As Color = Nothing
                Dim b2 As Color = Nothing
                Dim b3 As Color = Nothing
                Dim c1 As Color = Nothing
                Dim c2 As Color = Nothing
                Dim c3 As Color = Nothing


                For Each colorData As ZaiCategoryColorData In colorList
                    ' Each entry's Color is an HTML colour string, and FromHtml throws if the
                    ' string cannot be parsed. If a keyword appears twice, the last entry wins.
                    Dim Acolor As Color = ColorTranslator.FromHtml(colorData.Color)


                    Select Case colorData.KeyWord
                        Case "b1"
                            b1 = Acolor
                        Case "b2"
                            b2 = Acolor
                        Case "b3"
                            b3 = Acolor
                        Case "c1"
                            c1 = Acolor
                        Case "c2"
                            c2 = Acolor
                        Case "c3"
                            c3 = Acolor
                    End Select
                Next


                ' Controls are matched by substring of their Name, and each check is independent.
                ' For example, "lbl_b2_c1" gets background b2 and foreground c1, while "x_b12"
                ' also contains "_b1". Mode 1 sets the background and mode 2 sets the foreground
                ' or line colour.
                For Each sect As GrapeCity.ActiveReports.SectionReportModel.Section In Me.Sections
                    For Each ctrl As GrapeCity.ActiveReports.SectionReportModel.ARControl In sect.Controls
                        If ctrl.Name().IndexOf("_b1") <> -1 Then
                            Me.ColorSetting(ctrl, b1, 1)
                        End If
                        If ctrl.Name().IndexOf("_b2") <> -1 Then
                            Me.ColorSetting(ctrl, b2, 1)
                        End If
                        If ctrl.Name().IndexOf("_b3") <> -1 Then
                            Me.ColorSetting(ctrl, b3, 1)
                        End If
                        If ctrl.Name().IndexOf("_c1") <> -1 Then
                            Me.ColorSetting(ctrl, c1, 2)
                        End If
                        If ctrl.Name().IndexOf("_c2") <> -1 Then
                            Me.ColorSetting(ctrl, c2, 2)
                        End If
                        If ctrl.Name().IndexOf("_c3") <> -1 Then
                            Me.ColorSetting(ctrl, c3, 2)
                        End If
                    Next
                Next
            Else
                ' With NoneCategory, no controls are recoloured here, but the parent's colour
                ' values are still passed down so deeper subreports can use them.
                If Not Me.ParentReport Is Nothing Then
                    ParentCategoryColor = DirectCast(Me.ParentReport, ZaiFwAREditBase).ParentCategoryColor
                    ParentColorList = DirectCast(Me.ParentReport, ZaiFwAREditBase).ParentColorList
                End If

            End If

            ' IsBold as shown returns False, so SetBoldAll is not called from here.
            If Me.IsBold() Then
                Me.SetBoldAll(True)
            End If

            '著作権出力設定の取得
            If outputMarginDs Is Nothing AndAlso Me.ParentReport Is Nothing Then
                ' Margin settings are looked up by this report's class name. Only the first row is
                ' used.
                Dim outputMarginLogic As New ZaiFwRangaiSetteiLogicGW
                outputMarginDs = outputMarginLogic.GetOneMarginData(Me.UserContext, Me.OutputInfo.ClassName)
                If outputMarginDs.Tables.Count = 0 OrElse outputMarginDs.M_ZaiOutputMargin.Rows.Count = 0 Then
                    ' 何もしない。
                Else
                    Dim OneRowOutputMarginData As ZaiOutputMarginData.M_ZaiOutputMarginRow = outputMarginDs.M_ZaiOutputMargin(0)

                    '著作権を出力する場合
                    If Framework.Library.NullReplace.NBool(OneRowOutputMarginData.NTrademarkOutputKbn) Then
                        '通常の著作権を出力する場合 (初期値)
                        If OneRowOutputMarginData.TrademarkKbn = "1" Then
                            ' 購入先ユーザーは印字できないようにする
                            If Me.UserContext.User.IsKomonsakiUser = False Then
                                trademarkPath = UIUtil.GetTrademarkImage(UserContext, FwkConst.TrademarkKind.NormalCopyright, PrinterLocalSettings.Instance.GetPrintSetting("").Color)
                            End If

                        ElseIf OneRowOutputMarginData.TrademarkKbn = "2" Then
                            trademarkPath = UIUtil.GetTrademarkImage(UserContext, FwkConst.TrademarkKind.FreeCopyright, PrinterLocalSettings.Instance.GetPrintSetting("").Color)

                        End If
                    End If
                End If
            End If

        End Sub

        ''' <summary>
        '''   レポート印刷が終わった時に発生します。
        '''  GrapeCity.ActiveReports.SectionReport.ReportEnd イベントをオーバーライドします。
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ZaiFwAREditBase_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd

            ' Only the top-level report stamps pages. Document.Pages then holds the whole output,
            ' so a subreport must not draw again.
            If (Not Equals(Me.ParentReport, Nothing)) Then
                Return
            End If

            ' outputMarginDs is Nothing for subreports and for reports that returned before
            ' loading it. In that case nothing is drawn.
            If outputMarginDs Is Nothing = False Then
                ' 著作権および印刷時刻の設定を取得する。
                If outputMarginDs.Tables.Count = 0 Then
                    ' 何もしない。
                    Return
                End If
                ' An empty margin table means no settings for this report class, so neither the
                ' time nor the image is drawn.
                If outputMarginDs.M_ZaiOutputMargin.Rows.Count = 0 Then
                    ' 何もしない。
                    Return
                End If

                Dim isTrademarkOutput As Boolean
                Dim isTimeStampOutput As Boolean

                ' 著作権、印刷時刻をそれぞれ出力するかの設定を取得する。
                Dim OneRowOutputMarginData As ZaiOutputMarginData.M_ZaiOutputMarginRow = outputMarginDs.M_ZaiOutputMargin(0)

                isTrademarkOutput = Framework.Library.NullReplace.NBool(OneRowOutputMarginData.NTrademarkOutputKbn)
                isTimeStampOutput = Framework.Library.NullReplace.NBool(OneRowOutputMarginData.NTimeStampOutputKbn)

                ' The two flags are independent. Drawing stops only when both are off.
                If isTrademarkOutput = False And isTimeStampOutput = False Then
                    Return
                End If

                Dim strNow As String = Nothing
                Dim copyRightPos As FwkConst.ReportAlign = Nothing
                Dim timeStampPos As FwkConst.ReportAlign = Nothing

                ' 著作権表示を出力する場合
                If isTrademarkOutput = True Then
                    ' 著作権表示の位置の取得
                    Select Case OneRowOutputMarginData.TrademarkPosKbn
                        Case "1"
                            copyRightPos = FwkConst.ReportAlign.TopLeft
                        Case "2"
                            copyRightPos = FwkConst.ReportAlign.TopRight
                        Case "3"
                            copyRightPos = FwkConst.ReportAlign.BottomLeft
                        Case "4"
                            copyRightPos = FwkConst.ReportAlign.BottomRight
                        Case Else
                            copyRightPos = FwkConst.ReportAlign.BottomRight
                    End Select
                End If

                ' 印刷時刻を出力する場合
                If isTimeStampOutput = True Then

                    '印刷時刻の取得
                    Dim nowDate = Date.Now
                    ' The time is taken once, so every page shows the same print time. When the
                    ' time stamp is off, strNow stays Nothing and the page loop draws no text.
                    strNow = nowDate.ToString("yyyy/MM/dd H:mm")

                    ' 印刷時刻表示の位置の取得
                    Select Case OneRowOutputMarginData.TimeStampPosKbn
                        Case "1"
                            timeStampPos = FwkConst.ReportAlign.TopLeft
                        Case "2"
                            timeStampPos = FwkConst.ReportAlign.TopRight
                        Case "3"
                            timeStampPos = FwkConst.ReportAlign.BottomLeft
                        Case "4"
                            timeStampPos = FwkConst.ReportAlign.BottomRight
                        Case Else
                            timeStampPos = FwkConst.ReportAlign.TopRight
                    End Select
                End If

                '著作権表示の設定がされていれば著作権画像を表示
                Dim img As Image = Nothing
                ' The image is loaded once before the page loop and drawn on every page. It is
                ' disposed after the loop.
                If trademarkPath <> "" Then
                    Dim fs As New System.IO.FileStream(trademarkPath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    img = Image.FromStream(fs)
                    fs.Close()
                End If

                ' ページ毎に処理を行うための繰り返し文
                For Each page As GrapeCity.ActiveReports.Document.Section.Page In Me.Document.Pages                    ' 文字列を描画する
                    ' A fixed 9-point font and the system text colour are set on each page before
                    ' the time text is drawn.
                    page.Font = New Font("ＭＳ ゴシック", 9)
                    page.ForeColor = SystemColors.ControlText


                    Dim point As PointF
                    ' 印刷時刻表示に設定がされていれば印刷時刻を表示
                    If Not strNow = "" Then
                        ' The time text is placed with IsTimeStamp True and setVariation 0. With
                        ' variation 0, GetStartPosition adds no extra offset.
                        point = GetStartPosition(timeStampPos, True, 0, rangaiDefault.X, rangaiDefault.Y, page)
                        page.DrawText(strNow, point.X, point.Y, rangaiDefault.X, rangaiDefault.Y)
                    End If

                    '著作権表示の設定がされていれば著作権画像を表示
                    If trademarkPath <> "" Then
                        ' The image is placed with IsTimeStamp False and the same box size as the
                        ' time text, so both use rangaiDefault for width and height.
                        point = GetStartPosition(copyRightPos, False, 0, rangaiDefault.X, rangaiDefault.Y, page)
                        page.DrawImage(img, point.X, point.Y, rangaiDefault.X, rangaiDefault.Y)
                    End If
                Next
                If img IsNot Nothing Then
                    img.Dispose()
                End If
            End If

        End Sub

        ''' <summary>
        ''' Get the start position by align
        ''' </summary>
        ''' <param name="Align"></param>
        ''' <param name="IsTimeStamp"></param>
        ''' <param name="setVariation"></param>
        ''' <param name="width"></param>
        ''' <param name="height"></param>
        ''' <param name="page"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetStartPosition(ByVal Align As FwkConst.ReportAlign, _
                                                 ByVal IsTimeStamp As Boolean, _
                                                 ByVal setVariation As Integer, _
                                                 ByVal width As Single, _
                                                 ByVal height As Single, _
                                                 ByVal page As GrapeCity.ActiveReports.Document.Section.Page) As PointF
            ' Returns the top-left corner of a box of the given width and height, aligned inside
            ' the page margins. Top-right gives X = page.Width - Margins.Right - width. For
            ' example, width 8.5, right margin 0.5 and box width 1 give X = 7. Bottom rows use Y =
            ' page.Height - Margins.Bottom - height.
            Dim point As New PointF

            ' getting the start position by alignment and margin
            Select Case Align
                Case FwkConst.ReportAlign.TopLeft ' top-left
                    point.X = page.Margins.Left
                    point.Y = page.Margins.Top
                    ' For a left-aligned time stamp, variation 1 moves it right by rangaiDefault.X
                    ' and variation 2 by rangaiLong.X, which keeps it clear of another box at the
                    ' left margin. Variation 0, as passed by ReportEnd, leaves it in place.
                    If IsTimeStamp = True Then
                        If setVariation = 1 Then
                            point.X = point.X + rangaiDefault.X
                        ElseIf setVariation = 2 Then
                            point.X = point.X + rangaiLong.X
                        End If
                    End If

                Case FwkConst.ReportAlign.TopRight ' top-right
                    point.X = page.Width - page.Margins.Right - width
                    point.Y = page.Margins.Top
                    ' For a right-aligned box that is not a time stamp, variation 1 or 2 moves it
                    ' left by rangaiDefault.X.
                    If IsTimeStamp = False And (setVariation = 1 Or setVariation = 2) Then
                        point.X = point.X - rangaiDefault.X
                    End If

                Case FwkConst.ReportAlign.BottomLeft ' bottom-left
                    point.X = page.Margins.Left
                    point.Y = page.Height - page.Margins.Bottom - height
                    If IsTimeStamp = True Then
                        If setVariation = 1 Then
                            point.X = point.X + rangaiDefault.X
                        ElseIf setVariation = 2 Then
                            point.X = point.X + rangaiLong.X
                        End If
                    End If

                Case FwkConst.ReportAlign.BottomRight ' bottom-right
                    point.X = page.Width - page.Margins.Right - width
                    point.Y = page.Height - page.Margins.Bottom - height
                    ' Same leftward shift as the top-right case, applied to the bottom row.
                    If IsTimeStamp = False And (setVariation = 1 Or setVariation = 2) Then
                        point.X = point.X - rangaiDefault.X
                    End If

            End Select
            Return point
        End Function

        ''' <summary>
        ''' コントロールの色を設定
        ''' </summary>
        ''' <param name="obj">設定するコントロール</param>
        ''' <param name="setColor">試案する色</param>
        ''' <remarks></remarks>
        Private Sub ColorSetting(ByVal obj As GrapeCity.ActiveReports.SectionReportModel.ARControl, ByVal setColor As Color, propertySelect As Integer)
            ' A colour equal to the default Color value means the keyword was not found in the
            ' list, so the control keeps its designed colour.
            If Equals(setColor, Nothing) Then
                Return
            End If

            ' Mode 1 sets the background colour. Mode 2 sets the foreground colour for text-like
            ' controls and the line colour for Shape, Picture and Line. Control types not listed
            ' are left unchanged.
            Select Case propertySelect
                Case 1
                    If TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.CheckBox Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.CheckBox).BackColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Label Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Label).BackColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.TextBox Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).BackColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.RichTextBox Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.RichTextBox).BackColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Shape Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Shape).BackColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Picture Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Picture).BackColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Barcode Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Barcode).BackColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.OleObject Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.OleObject).BackColor = setColor
                    End If

                Case 2
                    If TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.CheckBox Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.CheckBox).ForeColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Label Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.TextBox Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.RichTextBox Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.RichTextBox).ForeColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Barcode Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Barcode).ForeColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Shape Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Shape).LineColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Picture Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Picture).LineColor = setColor
                    ElseIf TypeOf obj Is GrapeCity.ActiveReports.SectionReportModel.Line Then
                        DirectCast(obj, GrapeCity.ActiveReports.SectionReportModel.Line).LineColor = setColor
                    End If
            End Select

        End Sub

#End Region

#Region "Method"

        ''' <summary>
        ''' カテゴリ色を取得（印刷可能データの場合のみ色を返す）
        ''' </summary>
        ''' <param name="Category">対象カテゴリ</param>
        ''' <returns>取得した色</returns>
        ''' <remarks></remarks>
        Protected Function GetCategoryColor(ByVal Category As ZaiFwConst.Category) As ZaiFwConst.CategoryColor
            ' The colour comes from the colour setting service. When the default printer is not
            ' set to print in colour, any colour other than none becomes black, and none stays
            ' none.
            Dim retColor As ZaiFwConst.CategoryColor = ZaiFwConst.CategoryColor.none
            Dim logic As New ZaiFwColorSettingLogicGW
            retColor = logic.GetCategoryColor(UserContext, Category)

            ' 得た色が印刷可能データでない場合は色を白黒に
            If retColor <> ZaiFwConst.CategoryColor.none Then
                If PrinterLocalSettings.Instance.GetPrintSetting("").Color = False Then
                    retColor = ZaiFwConst.CategoryColor.black
                End If
            End If

            Return retColor
        End Function

        ''' <summary>
        ''' カテゴリ色リスト取得（シーケンスの昇順に返す）
        ''' </summary>
        ''' <param name="CategoryColor">対象カテゴリ色</param>
        ''' <returns></returns>
        ''' <remarks>ここでは処理していませんが、取得先の処理で印刷可能データである場合のキーを変更しています
        ''' （取得するリストの値がマスタに登録されているカラーコードと異なる場合があります）</remarks>
        Protected Function GetCategoryColorList(ByVal CategoryColor As ZaiFwConst.CategoryColor) As ZaiCategoryColorData()
            ' The list is returned as the service gives it. ReportStart and GetColor look entries
            ' up by KeyWord, so their order does not matter here.
            Dim logic As New ZaiFwColorSettingLogicGW
            Return logic.GetCategoryColorList(UserContext, CategoryColor)
        End Function

        ''' <summary>
        ''' キーワードに合致した色を取得する
        ''' </summary>
        ''' <param name="ColorList">検索するリスト</param>
        ''' <param name="KeyWord">検索するキーワード</param>
        ''' <returns>検索した色</returns>
        ''' <remarks></remarks>
        Protected Function GetColor(ByVal ColorList() As ZaiCategoryColorData, ByVal KeyWord As String) As Color
            ' Returns the first entry whose KeyWord matches exactly. If nothing matches, it
            ' returns the default Color, which ColorSetting treats as "no colour". A ColorList of
            ' Nothing throws.
            Dim retColor As Color
            For Each itemColor As ZaiCategoryColorData In ColorList
                If Equals(itemColor.KeyWord, KeyWord) Then
                    retColor = ColorTranslator.FromHtml(itemColor.Color)
                    Exit For
                End If
            Next

            Return retColor
        End Function

        ''' <summary>
        ''' 		数字項目に符号マイナス・費用額の場合は額と符号を逆に出力する書式（表示書式)を取得する。
        ''' </summary>
        ''' <param name="FormatString">基本書式</param>
        ''' <returns>表示書式</returns>
        ''' <remarks></remarks>
        Protected Function GetOutputFormat(ByVal FormatString As String) As String
            ' Builds a two-section number format, where the second section is used for negative
            ' values and shows the absolute value after the prefix. For example, "#,##0" gives
            ' "#,##0;△#,##0" when IsDelta is True and "#,##0;-#,##0" when it is False.
            Dim retStr As String = String.Empty
            retStr += FormatString
            retStr += ";"
            retStr += CStr(IIf(IsDelta, "△", "-"))
            retStr += FormatString
            Return retStr
        End Function


        ''' <summary>
        ''' 		数字項目に符号マイナス・費用額の場合は額と符号を逆に出力する書式（表示書式)を取得する。
        ''' </summary>
        ''' <param name="FormatString">基本書式</param>
        ''' <returns>表示書式</returns>
        ''' <remarks></remarks>
        Protected Function GetOutputFormatWithBrackets(ByVal FormatString As String) As String
            ' Same as GetOutputFormat, but both sections are wrapped in brackets. For example,
            ' "#,##0" with IsDelta True gives "(#,##0);(△#,##0)".
            Return String.Format("({0});({1}{0})", FormatString, If(IsDelta, "△", "-"))
        End Function

        ''' <summary>
        ''' 任意のセクションのRichTextBoxがボールドなら、強調(ボールド)で表示を行う。
        ''' </summary>
        ''' <param name="sect">強調(ボールド)表示するRichTextBoxを含むセクション</param>
        ''' <remarks></remarks>
        Protected Overloads Sub SetBoldRichText(ByVal sect As GrapeCity.ActiveReports.SectionReportModel.Section)
            ' A section of Nothing is ignored. Because IsBold returns False as shown, the base
            ' overload is not called.
            If sect IsNot Nothing Then
                If IsBold() = True Then
                    Me.SetBoldRichText(sect, True)
                End If
            End If
        End Sub

        ''' <summary>
        ''' BoldOutputがTrueでかつZAI帳票専用の「強調(ボールド)」が 1=ボールドに設定される場合はTrueを返す。
        ''' </summary>
        ''' <returns>強調(ボールド)表示する場合=True、しない場合=False</returns>
        ''' <remarks></remarks>
        Protected Function IsBold() As Boolean
            ' Always returns False, so every bold path in this class stays off regardless of
            ' BoldOutputPermit.
            Return False
        End Function


        ''' <summary>
        '''  全角スペースを半角スペース2つに変換する
        ''' </summary>
        ''' <param name="str">変換する文字列</param>
        ''' <returns>変換した文字列</returns>
        ''' <remarks></remarks>
        Protected Function ConvertSpaceFullToHalf(ByVal str As String) As String

            Return Replace(str, "　", "  ", 1, -1, CompareMethod.Binary)
        End Function

        ''' <summary>
        ''' String に元号年に変換する
        ''' </summary>
        ''' <param name="val">年を返す</param>
        ''' <returns>元号年に変換した値(String)</returns>
        ''' <remarks></remarks>
        Protected Function ReplaceGannen(ByVal val As Integer) As String

            ' Year 1 is shown as "元" and 0 as an empty string. Other values are right-aligned in
            ' two characters, so 5 gives " 5" and 12 gives "12".
            If val = 1 Then
                Return "元"
            ElseIf val = 0 Then
                Return String.Empty
            Else
                Return String.Format("{0,2}", val)
            End If

        End Function

        ''' <summary>
        ''' 人数セット
        ''' </summary>
        ''' <param name="target">対象テキストボックス</param>
        ''' <param name="outputNinzu">人数</param>
        ''' <remarks></remarks>
        Protected Sub SetNinzu(ByVal target As GrapeCity.ActiveReports.SectionReportModel.TextBox, ByVal outputNinzu As Decimal)
            ' When ZaiFwUIUtil.IsShosu reports true, the count uses two decimals, otherwise an
            ' integer pattern. Both go through GetOutputFormat, so a negative count gets the "△"
            ' or "-" sign chosen for this report.
            If ZaiFwUIUtil.IsShosu(outputNinzu) Then
                target.OutputFormat = Me.GetOutputFormat("##0.00")
            Else
                target.OutputFormat = Me.GetOutputFormat("###")
            End If
            target.Value = outputNinzu
        End Sub

#End Region


        ''' <summary>
        ''' Resolved lazily on first read and then cached. A subreport whose parent is a
        ''' ZaiFwAREditBase takes the parent's value, and other reports ask the basic info service.
        ''' </summary>
        Public ReadOnly Property IsShohizeigakuOutput() As Boolean
            Get
                If m_IsShohizeigakuOutput Is Nothing Then

                    If Me.ParentReport IsNot Nothing AndAlso _
                    TypeOf (Me.ParentReport) Is ZaiFwAREditBase Then

                        m_IsShohizeigakuOutput = CType(Me.ParentReport, ZaiFwAREditBase).IsShohizeigakuOutput

                    Else
                        Dim basicInfo As ZaiBasicInfoData
                        Dim logicGw As New ZaiFwBasicInfoLogicGW
                        basicInfo = logicGw.GetBasicInfoData(UserContext)

                        Try
                            ' Missing or empty basic info data defaults to True. Otherwise the
                            ' first row's ShiwakeFirstInputKbn, converted to Boolean, is cached.
                            If basicInfo Is Nothing OrElse basicInfo.M_ZaiBasicInfo.Rows.Count = 0 Then
                                m_IsShohizeigakuOutput = True
                                Return m_IsShohizeigakuOutput.Value
                            End If
                            m_IsShohizeigakuOutput = basicInfo.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn
                            Return m_IsShohizeigakuOutput.Value

                        Finally
                            ' The data set is disposed in Finally after the value is read,
                            ' including on the early return for an empty table.
                            If basicInfo IsNot Nothing Then
                                basicInfo.Dispose()
                            End If
                        End Try

                    End If
                End If

                ' Reached on later reads and in the parent branch, where the cache has already
                ' been filled.
                Return m_IsShohizeigakuOutput.Value
            End Get
        End Property

    End Class

End Namespace
