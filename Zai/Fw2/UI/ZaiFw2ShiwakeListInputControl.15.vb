' Sets the background colour of one cell in the dgdShiwakeDenpyo journal grid from that cell's
' content and its column key. Drawing is suspended while the colour is set and turned back on at
' the end. An enabled cell that is empty is marked LightSalmon, except for a few columns that stay
' transparent. A filled cell gets a colour that depends on its column. The row and the
' request-category data can be passed in by the caller, or are fetched here when they are needed,
' and they are passed on to KingakuAreaControl for the tax amount column.
Option Explicit On
Option Strict On

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Common.Utility
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports System.Data.DataRowExtensions
Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.SappoOptions

Imports Jalnorex.Ixvorio.Framework.UI.Utility
Imports Jalnorex.Ixvorio.Framework.UI.SingleRowInput
Imports Infragistics.Win
Imports GrapeCity.Win.MultiRow

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Zai.Fw.UI.ZaiFwUserControlBase


    ''' <summary>
    ''' 仕訳帳の色、罫線変更
    ''' </summary>
    Private Sub SetValueColor(mRowIndex As Integer, Key As String, Optional ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing, Optional ByVal isStopSeikyuUpdate As Boolean = False, Optional ByVal kariSeikyuData As ZaiFwSeikyuKbnData = Nothing, Optional ByVal kashiSeikyuData As ZaiFwSeikyuKbnData = Nothing)


        ' The row is optional and is only fetched, through GetDataRow, on the branch that needs
        ' row values, so callers that already hold it avoid a second lookup.
        Dim denpyoRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = row

        ' Never assigned, so it keeps the default Color value (Color.Empty); the cases below use
        ' it as the normal, uncoloured state.
        Dim displayColor As Color

        ' Remembers whether drawing was on when this method was entered. Drawing is only switched
        ' back on if it was on at entry, so a call made inside an outer suspended update does not
        ' start repainting too early.
        Dim redrawFlag As Boolean = Me.dgdShiwakeDenpyo.Redraw
        Try
            If redrawFlag Then
                Me.dgdShiwakeDenpyo.Redraw = False
            End If

            ' Disabled cells keep whatever colour they already have.
            If Me.dgdShiwakeDenpyo(mRowIndex, Key).Enabled Then
                'value == null の場合 Cell の Text を判定
                If (Key = "Shohizeigaku" AndAlso Me.dgdShiwakeDenpyo(mRowIndex, Key).Value Is Nothing AndAlso Not Me.dgdShiwakeDenpyo.Controller.IsResultCell(mRowIndex, "Shohizeigaku")) OrElse
                    (Not Key = "Shohizeigaku" AndAlso Me.dgdShiwakeDenpyo(mRowIndex, Key).Text = String.Empty) Then

                    ' For Shohizeigaku, a cell counts as empty when its Value is Nothing and it is
                    ' not a result cell; other columns are judged by empty Text. For example, an
                    ' empty KariKamokuCode turns LightSalmon, while an empty Tekiyo becomes
                    ' transparent.
                    Select Case Key
                        Case "ImportFlg", "Tekiyo", "FusenButton", "DenpyoNumber", "DenpyoNumberS", "Tekiyo"
                            Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = Color.Transparent
                        Case Else

                            Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = Color.LightSalmon
                    End Select
                Else
                    ' Fetched only here, because the empty-cell branch above never reads the row.
                    If denpyoRow Is Nothing Then

                        denpyoRow = GetDataRow(mRowIndex)

                    End If


                    Select Case Key
                        Case "KariKamokuCode"
                            ' Candidate type "1" is compared with the debit account's internal ID
                            ' and type "2" with the credit account's; a match marks the code
                            ' yellow.
                            If denpyoRow.KamokuCandidateType = "1" AndAlso denpyoRow.KamokuCandidateID = denpyoRow.KariKamokuNaibuID Then
                                Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = Color.Yellow
                            Else
                                Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = displayColor
                            End If

                        Case "KashiKamokuCode"
                            If denpyoRow.KamokuCandidateType = "2" AndAlso denpyoRow.KamokuCandidateID = denpyoRow.KashiKamokuNaibuID Then
                                Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = Color.Yellow
                            Else
                                Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = displayColor
                            End If

                        Case "KariSeikyuKbn_Input" '借方請求区分
                            ' Refreshes seikyuKbnData for the voucher date, or for yokkiToDate
                            ' when DenpyoDate is unset, unless the caller says it has already done
                            ' so.
                            If Not isStopSeikyuUpdate Then
                                UpdateSeikyuKbnData(If(denpyoRow.DenpyoDate = Nothing, yokkiToDate, denpyoRow.DenpyoDate))
                                isStopSeikyuUpdate = True
                            End If
                            If kariSeikyuData Is Nothing Then
                                ' When the code is not in seikyuKbnData, an empty instance is used
                                ' instead, so ControlKbn can still be read below without a null
                                ' check.
                                kariSeikyuData = seikyuKbnData.FirstOrDefault(Function(s As ZaiFwSeikyuKbnData) s.SeikyuKbn = denpyoRow.KariSeikyuKbn)
                                'なければ初期化
                                If kariSeikyuData Is Nothing Then
                                    kariSeikyuData = New ZaiFwSeikyuKbnData
                                End If
                            End If

                            SetSeikyuKbnBackColor(Me.dgdShiwakeDenpyo(mRowIndex, "KariSeikyuKbn_Input"), kariSeikyuData.ControlKbn)

                        Case "KashiSeikyuKbn_Input" '貸方請求区分
                            If Not isStopSeikyuUpdate Then
                                UpdateSeikyuKbnData(If(denpyoRow.DenpyoDate = Nothing, yokkiToDate, denpyoRow.DenpyoDate))
                                isStopSeikyuUpdate = True
                            End If
                            If kashiSeikyuData Is Nothing Then
                                kashiSeikyuData = seikyuKbnData.FirstOrDefault(Function(s As ZaiFwSeikyuKbnData) s.SeikyuKbn = denpyoRow.KashiSeikyuKbn)
                                'なければ初期化
                                If kashiSeikyuData Is Nothing Then
                                    kashiSeikyuData = New ZaiFwSeikyuKbnData
                                End If
                            End If

                            SetSeikyuKbnBackColor(Me.dgdShiwakeDenpyo(mRowIndex, "KashiSeikyuKbn_Input"), kashiSeikyuData.ControlKbn)


                        Case "Shohizeigaku"
                            ' The tax amount column is handled by KingakuAreaControl, which
                            ' receives the row, the refresh flag and any category data already
                            ' found, so it can reuse them.
                            KingakuAreaControl(mRowIndex, denpyoRow, False, isStopSeikyuUpdate, kariSeikyuData, kashiSeikyuData)

                        Case "Verification"
                            ' Verified rows get the plain colour; unverified rows get the grid's
                            ' UseOverWriteBackColor.
                            Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = If(denpyoRow.IsVerification, displayColor, dgdShiwakeDenpyo.UseOverWriteBackColor)

                        Case Else
                            Me.dgdShiwakeDenpyo(mRowIndex, Key).BackColor = Color.Transparent

                    End Select


                End If

            End If
        Finally
            ' Placed in Finally so that drawing is switched back on even if setting a colour
            ' throws.
            If redrawFlag Then
                Me.dgdShiwakeDenpyo.Redraw = True
            End If
        End Try

    End Sub
End Class
