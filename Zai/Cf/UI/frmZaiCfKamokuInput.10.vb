' Checks and fills the active row of shtKamokuList, whose column 0 holds a mark, column 1 a code
' and column 3 the value set by setHojoName. CheckActiveRowCheck picks CheckHojoKamoku or
' CheckChoseiKamoku by the mark. SetSheetHojoKamoku maps the column 1 code to a kamokuNaibuID
' through GetNumericCode and guiKamokuGuide before it fills column 3.
Option Strict On
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiCfKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwTreeFormBase

#Region " プロパティ "

#End Region

#Region "チェックメソッド"

    ''' <summary>
    ''' アクティブ行にデータが存在する場合、チェックを行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckActiveRowCheck() As Boolean
        ' Stays False for an empty sheet, no active cell, a mark that matches neither value or an
        ' empty column 1.
        Dim ret As Boolean = False

        If Me.shtKamokuList.MaxRows > 0 Then
            If Not Me.shtKamokuList.ActiveCell Is Nothing Then
                Dim activeRow As Integer = Me.shtKamokuList.ActivePosition.Row

                If Me.shtKamokuList(0, activeRow).Text.Equals(Me.kanjoKamokuMark) _
                    And Not String.Empty.Equals(Me.shtKamokuList(1, activeRow).Text) Then
                    ret = Me.CheckHojoKamoku(activeRow)
                ElseIf Me.shtKamokuList(0, activeRow).Text.Equals(Me.choseiKamokuMark) AndAlso Not Me.shtKamokuList(1, activeRow).Text.Equals(String.Empty) Then
                    ret = Me.CheckChoseiKamoku(activeRow)
                End If

                ' Only a passing check moves focus to column 3 of the same row.
                If ret Then
                    Me.shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, activeRow)
                End If
            End If
        End If

        Return ret
    End Function

    ''' <summary>
    ''' 補助科目セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSheetHojoKamoku()
        Dim kamokuNaibuID As Integer

        If shtKamokuList.ActivePosition.Row >= 0 Then
            If shtKamokuList(0, Me.shtKamokuList.ActivePosition.Row).Text.Equals(Me.kanjoKamokuMark) Then
                kamokuNaibuID = guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(Me.GetNumericCode(Me.shtKamokuList(1, Me.shtKamokuList.ActivePosition.Row).Text)))

                '補助科目が存在する場合
                '-----勘定科目ガイドへセットした値を返却
                If guiKamokuGuide.GetHojoUseKbn(kamokuNaibuID) Then

                    ' guiHojoGuide gets the ID before setHojoName runs; when the ID does not use
                    ' hojo, the row is left unchanged.
                    guiHojoGuide.KamokuNaibuID = kamokuNaibuID
                    Me.setHojoName(3, Me.shtKamokuList.ActivePosition.Row)

                    Me.shtKamokuList.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.Position(3, Me.shtKamokuList.ActivePosition.Row))
                    Me.SetRow(Me.shtKamokuList.ActivePosition.Row)
                End If
            End If
        End If
    End Sub

    Private Function GetNumericCode(ByVal code As String) As String
        ' Blank input returns an empty string without calling NullReplace.NInt; other text is
        ' trimmed, then passed through NInt and back through CStr.
        Dim ret As String = code.Trim
        If ret <> String.Empty Then
            ret = CStr(NullReplace.NInt(ret))
        End If
        Return ret
    End Function

#End Region

End Class
