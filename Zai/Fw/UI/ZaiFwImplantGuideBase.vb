' Implements a base panel for a guide embedded in an input form, which forwards a chosen value to
' whichever editor control it currently serves. InitializeGuide must run once the panel sits on a
' frmZaiFwShiwakeInputBase form, because it takes that form and its UserContext. ShowGuide and
' HideGuide toggle visibility, and ShowGuide scrolls every nested multi-row sheet back to its
' start. Derived guides override the empty hook members and call SelectGuide, which writes the
' value to the target through IZaiFwSwControlInterface. The IsNotReBuildGuide flag gates
' search-string updates, the clearing on show, and selection.
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI


Public Class ZaiFwImplantGuideBase
    Inherits System.Windows.Forms.UserControl

#Region " 変数宣言"
    Private m_UserContext As Framework.Data.UserContextData

    '制御対象となるコントロール
    Private m_TargetControl As System.Windows.Forms.Control

    Private m_myParent As frmZaiFwShiwakeInputBase

    ''' <summary>
    ''' Last non-Nothing target, kept by the TargetControl setter so SelectGuide can still reach an
    ''' editor after the current target was cleared.
    ''' </summary>
    Private m_BeforeTargetControl As System.Windows.Forms.Control

    Private m_SearchGuideString As String

    ''' <summary>
    ''' True by default; when False, SearchGuideString ignores assignments, ShowGuide keeps the
    ''' existing string and SelectGuide does nothing.
    ''' </summary>
    Private m_isNotReBuildGuide As Boolean = True
#End Region



#Region " プロパティー "

    ''' <summary>
    ''' User Context
    ''' </summary>
    Public Property UserContext() As Jalnorex.Ixvorio.Framework.Data.UserContextData
        Get
            Return m_UserContext
        End Get
        Set(value As Jalnorex.Ixvorio.Framework.Data.UserContextData)
            m_UserContext = value
        End Set
    End Property

    ''' <summary>
    ''' 親クラス
    ''' </summary>
    Public Property myParent() As frmZaiFwShiwakeInputBase
        Get
            Return m_myParent
        End Get
        Set(value As frmZaiFwShiwakeInputBase)
            m_myParent = value
        End Set
    End Property

    ''' <summary>制御対象となるコントロール</summary>
    Public Property TargetControl() As System.Windows.Forms.Control
        Get
            Return m_TargetControl
        End Get
        Set(ByVal Value As System.Windows.Forms.Control)
            m_TargetControl = Value

            ' Assigning Nothing clears only the current target, leaving the previous one as the
            ' fallback.
            If Value IsNot Nothing Then
                m_BeforeTargetControl = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Called from an editor's Leave after it unbound this guide because the guide didn't hold the focus: Mono raises
    ''' Leave before the focus has moved, so a click into the guide's list read as leaving it for elsewhere. Once the
    ''' focus has moved, the guide holding it with no target is bound back to the editor.
    ''' </summary>
    Public Sub BindBackAfterLeave(ByVal editor As System.Windows.Forms.Control)
        ' BeginInvoke queues the check on the editor's message loop, so it runs after the pending
        ' focus change; it rebinds only if the guide now contains the focus and nothing else set a
        ' target meanwhile.
        editor.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub()
                                                                      If Me.ContainsFocus And Me.TargetControl Is Nothing Then
                                                                          Me.TargetControl = editor
                                                                      End If
                                                                  End Sub))
    End Sub

    ''' <summary>ガイドの再構築を行わない場合、TRUE</summary>
    Public Property IsNotReBuildGuide() As Boolean
        Get
            Return m_isNotReBuildGuide
        End Get
        Set(ByVal Value As Boolean)
            m_isNotReBuildGuide = Value
        End Set
    End Property

    ''' <summary>業務コード検索コンボボックスの文字列(初期表示)を設定する</summary>
    Public Property SearchGuideString() As String
        Get
            Return Me.m_SearchGuideString
        End Get
        Set(ByVal Value As String)
            ' When rebuilding is suppressed the assignment is silently dropped and the previous
            ' string stays.
            If m_isNotReBuildGuide = True Then
                Me.m_SearchGuideString = Value
            End If
        End Set
    End Property

    ''' <summary>SW画面の起動時にガイドに渡すパラメータ用</summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Overridable Property BackupData() As Object
        Get

        End Get
        Set(value As Object)
        End Set
    End Property

#End Region

#Region "Guide操作用のプロパティー"
    ''' <summary>
    ''' スクロール移動
    ''' </summary>
    Public Overridable Sub PageScroll(IsForward As Boolean, Optional isRow As Boolean = False)
    End Sub

    ''' <summary>
    ''' DBデータをガイドに設定
    ''' </summary>
    Public Overridable Sub GetDBtoGuideData()
    End Sub


    ''' <summary>
    ''' 業務コードの取得処理
    ''' </summary>
    Public Overridable Function SearchGuide(Code As String) As Boolean
    End Function


    ''' <summary>
    ''' ガイドの初期化処理
    ''' </summary>
    Public Overridable Sub InitializeGuide()
        'サーチ文字列初期化
        Me.m_SearchGuideString = String.Empty

        'ガイドの非表示
        Me.Hide()

        'GuideのタブをOFFにする
        'Tabキーをガイドにもっていかない
        Me.TabStop = False
        Me.Top = 2
        Me.Left = 8

        ' CType throws InvalidCastException if the hosting form is another type; with no parent
        ' form myParent becomes Nothing and the next line throws NullReferenceException, so call
        ' this only after the guide is placed on its form.
        Me.myParent = CType(Me.ParentForm, frmZaiFwShiwakeInputBase)
        Me.UserContext = Me.myParent.UserContext

    End Sub

    ''' <summary>
    ''' ガイドの表示処理
    ''' </summary>
    Public Overridable Sub ShowGuide()

        ' With rebuilding suppressed, a search string set before showing survives into the
        ' displayed guide.
        If m_isNotReBuildGuide = True Then
            'サーチ文字列初期化
            Me.m_SearchGuideString = String.Empty
        End If

        'ガイドの表示
        Me.Show()

        'ガイドのシートの表示位置を参照する
        ScrollReset(Me)

    End Sub

    ''' <summary>
    ''' ガイドデータの再設定
    ''' </summary>
    Public Overridable Sub GuideDataSetting()
    End Sub

    ''' <summary>
    ''' ガイドのシートの表示位置を参照する
    ''' </summary>
    Private Sub ScrollReset(cont As System.Windows.Forms.Control)
        ' Walks every descendant depth-first, so sheets nested inside panels or tabs are reached
        ' too.
        For Each con As Windows.Forms.Control In cont.Controls

            If TypeOf con Is JalnorexMultiRowSheetEx Then
                Dim sht As MultiRowSheet = DirectCast(con, MultiRowSheet)
                ' Sheets with no rows are left alone; others are scrolled back to the origin
                ' position.
                If sht.MaxMRows > 0 Then
                    sht.TopLeft = New MPosition(0, 0, 0)
                End If
            End If

            ' Recursion runs for every child, including sheets, whether or not it has children.
            ScrollReset(con)
        Next
    End Sub


#End Region

#Region "Guide非表示処理用のプロパティー"
    ''' <summary>
    ''' 非表示処理用
    ''' </summary>
    Public Sub HideGuide()
        'ガイドの非表示
        Me.Hide()

    End Sub


#End Region

#Region "再描画用のプロパティー"
    ''' <summary>
    ''' ガイドの再描画処理
    ''' </summary>
    Public Overridable Sub ReBuildGuide()

    End Sub

#End Region

#Region " 選択処理 "

    ''' <summary>
    ''' ガイドで選択されたときに呼ばれる処理(派生クラスのエラーコード、エラーメッセージを設定する
    ''' 処理より後に呼ばれます)
    ''' </summary>
    ''' <param name="SelectCode">選択された項目</param>
    Protected Sub SelectGuide(ByVal SelectCode As Object)
        ' Precondition: a target must have been assigned at least once, or both fields are Nothing
        ' and the call below fails; the target must also implement IZaiFwSwControlInterface or
        ' DirectCast throws InvalidCastException.
        If m_isNotReBuildGuide = True Then
            '制御対象となるコントロールがNothingだったら前回の制御対象を使用
            If Me.m_TargetControl Is Nothing Then
                Me.m_TargetControl = Me.m_BeforeTargetControl
            End If

            Dim ctl As IZaiFwSwControlInterface = DirectCast(Me.TargetControl, IZaiFwSwControlInterface)

            '選択された値をコントロールに設定
            ctl.SelectGuide(SelectCode)
        End If
    End Sub

#End Region

#Region "起動時処理"
    ''' <summary>
    ''' Help wiring happens at Load, when the designer-created children exist.
    ''' </summary>
    Private Sub ZaiFwImplantGuideBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ガイド上の起点となるユーザーコントロールの子以下に配置されているコントロールを取得し、
        '全ての起点に対してヘルプコントロールの設定を行う
        Me.SetItemHelpControl(Me)
    End Sub
    ''' <summary>
    ''' 起点となるコントロール配下で、IFwHelOntrolを継承したコントロールに対し、HELPコントロールを設定する
    ''' </summary>
    Private Sub SetItemHelpControl(TargetControl As System.Windows.Forms.Control)

        Dim control As System.Windows.Forms.Control

        ' Each control found at any depth that implements IJalnorexHelpControl is given this guide
        ' as its help control.
        For Each control In TargetControl.Controls
            If TypeOf control Is IJalnorexHelpControl Then
                DirectCast(control, IJalnorexHelpControl).SetHelpControl(Me)
            End If

            If control.HasChildren Then
                SetItemHelpControl(control)
            End If
        Next

    End Sub
#End Region

#Region " ガイドのスクロール位置を取得/設定メソッド "

    ''' <summary>
    ''' Captures the active cell and scroll origin together so SetSheetPosition can restore both
    ''' later, for example after the sheet is reloaded.
    ''' </summary>
    Public Function GetSheetPosition(ByVal sht As JalnorexMultiRowSheetEx) As SheetPositionStatus
        Dim posi As New SheetPositionStatus
        posi.ActivePosition = DirectCast(sht, MultiRowSheet).ActivePosition
        posi.TopLeft = DirectCast(sht, MultiRowSheet).TopLeft
        Return posi
    End Function

    Public Sub SetSheetPosition(ByVal sht As JalnorexMultiRowSheetEx, ByVal position As SheetPositionStatus)
        ' Each assignment has its own Try, so a failure of one does not stop the other, and any
        ' exception is discarded without reporting.
        Try
            DirectCast(sht, MultiRowSheet).ActivePosition = position.ActivePosition
        Catch ex As Exception
        End Try
        Try
            DirectCast(sht, MultiRowSheet).TopLeft = position.TopLeft
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A value type, so a captured position is an independent copy that later sheet changes do not
    ''' alter.
    ''' </summary>
    Public Structure SheetPositionStatus
        Public ActivePosition As MPosition
        Public TopLeft As MPosition
    End Structure

#End Region

End Class
