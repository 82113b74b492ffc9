' Provides shared editing logic for reports. It applies per-category colours to a COReports
' engine, places a trademark image and a print time stamp in the page margins for COReports or
' Excel engines, and offers formatting helpers for counts, era years and bracketed amounts.
' Settings come from service-gateway logic objects and are cached in instance fields, keyed by
' class name or colour category. As a result, one instance reuses fetched margin data, colour
' lists, the trademark path and the tax-output flag across calls. ColorSetting calls
' GetCategoryColor, which reduces colours to a single one on a monochrome printer, and then
' GetCategoryColorList; a chart-image helper rescales a metafile and falls back to the original
' path on any error.
Imports System.Drawing
Imports System.Drawing.Imaging

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Namespace Zai.Fw.Report

	''' <summary>
	''' ZaiFW帳票共通編集ロジッククラス
	''' </summary>
	''' <remarks></remarks>
	Public Class ZaiFwEditBase
		Inherits EditBase

        ''' <summary>帳票マージン情報のクラス名</summary>
        Private m_ClassName As String = String.Empty
		''' <summary>印字範囲データ格納場所</summary>
		Private m_MarginData As ZaiOutputMarginData
		''' <summary>色データ格納場所</summary>
		Private m_ZaiCategoryColorData() As ZaiCategoryColorData
		''' <summary>設定色カテゴリー(-1は未設定)</summary>
		Private m_CategoryColor As Integer = -1
		''' <summary>金額太字出力区分のデフォルト値</summary>
		Private m_ChohyoFontBoldKbn As String = String.Empty

		''' <summary>商標登録画像のパス</summary>
		Private trademarkPath As String = String.Empty
		''' <summary>商標登録画像のデフォルト表示位置</summary>
		Private tradeAlign As FwkConst.ReportAlign
		''' <summary>消費税額出力有無</summary>
		Private m_IsShohizeigakuOutput As Boolean? = Nothing

		''' <summary>
		''' 出力設定
		''' </summary>
		''' <param name="Report">レポートオブジェクト</param>
		''' <param name="info">出力情報オブジェクト</param>
		''' <remarks></remarks>
		Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
		End Sub

		''' <summary>
		''' 色の設定
		''' </summary>
		''' <param name="Report">レポートオブジェクト</param>
		''' <param name="info">出力情報オブジェクト</param>
		''' <param name="Category">カテゴリー</param>
		''' <remarks></remarks>
		Public Sub ColorSetting(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal Category As ZaiFwConst.Category)
			'コンバータ色設定
			'増減可変部分(階層による太さの設定)
			If Category = ZaiFwConst.Category.Kara Then
				' The Kara category gets no colour or hatching at all, and nothing is sent to the
				' engine.
				Return
			End If
			' The colour category is resolved first because GetCategoryColor replaces any non-None
			' colour with A on a monochrome printer, and the list fetched next must match that
			' result.
			Dim CategoryColor As ZaiFwConst.CategoryColor = GetCategoryColor(Category)
			' The list is cached by category in m_ZaiCategoryColorData, so repeated calls with the
			' same colour do not go back to the gateway.
			Dim List As ZaiCategoryColorData() = GetCategoryColorList(CategoryColor)
			' Only the COReports engine is coloured; for any other engine type the method ends
			' without changes.
			If TypeOf Report Is EngineCOReportsDotNet Then
				Dim CRepo As EngineCOReportsDotNet = DirectCast(Report, EngineCOReportsDotNet)
				'増減ハッチング
				If CategoryColor = ZaiFwConst.CategoryColor.None Then
					' With no colour assigned, hatching is set up instead, and the colour arrays
					' below are still sent.
					CRepo.AmikakeSetting()
				End If

				' Three background slots for keywords b1 to b3; a keyword missing from the list
				' leaves its slot Nothing.
				Dim ColorB() As CORColorSettingData = New CORColorSettingData(2) {}
				' Three foreground slots for keywords c1 to c3, filled the same way.
				Dim ColorC() As CORColorSettingData = New CORColorSettingData(2) {}
				For Each col As ZaiCategoryColorData In List
					' Colour strings are read as HTML colours, for example "#FF0000" or a named
					' colour.
					Dim c As Color = ColorTranslator.FromHtml(col.Color)
					' Unknown keywords are ignored, and a repeated keyword overwrites the earlier
					' entry, so the last one in the list wins.
					Select Case col.KeyWord
						Case "b1"
							ColorB(0) = New CORColorSettingData("_b1", c)
						Case "b2"
							ColorB(1) = New CORColorSettingData("_b2", c)
						Case "b3"
							ColorB(2) = New CORColorSettingData("_b3", c)
						Case "c1"
							ColorC(0) = New CORColorSettingData("_c1", c)
						Case "c2"
							ColorC(1) = New CORColorSettingData("_c2", c)
						Case "c3"
							ColorC(2) = New CORColorSettingData("_c3", c)
					End Select
				Next

				' Each keyword reaches the engine under a target name with a leading underscore,
				' such as b1 as "_b1".
				CRepo.BackColorSetting(ColorB)
				CRepo.ForeColorSetting(ColorC)
			End If
		End Sub

		''' <summary>
		''' 右上にサービス案内テキストと商標（トレード）画像
		''' 右下にサービス案内テキストとタイムスタンプテキスト
		''' </summary>
		''' <param name="Report">レポートオブジェクト</param>
		''' <param name="info">出力情報オブジェクト</param>
		''' <param name="ClassName">クラス名</param>
		''' <param name="TargetLayer">対象レイヤ</param>
		''' <param name="isBackSide">true:裏面/false:表面 デフォルトは表面</param>
		''' <remarks></remarks>
		Public Sub DrawInfo(ByVal Report As EngineBase, ByVal info As OutputInfoItem, Optional ByVal ClassName As String = "", Optional ByVal TargetLayer As String = "", Optional ByVal OffsetX As Double = 0, Optional ByVal isBackSide As Boolean = False)
			' An empty class name falls back to the runtime type name, so a derived report uses
			' its own margin settings by default.
			If Equals(ClassName, "") Then
                ClassName = Me.GetType.Name
            End If

			' キー(クラスの名前)が前回と異なっていれば再度情報取得
			If m_ClassName <> ClassName Then
				' Margin data is refetched only when the class name differs from the previous
				' call; otherwise the cached data is reused.
				Dim zaiFwRangaiSetteiLogic As New ZaiFwRangaiSetteiLogicGW()
				m_MarginData = zaiFwRangaiSetteiLogic.GetOneMarginData(UserContext, ClassName)
                m_ClassName = ClassName
			End If

			' No table or no row means there are no margin settings, so nothing is drawn.
			If m_MarginData.Tables.Count = 0 Then
				Return
			End If

			If m_MarginData.M_ZaiOutputMargin.Rows.Count = 0 Then
				Return
			End If

            ' Only the first margin row is read.
            Dim row As ZaiOutputMarginData.M_ZaiOutputMarginRow = m_MarginData.M_ZaiOutputMargin(0)
            Dim outputTrade As Boolean = NullReplace.NBool(row.NTrademarkOutputKbn)
            Dim outputTimeStamp As Boolean = NullReplace.NBool(row.NTimeStampOutputKbn)

            ' Nothing is drawn when both the trademark and the time stamp are switched off.
            If outputTrade = False And outputTimeStamp = False Then
                Return
            End If

            Dim offsetXTrade As Double = 0
            Dim offsetXTimeStamp As Double = 0

            If outputTrade Then
                ' The path is looked up only while it is still empty, so the first path found is
                ' reused by later calls on this instance. A kind other than "1" or "2", or kind
                ' "1" for a Komonsaki user, leaves it empty, and the lookup is tried again next
                ' time.
                If trademarkPath = String.Empty Then
                    If row.TrademarkKbn = "1" Then
                        If Not UserContext.User.IsKomonsakiUser Then
                            trademarkPath = UIUtil.GetTrademarkImage(UserContext, 0, PrinterLocalSettings.Instance.GetPrintSetting("").Color)
                        End If
                    ElseIf row.TrademarkKbn = "2" Then
                        trademarkPath = UIUtil.GetTrademarkImage(UserContext, 1, PrinterLocalSettings.Instance.GetPrintSetting("").Color)
                    End If
                End If

                ' OffsetX moves left-aligned items only on the front side and right-aligned items
                ' only on the back side. Example with OffsetX 10: position "1" gives 10 on the
                ' front and 0 on the back; position "2" gives 0 on the front and 10 on the back.
                Select Case row.TrademarkPosKbn
                    Case "1"
                        tradeAlign = FwkConst.ReportAlign.Left
                        offsetXTrade = If(isBackSide, 0, OffsetX)
                    Case "2"
                        tradeAlign = FwkConst.ReportAlign.Right
                        offsetXTrade = If(isBackSide, OffsetX, 0)
                    Case "3"
                        tradeAlign = FwkConst.ReportAlign.LeftLower
                        offsetXTrade = If(isBackSide, 0, OffsetX)
                    Case "4"
                        tradeAlign = FwkConst.ReportAlign.RightLower
                        offsetXTrade = If(isBackSide, OffsetX, 0)
                    ' Any other position code puts the trademark at the lower right.
                    Case Else
                        tradeAlign = FwkConst.ReportAlign.RightLower
                        offsetXTrade = If(isBackSide, OffsetX, 0)
                End Select
			End If

			Dim timeStamp As String
			Dim tsAlign As FwkConst.ReportAlign
            If outputTimeStamp Then
                Dim nowDateTime As DateTime = DateTime.Now
                ' The hour uses the 24-hour clock without a leading zero, so 2:05 in the afternoon
                ' prints as 14:05 after the date.
                timeStamp = nowDateTime.ToString("yyyy/MM/dd H:mm")

                Select Case row.TimeStampPosKbn
                    Case "1"
                        tsAlign = FwkConst.ReportAlign.Left
                        offsetXTimeStamp = If(isBackSide, 0, OffsetX)
                    Case "2"
                        tsAlign = FwkConst.ReportAlign.Right
                        offsetXTimeStamp = If(isBackSide, OffsetX, 0)
                    Case "3"
                        tsAlign = FwkConst.ReportAlign.LeftLower
                        offsetXTimeStamp = If(isBackSide, 0, OffsetX)
                    Case "4"
                        tsAlign = FwkConst.ReportAlign.RightLower
                        offsetXTimeStamp = If(isBackSide, OffsetX, 0)
                    ' Any other position code puts the time stamp at the right, not at the lower
                    ' right used for the trademark.
                    Case Else
                        tsAlign = FwkConst.ReportAlign.Right
                        offsetXTimeStamp = If(isBackSide, OffsetX, 0)
                End Select
            End If

            If TypeOf Report Is EngineCOReportsDotNet Then
                Dim corReport As EngineCOReportsDotNet = DirectCast(Report, EngineCOReportsDotNet)
                ' The trademark image and the time stamp are drawn in two separate calls on the
                ' given layer, each with its own alignment and offset.
                corReport.DrawInfo("", "", If(outputTrade, trademarkPath, String.Empty), tradeAlign, TargetLayer, offsetXTrade, 0)
                corReport.DrawInfo(timeStamp, "", "", tsAlign, TargetLayer, offsetXTimeStamp, 0)
            ElseIf TypeOf Report Is EngineExcel Then
                Dim excelReport As EngineExcel = DirectCast(Report, EngineExcel)
                ' The Excel engine takes the time stamp and the image in one call with the
                ' time-stamp alignment only; the offsets and the target layer are not passed.
                excelReport.DrawInfo(timeStamp, tsAlign, If(outputTrade, trademarkPath, String.Empty))
            End If
        End Sub

		''' <summary>
		''' 色カテゴリの取得
		''' </summary>
		''' <param name="Category">カテゴリー</param>
		''' <returns>色カテゴリ</returns>
		''' <remarks></remarks>
		Protected Function GetCategoryColor(ByVal Category As ZaiFwConst.Category) As ZaiFwConst.CategoryColor
			Dim cat As ZaiFwConst.CategoryColor = ZaiFwConst.CategoryColor.None
			Dim zaiFwColorLogic As New ZaiFwColorSettingLogicGW()
			' The gateway result replaces the None default set above.
			cat = zaiFwColorLogic.GetCategoryColor(UserContext, Category)

			'無色でない場合モノクロ印刷なら単色にする
			If cat <> ZaiFwConst.CategoryColor.None Then
				' Monochrome output collapses every colour category to A, while None stays None,
				' so hatching is still used for it.
				If Not PrinterLocalSettings.Instance.GetPrintSetting("").Color Then
					cat = ZaiFwConst.CategoryColor.A
				End If
			End If

			Return cat
		End Function

		''' <summary>
		''' 色リストの取得
		''' </summary>
		''' <param name="CategoryColor">色カテゴリを指定:A-L</param>
		''' <returns>色リスト</returns>
		''' <remarks></remarks>
		Protected Function GetCategoryColorList(ByVal CategoryColor As ZaiFwConst.CategoryColor) As ZaiCategoryColorData()

			' 比較し、指定したカスタマシートカテゴリカラーが前回と異なっていれば再度読込
			If m_CategoryColor = -1 OrElse m_CategoryColor <> CategoryColor Then
				' A value of -1 marks that no category has been loaded yet; any change of category
				' fetches a new list and replaces the cached one.
				Dim zaiFwColorLogic As New ZaiFwColorSettingLogicGW()
				m_ZaiCategoryColorData = zaiFwColorLogic.GetCategoryColorList(UserContext, CategoryColor)

				m_CategoryColor = CategoryColor
			End If


			' The cached array itself is returned, so a caller that alters it also alters what
			' later calls receive.
			Return m_ZaiCategoryColorData
		End Function

		''' <summary>
		''' ExColor取得
		''' </summary>
		''' <param name="ColorList">色リスト</param>
		''' <param name="KeyWord">キーワード</param>
		''' <returns>ExColor色情報</returns>
		''' <remarks></remarks>
		Protected Function GetExColor(ByVal ColorList() As ZaiCategoryColorData, ByVal KeyWord As String) As Integer
			' -1 is returned when no entry has the keyword; matching is case-sensitive, and the
			' first match wins.
			Dim exColor As Integer = -1
			For Each col As ZaiCategoryColorData In ColorList
				If Equals(col.KeyWord, KeyWord) Then
					exColor = col.ExColor
					Exit For
				End If
			Next

			Return exColor
		End Function

#Region "Set値なし"

		''' <summary>
		''' 全体的に太字にする
		''' </summary>
		''' <param name="report"></param>
		''' <remarks></remarks>
        Public Sub SetBoldAll(report As EngineBase)
		End Sub

#End Region

#Region "印数設定"

        Protected Sub SetNinzu(report As EngineBase, targetName As String, outputNinzu As Decimal)
            ' When IsShosu is true, the count prints with exactly two decimals and a leading zero,
            ' for example 1.5 as "1.50"; otherwise the format drops unneeded decimal digits. Both
            ' are right-set to width 9.
            If ZaiFwUIUtil.IsShosu(outputNinzu) Then
                report.Text(targetName, Strings.RSetFormat(outputNinzu, "#####0.00", 9))
            Else
                report.Text(targetName, Strings.RSetFormat(outputNinzu, "######.##", 9))
            End If

        End Sub

#End Region

#Region "漢数字（一：元　年号欄の場合には表に出さない）"

        ''' <summary>
		''' 漢数字（一：元)<br/>
		''' （漢数字の一を出して欲しい場合は、models.xmlにformatの中で、val:customを追記すればよい）
		''' </summary>
		''' <param name="val"></param>
		''' <returns></returns>
		''' <remarks></remarks>
        Protected Function ReplaceGannen(val As Integer) As String
            ' Year 1 prints as the first-year character instead of a number.
            If val = 1 Then
                Return "元"
            End If
            ' Zero prints nothing.
            If val = 0 Then
                Return String.Empty
            End If
            ' Other values are right-aligned in at least two characters, for example 5 as " 5";
            ' wider values such as 123 are not cut.
            Return String.Format("{0,2}", val)
        End Function

#End Region

#Region "括弧付き数値のフォーマット"

        ''' <summary>
		''' 括弧付き数値のフォーマット
		''' </summary>
		''' <param name="value">フォーマット対象の数値</param>
		''' <param name="formatString">フォーマット文字列</param>
		''' <param name="length">フォーマット文字列長</param>
		''' <param name="minusReplacement">マイナス記号置換（'-'を'△'に置き換える)</param>
		''' <returns>フォーマット後文字列</returns>
		''' <remarks></remarks>
        Function RSetFormatWithBrackets(value As Decimal, formatString As String, length As Integer, minusReplacement As Boolean) As String
            ' Example: -1234 with "#,##0" gives "(-1,234)", and with minusReplacement it gives
            ' "(△1,234)"; the group separator follows the current culture.
            Dim result As String = "(" & Microsoft.VisualBasic.Format(value, formatString) & ")"
            If minusReplacement Then
                result = result.Replace("-", "△")
            End If

            ' A length of zero returns an empty string.
            If length = 0 Then
                Return Microsoft.VisualBasic.Right(result, length)
            End If
            ' Right keeps the last length characters, and RSet pads on the left to that width.
            ' With length 10, "(△1,234)" becomes "  (△1,234)"; with length 5, it is cut to
            ' ",234)".
            Return Microsoft.VisualBasic.RSet(Microsoft.VisualBasic.Right(result, length), length)

        End Function

#End Region

        ''' <summary>消費税額(本則課税)出力区分</summary>
        Public ReadOnly Property IsShohizeigakuOutput As Boolean
            Get
                ' The flag is fetched once per instance and then kept in the nullable field.
                If Not m_IsShohizeigakuOutput.HasValue Then
                    Dim zaiBasicInfoLogic As New ZaiFwBasicInfoLogicGW()
                    ' The Using block disposes the fetched data set after the flag has been copied
                    ' out.
                    Using zaiBasicInfoData As ZaiBasicInfoData = zaiBasicInfoLogic.GetBasicInfoData(UserContext)
                        ' With no basic-info data, the flag defaults to True.
                        If zaiBasicInfoData Is Nothing OrElse zaiBasicInfoData.M_ZaiBasicInfo.Rows.Count = 0 Then
                            m_IsShohizeigakuOutput = True
                        Else
                            ' The flag is taken from ShiwakeFirstInputKbn of the first row.
                            m_IsShohizeigakuOutput = zaiBasicInfoData.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn
                        End If
                    End Using
                End If
                Return m_IsShohizeigakuOutput
            End Get
        End Property

        ''' <summary>
		''' チャートイメージを補正し、イメージパスを返す
		''' </summary>
		''' <param name="path">元のファイルが存在しているパス</param>
		''' <returns></returns>
		''' <remarks></remarks>
        Public Function GetCorrectionChartImagePath(path As String, width As Integer, height As Integer) As String
            Try

                ' The source metafile is opened only to read its size and draw it, and Using
                ' closes it before any path is returned.
                Using metafile As New Metafile(path)

                    ' A metafile already at the requested width and height is returned unchanged.
                    If metafile.Width <> width OrElse metafile.Height <> height Then

                        ' The corrected copy goes next to the source, with "_" prefixed to the
                        ' file name, so chart.emf becomes _chart.emf.
                        Dim correctionFilePath As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(path), "_" & System.IO.Path.GetFileName(path))

                        ' A screen graphics context supplies the reference device context that the
                        ' new metafile needs.
                        Using g As Graphics = Graphics.FromHwnd(System.IntPtr.Zero)
                            Dim hdc = g.GetHdc()
                            ' The ratio compares only the source and target widths, and the height
                            ' reuses it, so the drawn image keeps its aspect ratio. A zero source
                            ' width makes the ratio invalid, the CInt conversion throws, and the
                            ' catch returns the original path.
                            Dim sizeRatio = CType(width, Double) / CType(metafile.Width, Double)

                            Try
                                ' The frame of the new metafile is the requested size in pixels.
                                ' Example: a 400 by 300 source into 200 by 200 gives a ratio of
                                ' 0.5 and an image drawn at 200 by 150 in the top-left of the
                                ' frame.
                                Using newMetafile As New Metafile(correctionFilePath, hdc, New Rectangle(0, 0, width, height), MetafileFrameUnit.Pixel)
                                    Using newG As Graphics = Graphics.FromImage(newMetafile)
                                        newG.DrawImage(metafile, 0, 0, CInt(metafile.Width * sizeRatio), CInt(metafile.Height * sizeRatio))
                                    End Using
                                End Using
                            Finally
                                ' The device context must be released before g is disposed, and
                                ' the Finally block does this even when writing the new metafile
                                ' fails.
                                g.ReleaseHdc(hdc)
                            End Try
                        End Using

                        Return correctionFilePath
                    Else
                        Return path
                    End If

                End Using

            Catch ex As Exception
                '失敗しても喰ってしまえ
                Logger.Instance.WriteLine(LogLevel.ERROR_, "チャートイメージ補正エラー" & vbCrLf & ex.ToString)
                ' Any failure, such as an unreadable source file, is logged, and the original path
                ' is returned so the report can still use it.
                Return path
            End Try
        End Function

    End Class

End Namespace
