' Caps a requested top-left scroll position so a grid never scrolls past its last rows. One
' overload handles JalnorexMultiRowSheetEx by MRow and the other handles JalnorexSheetEx by Row.
' Each counts the rows currently shown from TopLeft to BottomRight and subtracts that count from
' MaxMRows or MaxRows, which gives the last row that can sit at the top. For example, 20 rows with
' rows 0 to 9 shown gives 10, so a request for row 15 is set to row 10, while a request for row 3
' is used as is.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' Grid関連のUtilを扱うクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiFw2GridUtility

    ''' <summary>
    ''' MRowSheet の TopLeft をセットする
    ''' </summary>
    ''' <param name="targetGrid">対象Grid</param>
    ''' <param name="setPosition">セットするポジション</param>
    ''' <remarks></remarks>
    Public Overloads Shared Sub ScrollTopLeft(ByVal targetGrid As JalnorexMultiRowSheetEx, ByVal setPosition As GrapeCity.Win.ElTabelle.MPosition)

        '対象Gridチェック
        If targetGrid Is Nothing Then
            ' Both argument checks run before any grid property is read, and an empty position is
            ' refused rather than treated as the first row.
            Throw New ArgumentNullException("targetGrid", "JalnorexMultiRowSheetEx が Null です。")
        ElseIf setPosition.IsEmpty Then
            Throw New ArgumentException("MPosition が Empty です。", "setPosition")
        End If

        'Setできる一番最後のレコード番号を所持
        Dim scrollAbleRownum As Integer = targetGrid.MaxMRows - (targetGrid.BottomRight.MRow - targetGrid.TopLeft.MRow + 1)
        'スクロールバーの位置を設定
        If setPosition.MRow <= scrollAbleRownum Then
            'スクロールバーを維持（３行目が１行目にくる）
            targetGrid.TopLeft = setPosition
        Else
            '一番末尾のデータで止める
            targetGrid.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(scrollAbleRownum, setPosition.Column, setPosition.Row)
        End If
    End Sub

    ''' <summary>
    ''' JalnorexSheetEx の TopLeft をセットする
    ''' </summary>
    ''' <param name="targetSheet">対象Sheet</param>
    ''' <param name="setPosition">セットするポジション</param>
    ''' <remarks></remarks>
    Public Overloads Shared Sub ScrollTopLeft(ByVal targetSheet As JalnorexSheetEx, ByVal setPosition As GrapeCity.Win.ElTabelle.Position)

        '対象Sheetチェック
        If targetSheet Is Nothing Then
            Throw New ArgumentNullException("targetSheet", "JalnorexMultiRowSheetEx が Null です。")
        ElseIf setPosition.IsEmpty Then
            ' When the row is capped, the new Position keeps only the requested Column, while the
            ' multi-row overload also keeps the requested inner Row.
            Throw New ArgumentException("Position が Empty です。", "setPosition")
        End If

        '一番末尾のRow番号を取得
        Dim bottomRow As Integer = targetSheet.BottomRight.Row
        '表示中のFRow数を取得
        Dim displayableRowCount As Integer = bottomRow - targetSheet.TopLeft.Row + 1
        'Setできる一番最後のレコード番号を所持
        Dim maxCanScrollRowNum As Integer = targetSheet.MaxRows - (targetSheet.BottomRight.Row - targetSheet.TopLeft.Row + 1)

        'スクロールバーの位置を設定
        If setPosition.Row <= maxCanScrollRowNum Then
            'スクロールバーを維持（３行目が１行目にくる）
            targetSheet.TopLeft = setPosition
        Else
            '一番末尾のデータで止める
            targetSheet.TopLeft = New GrapeCity.Win.ElTabelle.Position(setPosition.Column, maxCanScrollRowNum)
        End If

    End Sub

End Class
