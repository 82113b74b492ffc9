' Partial form class deriving from frmZaiFwFormBase; this part holds a display-text field, a
' string list for backup, a load flag and the constructor and Dispose wiring.
Option Explicit On
Option Strict On
'----------------------------------------------------------------------
' フレームワーク呼出用 NameSpace
'----------------------------------------------------------------------
Imports Jalnorex.Ixvorio.Framework.Data.Base
Imports Jalnorex.Ixvorio.Framework.Library.Manage
Imports Jalnorex.Ixvorio.Framework.UI.Base
Imports Jalnorex.Ixvorio.Framework.UI.Data
Imports Jalnorex.Ixvorio.Framework.UI.Control
Imports Jalnorex.Ixvorio.Framework.UI.Report
Imports Jalnorex.Ixvorio.Framework.UI.MultiRow
Imports Jalnorex.Ixvorio.Framework.UI.Message

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.View
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Hj.UI
Imports Jalnorex.Ixvorio.Zai.Ks.UI

Partial Public Class frmZaiSwKinoSelect
    Inherits Fw.UI.frmZaiFwFormBase

#Region "メンバー定数"
    ''' <summary>
    ''' Instance field, so each form instance carries its own copy of this text.
    ''' </summary>
    Private FurikaeSortNumberText As String = "振替伝票の表示順序"
#End Region

#Region "メンバー変数"
    ''' <summary> バックアップ用 </summary>
    Private backupZandakaPopupData As New List(Of String)
    ''' <summary>
    ''' Set to True when the form instance is created.
    ''' </summary>
    Private isLoad As Boolean = True
#End Region

    ''' <summary>
    ''' InitializeComponent builds the designer-defined controls, so it must run before any control
    ''' is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit dispose and only when the container
        ' exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
