' Combines the row-filter strings reported by child ZaiFwShiwakeFilterControl instances into one
' RowFilter on the default view of the DataSet's first table. Each child's SetFillter event is
' wired when the child is added to the panel and unwired when it is removed. The handler stores
' the child's Result by control name, rebuilds the expression with PremiseFilter and AlwaysFilter,
' and raises FilterSet. Data is passed to the child controls when it is assigned, and setting
' either enablement flag re-evaluates the children's Enabled state. Data must be set before any
' filter is applied or counted.
Imports System.Collections.Generic

''' <summary>
''' 汎用入力のフィルタパネルコントロールです
''' </summary>
Public Class ZaiFwShiwakeFilterPanel
    Inherits Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel

    ''' <summary>
    ''' 任意のフィルタを設定した際に、呼ばれるデリゲートです。
    ''' </summary>
    Public Delegate Sub FilterSetEventHandler(ByVal currentSerialNumber As Integer)
    ''' <summary>
    ''' Raised after the view's RowFilter has been rebuilt or cleared. It passes on the serial
    ''' number supplied by the triggering child, or the form's current one on a full clear.
    ''' </summary>
    Public Event FilterSet As FilterSetEventHandler

    Private _data As DataSet '伝票明細のデータセットです。

    'フィルタの結果を格納しておくものです。
    Private filters As New Dictionary(Of String, String)

    ''' <summary>
    ''' 部門プロジェクト使用区分
    ''' </summary>
    Dim _BumonProjectShiyoKbn As Boolean = False

    ''' <summary>
    ''' 消費税有効フラグ
    ''' </summary>
    Dim _ShohizeiEnabled As Boolean = True

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Content serialization makes the designer write out the inner panel's own properties and
    ''' children rather than a reference to it.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Property MyFlowLayoutPanel() As Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel
        Get
            Return Me.pnlCommonFillterPanel
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel)
            Me.pnlCommonFillterPanel = value
        End Set
    End Property

    Protected Overrides Sub OnControlAdded(ByVal e As System.Windows.Forms.ControlEventArgs)
        MyBase.OnControlAdded(e)
        If TypeOf e.Control Is ZaiFwShiwakeFilterControl Then
            ' Subscribing here means any filter control placed on the panel, at design time or run
            ' time, reports to SetFillter without extra wiring.
            AddHandler DirectCast(e.Control, ZaiFwShiwakeFilterControl).SetFillter, AddressOf SetFillter
        End If
    End Sub

    Protected Overrides Sub OnControlRemoved(ByVal e As System.Windows.Forms.ControlEventArgs)
        MyBase.OnControlRemoved(e)
        If TypeOf e.Control Is ZaiFwShiwakeFilterControl Then
            ' Unsubscribing on removal keeps a detached control from still changing this panel's
            ' view.
            RemoveHandler DirectCast(e.Control, ZaiFwShiwakeFilterControl).SetFillter, AddressOf SetFillter
        End If
    End Sub

    ''' <summary>
    ''' データセットを取得、設定します。
    ''' </summary>
    ''' <value>データセット</value>
    ''' <returns>データセット</returns>
    <System.ComponentModel.Browsable(False)> _
    Public Property Data() As DataSet
        Get
            Return _data
        End Get
        Set(ByVal value As DataSet)
            _data = value
            ' Only controls already on the panel receive the DataSet; a filter control added later
            ' keeps whatever Data it had.
            For Each ctrl As Control In Me.Controls
                If TypeOf ctrl Is ZaiFwShiwakeFilterControl Then
                    DirectCast(ctrl, ZaiFwShiwakeFilterControl).Data = value
                End If
            Next
        End Set
    End Property

    ''' <summary>
    ''' DataViewを返します。
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property DataView() As DataView
        Get
            ' Requires Data to be set with at least one table. This is the same view whose
            ' RowFilter is changed by SetFillter and ClearAllFilter.
            Return Me.Data.Tables(0).DefaultView
        End Get
    End Property

    ''' <summary>
    ''' 部門プロジェクト使用区分を取得、設定します。
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property BumonProjectShiyoKbn() As Boolean
        Get
            Return _BumonProjectShiyoKbn
        End Get
        Set(ByVal value As Boolean)
            ' Re-applying enablement immediately makes the new value take effect on controls that
            ' are already present.
            _BumonProjectShiyoKbn = value

            'フィルタパネル
            SetEnabledAllControl()
        End Set
    End Property

    ''' <summary>
    ''' 消費税有効フラグ
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Property ShohizeiEnabled() As Boolean
        Get
            Return _ShohizeiEnabled
        End Get
        Set(ByVal value As Boolean)
            _ShohizeiEnabled = value

            'フィルタパネル
            SetEnabledAllControl()
        End Set
    End Property

    Dim _AlwaysFilter As String = String.Empty 'フィルタパネルが持つ、常に適用されるフィルター条件

    ''' <summary>
    ''' 常に反映するフィルターが持つフィルター条件を設定します。
    ''' </summary>
    <System.ComponentModel.Description("常に反映されるフィルター条件がある場合に設定します。この条件は[Or]で結合されるため、各指示に対する条件には影響しません。"), _
    System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.DefaultValue("")> _
    Public Property AlwaysFilter() As String
        Get
            Return _AlwaysFilter
        End Get
        Set(ByVal value As String)
            _AlwaysFilter = value
        End Set
    End Property
    Dim _PremiseFilter As String = String.Empty ''前提とするフィルター条件

    ''' <summary>
    ''' 前提とするフィルター条件を設定します。
    ''' </summary>
    <System.ComponentModel.Description("各フィルタ指示項目に前提とする条件がある場合に設定します。この条件は[AND]で結合されるため、各指示に対する条件に影響します。"), _
    System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.DefaultValue("")> _
    Public Property PremiseFilter() As String
        Get
            Return _PremiseFilter
        End Get
        Set(ByVal value As String)
            _PremiseFilter = value
        End Set
    End Property


    Public Function GetTestFilterCount(ByVal myFilter As String, ByVal myControlName As String) As Integer
        ' Counts the rows that would match if the control named myControlName used myFilter,
        ' keeping every other stored condition. A fresh DataView leaves the visible filter
        ' untouched, and AlwaysFilter is not applied.
        Dim filterList As List(Of String) = (From kvp As KeyValuePair(Of String, String) In filters _
                                             Where kvp.Key <> myControlName _
                                             Select kvp.Value).ToList()
        filterList.Add(myFilter)
        ' The list always contains myFilter, so a non-empty PremiseFilter is always added.
        ' Example: stored A "x=1" and B "y=2", called with "y=3" for B, gives the premise, x=1 and
        ' y=3 joined by AND.
        If PremiseFilter <> String.Empty AndAlso filterList.Count <> 0 Then
            filterList.Insert(0, PremiseFilter)
        End If


        Dim dv As New DataView(Me.Data.Tables(0))
        dv.RowFilter = String.Join(" AND ", filterList.ToArray())
        Return dv.Count
    End Function

    ''' <summary>
    ''' Filterの全解除を行います。
    ''' </summary>
    Public Sub ClearAllFilter()

        '--------------------------------------------
        ' フィルタークリア
        '--------------------------------------------
        Dim currentSerialNumber As Integer = (CType(Me.FindForm, frmZaiFwShiwakeInputBase)).GetCurrentDenpyoNaibuID()

        ' Clearing the view, each child, and then the stored conditions returns all three to the
        ' no-filter state.
        Me.Data.Tables(0).DefaultView.RowFilter = String.Empty
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is ZaiFwShiwakeFilterControl Then
                DirectCast(ctrl, ZaiFwShiwakeFilterControl).ClearFilter()
            End If
        Next
        filters.Clear()

        ' Listeners receive the serial number read from the owning form, which must be a
        ' frmZaiFwShiwakeInputBase for that cast to succeed.
        RaiseEvent FilterSet(currentSerialNumber)

    End Sub


    ''' <summary>
    ''' フィルタを設定します。
    ''' </summary>
    Private Sub SetFillter(ByVal sender As Object, ByVal currentSerialNumber As Integer)

        Dim sndr As ZaiFwShiwakeFilterControl = DirectCast(sender, ZaiFwShiwakeFilterControl)

        ' A child that reports an empty Result has its entry dropped, so no empty condition
        ' reaches the joined expression.
        If filters.ContainsKey(sndr.Name) Then
            If sndr.Result = String.Empty Then
                filters.Remove(sndr.Name)
            Else
                filters(sndr.Name) = sndr.Result
            End If
        Else
            If sndr.Result <> String.Empty Then
                filters.Add(sndr.Name, sndr.Result)
            End If

        End If

        Dim filterList As New List(Of String)(filters.Values)
        ' PremiseFilter is added only while a child condition exists, so with no child filters the
        ' view is unfiltered rather than limited by the premise alone.
        If PremiseFilter <> String.Empty AndAlso filters.Count <> 0 Then
            filterList.Insert(0, PremiseFilter)
        End If

        ' DataView expressions bind AND more tightly than OR. With AlwaysFilter "k=0", premise
        ' "p=1" and one child "x=2", the result is "k=0 OR p=1 AND x=2", so rows with k=0 stay
        ' visible regardless. With no conditions the filter becomes empty and AlwaysFilter is not
        ' applied either.
        Me.Data.Tables(0).DefaultView.RowFilter = _
            If(filterList.Count <> 0 AndAlso AlwaysFilter <> String.Empty, AlwaysFilter & " OR ", "") & _
            String.Join(" AND ", filterList.ToArray())

        RaiseEvent FilterSet(currentSerialNumber)
    End Sub

    ''' <summary>
    ''' すべてのコントロールにおいて、
    ''' 部門プロジェクト使用の設定に合わせてEnabledを設定します。
    ''' </summary>
    Private Sub SetEnabledAllControl()
        For Each ctrl As Control In Me.Controls
            ' This is a TypeOf check, so subclasses of ZaiFwShiwakeFilterControl are included,
            ' like the TypeOf checks elsewhere.
            If TypeOf ctrl Is ZaiFwShiwakeFilterControl Then
                SetEnabledControl(DirectCast(ctrl, ZaiFwShiwakeFilterControl))
            End If
        Next
    End Sub

    ''' <summary>
    ''' コントロールにおいて、
    ''' 部門プロジェクト使用の設定に合わせてEnabledを設定します。
    ''' </summary>
    Private Sub SetEnabledControl(ByVal ctrl As ZaiFwShiwakeFilterControl)
        ' The checks run in order, so a control flagged for both settings ends up with
        ' ShohizeiEnabled's value. A control flagged for neither keeps its current Enabled.
        If ctrl.UsageControlBumonProject Then
            ctrl.Enabled = _BumonProjectShiyoKbn
        End If
        If ctrl.UsageControlShohizei Then
            ctrl.Enabled = _ShohizeiEnabled
        End If
    End Sub

End Class
