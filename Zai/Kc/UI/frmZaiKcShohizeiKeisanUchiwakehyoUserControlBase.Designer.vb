Partial Class frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase
    Inherits System.Windows.Forms.UserControl

#Region " Windows フォーム デザイナで必要です。 "

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            m_IgnoreDrillDownCellValues = Nothing
            m_IgnoreDrillDownMeisaiColumnIndex = Nothing
            m_avoidZeiritsuSearchConditionMeisaiColumnIndex = Nothing
            _stringCellStyle = Nothing
            _numericCellStyleArray = Nothing
            _zeiritsuKubun = Nothing
            _kanjoKamokuCode = Nothing
            _KamokuKbn = Nothing
            _hojoKamokuCode = Nothing
            _zeiritsuData = Nothing
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '**********************************************************************
    ' ■フィールドの定義
    '----------------------------------------------------------------------
    ' Windows フォーム デザイナーで必要です。
    '**********************************************************************
    Private components As System.ComponentModel.IContainer

    '**********************************************************************
    ' ■メソッドの定義
    '----------------------------------------------------------------------
    ' Windows フォーム デザイナーのサポートに必要なメソッドです。
    ' コード エディタを使用して、このメソッドの内容を変更しないでください。
    '**********************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

#End Region

#Region " フィールド "

    '''<summary>課税対象シートとキャストされたシート</summary>
    Protected WithEvents shtKazeiList As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    '''<summary>合計シートとキャストされたシート</summary>
    Protected WithEvents shtGokeiList As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    '''<summary>課税対象</summary>
    Protected WithEvents dgdKazeiList As GrapeCity.Win.ElTabelle.WorkBook

    '''<summary>合計</summary>
    Protected WithEvents dgdGokeiList As GrapeCity.Win.ElTabelle.WorkBook

#End Region

End Class
