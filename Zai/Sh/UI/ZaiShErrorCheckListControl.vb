' Shows one error pattern's list of entries from a shared error-list dataset, or a no-data message
' grid when the first row for that pattern is marked as having no errors. The caller must set
' PatternID and ShohizeiErrorListOutputMeisai before the Load event, because the load handler
' filters and sorts that dataset's default view by the pattern ID and reads its first row. In the
' error branch the view is bound to the list grid, and the Kari and Kashi name cells are rewritten
' to include department codes. In both branches the control's height is resized to fit the visible
' grid, and any exception is reported through UIUtil.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle

<ClassVersionAttribute("10.2.0")> _
Public Class ZaiShErrorCheckListControl
    Inherits Zai.Fw2.UI.ZaiFw2ErrorCheckListControl

    ''' <summary>
    ''' エラーなしの行区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Const GyoKbnErrorNashi As Integer = 0

    ''' <summary>
    ''' エラーありの行区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Const GyoKbnerrorAri As Integer = 1

#Region " パブリック変数定義 "
    '▼▼▼  Drawing.Font, Drawing.Colorなどのシード時占有型の変数については
    '     C#でException発生するため、Intial文を設定してください。
#End Region

#Region " プライベート変数定義 "
    ''' <summary>
    ''' Inserted unquoted into the RowFilter, so it must be a value the ErrPatternID column can be
    ''' compared against.
    ''' </summary>
    Private m_PatternId As String
    ''' <summary>
    ''' The load handler works on its table's DefaultView, which is one shared view, so the filter
    ''' and sort set there stay on that view for other users of the same table.
    ''' </summary>
    Private m_ShohizeiErrorListOutputMeisai As CZaiShohizeiErrorListOutputMeisaiData
#End Region

#Region " プロパティ定義 "

    ''' <summary>
    ''' 画面に設定されているエラーパターンID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PatternID() As String
        Get
            Return m_PatternId
        End Get
        Set(ByVal value As String)
            m_PatternId = value
        End Set
    End Property

    ''' <summary>
    ''' 画面に設定されているエラーパターン名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PatternName() As String
        Get
            ' Backed directly by the label's text, with no separate field.
            Return lblSerchPattern.Text
        End Get
        Set(ByVal value As String)
            lblSerchPattern.Text = value
        End Set
    End Property

    ''' <summary>
    ''' エラーリスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property ShohizeiErrorListOutputMeisai() As CZaiShohizeiErrorListOutputMeisaiData
        Get
            Return m_ShohizeiErrorListOutputMeisai
        End Get
        Set(ByVal value As CZaiShohizeiErrorListOutputMeisaiData)
            m_ShohizeiErrorListOutputMeisai = value
        End Set
    End Property

#End Region

#Region " プライベートメソッド定義 "
    ''' <summary>
    ''' コントロールロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiShErrorCheckListControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Both grids are initialised before either is shown, because the branch below decides
            ' which one stays visible.
            dgdShiwakeErrorList.Controller.InitSheet()
            ' ナビゲーションバーのFocus処理が正しく動作するために追加
            dgdShiwakeErrorList.Controller.IsFocusMoveOnEnter = False

            dgdNoDataMessage.Controller.InitSheet()
            ' ナビゲーションバーのFocus処理が正しく動作するために追加
            dgdNoDataMessage.Controller.IsFocusMoveOnEnter = False

            '仮伝票表示
            Dim dvTemp As DataView
            dvTemp = ShohizeiErrorListOutputMeisai.C_ZaiShohizeiErrorListOutputMeisai.DefaultView
            ' Rows are ordered by Tsukisu, then DenpyoDate, then InputSortNumber, and the bound
            ' grid rows follow this order.
            dvTemp.RowFilter = String.Format("ErrPatternID={0}", PatternID)
            dvTemp.Sort = "Tsukisu, DenpyoDate, InputSortNumber"

            Dim erarListOutMeisai As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow

            ' The first row after sorting decides the branch; if no row matches the filter,
            ' Item(0) throws and the Catch shows the load error.
            erarListOutMeisai = dvTemp.Item(0).Row

            If erarListOutMeisai.GyoKbn = GyoKbnErrorNashi Then
                dgdNoDataMessage.Visible = True
                dgdShiwakeErrorList.Visible = False

                ' Painting is suspended while the size is changed and is turned back on after the
                ' resize.
                dgdNoDataMessage.Redraw = False

                Dim i As Integer
                Dim rowHeight As Integer

                Dim totalHeight As Integer

                '------------------------------
                '○部品初期化定義
                '------------------------------

                ''' 行ヘッダーの高さ計算
                rowHeight = 0
                ' Sums the heights of the template's row-header rows in column 0, which gives the
                ' height of one multi-row record.
                For i = 0 To dgdNoDataMessage.Template.RowHeaders.MaxRows - 1
                    rowHeight = rowHeight + dgdNoDataMessage.Template.RowHeaders(0, i).Size.Height
                Next

                ''' 行ヘッダーの高さ計算
                totalHeight = rowHeight * dgdNoDataMessage.MaxMRows

                ' The control's height fits MaxMRows records plus 24; for example, two header rows
                ' of 20 each give 40, and with MaxMRows at 5 the height becomes 224.
                Me.Size = New Size(Me.Size.Width, totalHeight + 24)

                dgdNoDataMessage.Redraw = True
            Else
                dgdNoDataMessage.Visible = False
                dgdShiwakeErrorList.Visible = True


                dgdShiwakeErrorList.Redraw = False

                Dim i As Integer
                dgdShiwakeErrorList.Clear()
                dgdShiwakeErrorList.DataBindingMode = 1
                ' The grid is bound to the same filtered and sorted view, so grid row i matches
                ' dvTemp row i in the loop below.
                dgdShiwakeErrorList.DataSource = dvTemp

                dgdShiwakeErrorList.Controller.InitCell()

                ' Overwrites cells (i, 4, 0) and (i, 7, 0) after binding, so those cells show the
                ' composed text instead of the bound values.
                For i = 0 To dvTemp.Count - 1

                    erarListOutMeisai = dvTemp.Item(i).Row

                    ' With no department code the full name is shown; otherwise the first piece
                    ' from StringDivide(name, 1, 12) is joined to the code with a space, so piece
                    ' "A" and code "10" give "A 10".
                    If erarListOutMeisai.KariBumonCode.Equals(String.Empty) = True Then
                        dgdShiwakeErrorList.SetDBValue(New MPosition(i, 4, 0), erarListOutMeisai.KariHyojiName, False, False, "オーバーフローが発生しました。")
                    Else
                        dgdShiwakeErrorList.SetDBValue(New MPosition(i, 4, 0), Strings.StringDivide(erarListOutMeisai.KariHyojiName, 1, 12)(0) & " " & erarListOutMeisai.KariBumonCode, False, False, "オーバーフローが発生しました。")
                    End If

                    If erarListOutMeisai.KashiBumonCode.Equals(String.Empty) = True Then
                        dgdShiwakeErrorList.SetDBValue(New MPosition(i, 7, 0), erarListOutMeisai.KashiHyojiName, False, False, "オーバーフローが発生しました。")
                    Else
                        dgdShiwakeErrorList.SetDBValue(New MPosition(i, 7, 0), Strings.StringDivide(erarListOutMeisai.KashiHyojiName, 1, 12)(0) & " " & erarListOutMeisai.KashiBumonCode, False, False, "オーバーフローが発生しました。")
                    End If
                Next


                Dim j As Integer
                Dim rowHeight As Integer

                Dim totalHeight As Integer

                '------------------------------
                '○部品初期化定義
                '------------------------------

                ''' 行ヘッダーの高さ計算
                rowHeight = 0
                ' Uses the same height calculation as the no-data branch, but with the list grid's
                ' template and MaxMRows.
                For j = 0 To dgdShiwakeErrorList.Template.RowHeaders.MaxRows - 1
                    rowHeight = rowHeight + dgdShiwakeErrorList.Template.RowHeaders(0, j).Size.Height
                Next

                ''' 行ヘッダーの高さ計算
                totalHeight = rowHeight * dgdShiwakeErrorList.MaxMRows

                Me.Size = New Size(Me.Size.Width, totalHeight + 24)

                dgdShiwakeErrorList.Redraw = True
            End If
        Catch ex As Exception
            ' Turns list-grid painting back on so that an exception thrown after painting was
            ' suspended does not leave the grid frozen.
            dgdShiwakeErrorList.Redraw = True
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

End Class
