' Builds an in-memory document of pages from a sequence of calls. FormOpen starts a page that
' holds a Form item and the form's fixed labels, the writing methods append Kind/Name/Text items
' to that page, and FormClose adds the page to the shared SectionDocument. Every write goes
' through AddItem, which drops it silently while no page is open, so writes must come between
' FormOpen and FormClose. Output closes any open page, then prints or saves the whole document.
' The derived engine adds shading and keyword color items built from keyword/color pairs.
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 帳票エンジンの基本クラス。編集クラス(EditBase)は帳票定義体(フォーム)を開き、
    ''' 名前の付いた項目に値を書いて閉じる。エンジンは開いたフォームごとに1ページを作る。
    ''' </summary>
    Public MustInherit Class EngineBase

        ''' <summary>利用者情報</summary>
        Public Property UserContext As UserContextData
        ''' <summary>出力中の帳票の出力情報</summary>
        Public Property OutputInfo As OutputInfoItem

        ''' <summary>作ったページ</summary>
        Private ReadOnly m_Document As New SectionDocument()
        ''' <summary>開いているページ（フォームを閉じるとNothing）</summary>
        Private m_Page As Page
        ''' <summary>開いているフォームの名前</summary>
        Private m_FormName As String = String.Empty
        ''' <summary>出力するレイヤ（空は全レイヤ）</summary>
        Private m_Layers As String = String.Empty

        ''' <summary>作ったページ</summary>
        Public ReadOnly Property Document As SectionDocument
            Get
                ' The same instance is kept for the engine's lifetime, and the pages from each
                ' FormOpen/FormClose pair pile up in it until Output.
                Return m_Document
            End Get
        End Property

        ''' <summary>開いているフォームの名前</summary>
        Protected ReadOnly Property FormName As String
            Get
                Return m_FormName
            End Get
        End Property

        ''' <summary>
        ''' 帳票定義体を開き、新しいページを始める
        ''' </summary>
        ''' <param name="formName">帳票定義体名</param>
        ''' <param name="newPage">True:新しいページに出力する</param>
        Public Overridable Sub FormOpen(ByVal formName As String, Optional ByVal newPage As Boolean = True)
            ' Opening a form while a page is still open closes that page first, so it is kept
            ' rather than lost. newPage is never read, so every call starts a new page.
            If m_Page IsNot Nothing Then
                FormClose()
            End If
            m_FormName = formName
            ' The layer selection is reset for each page, so LayerSet must be called again after
            ' each FormOpen.
            m_Layers = String.Empty
            m_Page = New Page()
            m_Page.Width = 8.268056!
            m_Page.Height = 11.69291!
            ' The first item of every page names the form the page was opened from.
            m_Page.Items.Add(New PageItem With {.Kind = "Form", .Name = formName, .Text = formName})
            ' FixedItems returns a 0-row array for unknown or Nothing names, so this loop then
            ' adds nothing. For "ZaiBmGyosekiHyokaOutputEdit" it adds three labels, such as name
            ' "Midashi(11)" with its heading text.
            Dim fixedItems As String(,) = FormDefinitions.FixedItems(formName)
            For i As Integer = 0 To fixedItems.GetLength(0) - 1
                m_Page.Items.Add(New PageItem With {.Kind = "Label", .Name = fixedItems(i, 0), .Text = fixedItems(i, 1)})
            Next
            ' The document takes the name of the first form opened, and later forms do not rename
            ' it.
            If String.IsNullOrEmpty(m_Document.Name) Then
                m_Document.Name = formName
            End If
        End Sub

        ''' <summary>
        ''' 帳票定義体を閉じ、ページを確定する
        ''' </summary>
        Public Overridable Sub FormClose()
            ' With no open page, including a repeated call, this does nothing, which lets FormOpen
            ' and Output call it without checking first.
            If m_Page Is Nothing Then
                Return
            End If
            m_Document.Pages.Add(m_Page)
            m_Page = Nothing
        End Sub

        ''' <summary>
        ''' 出力するレイヤを指定する（"A,B"）
        ''' </summary>
        Public Overridable Sub LayerSet(ByVal layers As String)
            ' The Layer item on the page is the only record that reaches the document, and it is
            ' dropped if no page is open.
            m_Layers = layers
            AddItem("Layer", "", layers)
        End Sub

        ''' <summary>
        ''' 項目に値を書く
        ''' </summary>
        ''' <param name="name">項目名</param>
        ''' <param name="value">値（Nothing/DBNullは空）</param>
        Public Overridable Sub Text(ByVal name As String, ByVal value As Object)
            ' Nothing and DBNull become an empty string. Other values go through Convert.ToString
            ' with the current culture, unlike SetItem's invariant culture, so 1234.5 may be
            ' written with the locale's decimal separator.
            AddItem("Text", name, If(value Is Nothing OrElse TypeOf value Is DBNull, String.Empty, Convert.ToString(value)))
        End Sub

        ''' <summary>項目の表示・非表示</summary>
        Public Overridable Sub Visible(ByVal name As String, ByVal isVisible As Boolean)
            ' Attributes are appended as separate items named after the target item rather than
            ' changing an existing item, so a second call for the same name adds another entry.
            SetItem(name, "Visible", isVisible)
        End Sub

        ''' <summary>項目の太字</summary>
        Public Overridable Sub Bold(ByVal name As String, ByVal isBold As Boolean)
            SetItem(name, "Bold", isBold)
        End Sub

        ''' <summary>項目の文字サイズ</summary>
        Public Overridable Sub Font(ByVal name As String, ByVal size As Double)
            ' The size is written in invariant culture, for example "10.5", whatever the locale.
            SetItem(name, "Font", size)
        End Sub

        ''' <summary>画像項目に画像ファイルを指定する</summary>
        Public Overridable Sub ImagePath(ByVal name As String, ByVal path As String)
            AddItem("Image", name, path)
        End Sub

        ''' <summary>
        ''' レイヤの出力位置をずらす
        ''' </summary>
        ''' <param name="offsetX">横方向のずれ(mm)</param>
        ''' <param name="offsetY">縦方向のずれ(mm)</param>
        ''' <param name="baseLayer">基準レイヤ（Nothingはなし）</param>
        ''' <param name="layers">ずらすレイヤ</param>
        Public Overridable Sub SetLayerOffset(ByVal offsetX As Double, ByVal offsetY As Double, ByVal baseLayer As String, ByVal layers As String())
            ' The item name is the layers joined with commas ({"A","B"} gives "A,B", Nothing gives
            ' ""), and the text is "x,y" in invariant culture (1.5 and -2 give "1.5,-2").
            ' baseLayer is not recorded.
            AddItem("LayerOffset", If(layers Is Nothing, "", String.Join(",", layers)), String.Format(Globalization.CultureInfo.InvariantCulture, "{0},{1}", offsetX, offsetY))
        End Sub

        ''' <summary>両面印刷の指定</summary>
        Public Overridable Sub Duplex(ByVal isDuplex As Boolean)
            AddItem("Duplex", "", isDuplex.ToString())
        End Sub

        ''' <summary>出力先のシートを選ぶ（Excel以外では何もしない）</summary>
        Public Overridable Sub Sheet(ByVal sheetName As String)
        End Sub

        ''' <summary>シートを削除する（Excel以外では何もしない）</summary>
        Public Overridable Sub SheetDelete(ByVal sheetName As String)
        End Sub

        ''' <summary>
        ''' 作ったページを出力する（印刷はプリンタ代わりのファイル、それ以外は指定のファイル）
        ''' </summary>
        ''' <returns>書いたファイル</returns>
        Public Overridable Function Output(ByVal kind As OutputSyurui, ByVal filePath As String) As String
            ' The open page is closed first so it is included. The pages are not cleared here, so
            ' a second Output writes all of them again.
            FormClose()
            ' Print, or any kind with an empty or Nothing path, goes to printing, and every other
            ' kind is saved to filePath.
            If kind = OutputSyurui.Print OrElse String.IsNullOrEmpty(filePath) Then
                m_Document.Print(False, False)
            Else
                m_Document.Save(filePath)
            End If
            ' The returned path is read from the document after printing or saving.
            Return m_Document.LastOutputPath
        End Function

        ''' <summary>開いているページに1項目を加える（ページがなければ何もしない）</summary>
        Protected Sub AddItem(ByVal kind As String, ByVal name As String, ByVal value As String)
            ' Items written while no form is open are discarded without error.
            If m_Page Is Nothing Then
                Return
            End If
            m_Page.Items.Add(New PageItem With {.Kind = kind, .Name = name, .Text = value})
        End Sub

        ''' <summary>開いているページの項目の属性を書く</summary>
        Private Sub SetItem(ByVal name As String, ByVal attr As String, ByVal value As Object)
            ' Invariant culture turns Booleans into "True"/"False" and writes numbers without
            ' locale separators.
            AddItem(attr, name, Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
        End Sub

    End Class

    ''' <summary>
    ''' 帳票定義体による帳票エンジン（印刷・プレビュー・PDF）
    ''' </summary>
    Public Class EngineCOReportsDotNet
        Inherits EngineBase

        ''' <summary>増減項目に網掛けをする</summary>
        Public Sub AmikakeSetting()
            AddItem("Amikake", "", "")
        End Sub

        ''' <summary>名前に含むキーワードごとに背景色を付ける</summary>
        Public Sub BackColorSetting(ByVal colors As CORColorSettingData())
            ColorItems("BackColor", colors)
        End Sub

        ''' <summary>名前に含むキーワードごとに文字色を付ける</summary>
        Public Sub ForeColorSetting(ByVal colors As CORColorSettingData())
            ColorItems("ForeColor", colors)
        End Sub

        ''' <summary>
        ''' 欄外に文字または画像（著作権表示・印刷時刻）を出す
        ''' </summary>
        Public Sub DrawInfo(ByVal text As String, ByVal fontName As String, ByVal imagePath As String, ByVal align As FwkConst.ReportAlign, ByVal layer As String, ByVal offsetX As Double, ByVal offsetY As Double)
            ' Only text and imagePath are recorded, each named by the align value, and either one
            ' may be empty on its own. fontName, layer and the offsets are not used.
            If Not String.IsNullOrEmpty(text) Then
                AddItem("Info", align.ToString(), text)
            End If
            If Not String.IsNullOrEmpty(imagePath) Then
                AddItem("InfoImage", align.ToString(), imagePath)
            End If
        End Sub

        Private Sub ColorItems(ByVal kind As String, ByVal colors As CORColorSettingData())
            ' A Nothing array adds nothing and Nothing entries are skipped. Each entry adds one
            ' item named by its keyword with the color in HTML form, for example
            ' Color.FromArgb(255, 128, 0) gives "#FF8000".
            If colors Is Nothing Then
                Return
            End If
            For Each c As CORColorSettingData In colors
                If c IsNot Nothing Then
                    AddItem(kind, c.KeyWord, System.Drawing.ColorTranslator.ToHtml(c.Color))
                End If
            Next
        End Sub

    End Class

    ''' <summary>
    ''' キーワードと色の組（帳票エンジンの色設定）
    ''' </summary>
    Public Class CORColorSettingData
        ''' <summary>
        ''' Both values are set only in this constructor, and the properties are read-only.
        ''' </summary>
        Public Sub New(ByVal keyWord As String, ByVal color As System.Drawing.Color)
            Me.KeyWord = keyWord
            Me.Color = color
        End Sub
        Public ReadOnly Property KeyWord As String
        Public ReadOnly Property Color As System.Drawing.Color
    End Class

End Namespace
