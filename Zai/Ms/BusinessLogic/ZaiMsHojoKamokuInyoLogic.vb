' Merges sub-accounts picked from other accounts into the on-screen sub-account list of one target
' account, and returns the same data object after editing it. It first reads the client's tax
' category, the basic-info flag for tax-exempt consumption-tax calculation, the target account's
' tax category and the tax category list. It then drops blank-coded rows and finds the highest
' sub-account internal ID still in use. For each picked sub-account it either refreshes the row
' with the same code or appends a new row numbered above that maximum. Tax and invoice fields are
' either copied from the source or reset, depending on those settings.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

''' <summary>
''' 他科目より補助科目の引用を行う為の処理を定義する
''' </summary>
''' <remarks>他科目より補助科目の引用を行う為の処理を定義する
''' </remarks>
Public Class ZaiMsHojoKamokuInyoLogic

    Inherits BusinessLogicBase

    ''' <summary>
    '''  他科目より補助科目の引用を行う
    ''' </summary>
    ''' <param name="userContext">ログインユーザーの情報</param>
    ''' <param name="copyHojoInfo">画面入力値</param>
    ''' <param name="selectKamokuDs">選択科目情報</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <returns>補助科目複写情報</returns>
    ''' <remarks>他科目より補助科目の引用を行う
    ''' </remarks>
    Public Function HojoInyoFromOtherKamoku(ByVal userContext As UserContextData _
                                            , ByVal copyHojoInfo As ZaiMsCopyHojoInfoData _
                                            , ByVal selectKamokuDs As CZaiSelectKamokuData _
                                            , ByVal kamokuNaibuID As Integer) As ZaiMsCopyHojoInfoData
        '勘定科目選択マスタ関連OBJの作成
        Dim basicInfoDac As New ZaiBasicInfoDac
        Dim basicInfoDs As ZaiBasicInfoData
        Dim hojoKamokuLogic As ZaiFwHojoKamokuLogic
        Dim ZaiHojoKamokuDs As ZaiHojoKamokuData
        Dim kousinFlg As Boolean

        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        ''***2019消費税対応(会社設定用画面)時に追加 Start
        Dim kazeiKbnDs As ZaiKazeiKbnData
        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        Dim kanjoKamokuDs As ZaiKanjoKamokuData
        Dim kamokuKazeiKbn As Integer
        Dim komonsakiKazeiKbn As String
        Dim zaiKazeiKbnDs As ZaiFwKazeiKbnData
        Dim menzeiShohizeiCalcKbn As Boolean
        Dim komonsakiDac As New CmmKomonsakiInfoDac
        Dim komonsakiDs As New CmmKomonsakiInfoData
        ''***2019消費税対応(会社設定用画面)時に追加 End

        ''***2019消費税対応(会社設定用画面)時に追加 Start
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic
        hojoKamokuLogic = New ZaiFwHojoKamokuLogic
        Dim MaxHojoNaibuID As Integer = 0
        ' Row 0 of the client info, the basic info and the account data is read directly, so each
        ' lookup must return at least one row or the indexing throws.
        komonsakiDs = komonsakiDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)
        ' The client's category is a string compared with "0" below, while the account's category
        ' is an integer compared with 99.
        komonsakiKazeiKbn = komonsakiDs.M_CmmKomonsakiInfo(0).KazeiKbn

        basicInfoDs = basicInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)
        menzeiShohizeiCalcKbn = basicInfoDs.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn
        kanjoKamokuDs = kanjoKamokuLogic.GetKamokuDataByNaibuID(userContext, kamokuNaibuID)
        kamokuKazeiKbn = kanjoKamokuDs.M_ZaiKanjoKamoku(0).KazeiKbn
        kazeiKbnDs = New ZaiKazeiKbnDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' The loop walks backwards because deleting a row that was only added removes it from the
        ' table, which would shift the indices of rows a forward loop has not yet visited. Only
        ' rows with a non-zero HojoNaibuID and a code that is Nothing or empty are removed. Rows
        ' with HojoNaibuID 0 stay even when blank.
        For i As Integer = copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku.Count - 1 To 0 Step -1
            If Not copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku(i).HojoNaibuID = 0 Then
                If copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku(i).HojoCode = Nothing OrElse copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku(i).HojoCode = "" Then
                    copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku(i).Delete()
                End If
            End If
        Next
        ' New rows are numbered from the highest HojoNaibuID among rows not marked deleted. For
        ' example, remaining IDs 1, 2 and 5 give a maximum of 5, so the first appended row gets 6
        ' and the next gets 7.
        For Each ZaiHojokmk As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku
            If ZaiHojokmk.RowState <> DataRowState.Deleted AndAlso MaxHojoNaibuID < ZaiHojokmk.HojoNaibuID Then
                MaxHojoNaibuID = ZaiHojokmk.HojoNaibuID
            End If
        Next
        Dim zaiFwShouhizeiKbnLogic As New ZaiFwShohizeiKbnLogic()
        ' The result supplies SeikyuYukoKbn, which decides below whether SeikyuKbn and TokureiName
        ' are copied from the source or reset.
        zaiKazeiKbnDs = zaiFwShouhizeiKbnLogic.GetKazeiKbnInfo(
            userContext,
            kazeiKbnDs,
            komonsakiDs.M_CmmKomonsakiInfo(0).JigyobunruiKbn,
            komonsakiDs.M_CmmKomonsakiInfo(0).KazeiKbn,
            kanjoKamokuDs.M_ZaiKanjoKamoku(0).KazeiKbn,
            "1",
            Zai.Fw.Data.ZaiFwConst.KiKbn.kariKikan,
            New ZaiFwInvalidKazeiKbnUseSettingData() With {.IsUseVer27_0 = True, .IsUseVer27_2 = True})

        For Each zaiSelKamoku As CZaiSelectKamokuData.C_ZaiSelectKamokuRow In selectKamokuDs.C_ZaiSelectKamoku
            ' There is one lookup per selected row, keyed by its account and sub-account IDs. A
            ' Nothing result skips that selection entirely.
            ZaiHojoKamokuDs = hojoKamokuLogic.GetHojoKamokuDataByNaibuID(userContext, zaiSelKamoku.KamokuNaibuID, zaiSelKamoku.HojoNaibuID)
            kousinFlg = False
            If CObj(ZaiHojoKamokuDs) Is Nothing = False Then

                With ZaiHojoKamokuDs.M_ZaiHojoKamoku(0)

                    For Each ZaiHojokmk As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku
                        ' Matching is by HojoCode only, against rows not marked deleted, and stops
                        ' at the first hit. An existing row with that code is therefore refreshed
                        ' rather than duplicated.
                        If ZaiHojokmk.RowState <> DataRowState.Deleted AndAlso ZaiHojokmk.HojoCode = ZaiHojoKamokuDs.M_ZaiHojoKamoku(0).HojoCode Then
                            ZaiHojokmk.HojoName = .HojoName
                            ZaiHojokmk.HyojiName = .HyojiName
                            ZaiHojokmk.Furigana = .Furigana
                            ' Tax fields are cleared unless the target account's category is 99
                            ' and the client is not the case of category "0" with exempt
                            ' calculation off. For example, category 10 always clears; 99 with
                            ' client "1" copies; 99 with client "0" copies only when
                            ' MenzeiShohizeiCalcKbn is True.
                            If (komonsakiKazeiKbn = "0" AndAlso
                               menzeiShohizeiCalcKbn = False) OrElse kamokuKazeiKbn <> 99 Then
                                ZaiHojokmk.SetKazeiKbnNull()
                                ZaiHojokmk.ZeirituKbn = "0"
                                ZaiHojokmk.ZeiritsuHenkoKbn = "0"
                            Else
                                ZaiHojokmk.NKazeiKbn = .NKazeiKbn
                                ZaiHojokmk.ZeirituKbn = .ZeirituKbn
                                ZaiHojokmk.ZeiritsuHenkoKbn = .ZeiritsuHenkoKbn
                            End If

                            ' When SeikyuYukoKbn is "0", SeikyuKbn is forced to "2" and
                            ' TokureiName is emptied, whatever the source holds.
                            If zaiKazeiKbnDs.SeikyuYukoKbn = "0" Then
                                ZaiHojokmk.SeikyuKbn = "2"
                                ZaiHojokmk.TokureiName = String.Empty
                            Else
                                ZaiHojokmk.SeikyuKbn = .SeikyuKbn
                                ZaiHojokmk.TokureiName = .TokureiName
                            End If

                            kousinFlg = True
                            Exit For
                        End If
                    Next

                    ' No row with this code was found, so a new one is built under the target
                    ' account and the logged-in user's office and client, using the next ID above
                    ' the running maximum.
                    If kousinFlg = False Then
                        MaxHojoNaibuID = MaxHojoNaibuID + 1
                        hojoKamokuRow = copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow

                        hojoKamokuRow.JimushoID = jimushoID
                        hojoKamokuRow.NaibuID = komonsakiNaibuID
                        hojoKamokuRow.KamokuNaibuID = kamokuNaibuID

                        hojoKamokuRow.HojoNaibuID = MaxHojoNaibuID '最大値を取得
                        hojoKamokuRow.HojoCode = .HojoCode
                        hojoKamokuRow.HojoName = .HojoName

                        hojoKamokuRow.HyojiName = .HyojiName
                        hojoKamokuRow.Furigana = .Furigana

                        hojoKamokuRow.LastUpdateUserID = userContext.User.UserID
                        hojoKamokuRow.LastUpdateTime = DateTime.Now
                        ' This is the same tax rule as on the refresh path, so new and refreshed
                        ' rows end up with identical tax fields for the same source.
                        If (komonsakiKazeiKbn = "0" AndAlso
                           menzeiShohizeiCalcKbn = False) OrElse kamokuKazeiKbn <> 99 Then
                            hojoKamokuRow.SetKazeiKbnNull()
                            hojoKamokuRow.ZeirituKbn = "0"
                            hojoKamokuRow.ZeiritsuHenkoKbn = "0"
                        Else
                            hojoKamokuRow.NKazeiKbn = .NKazeiKbn
                            hojoKamokuRow.ZeirituKbn = .ZeirituKbn
                            hojoKamokuRow.ZeiritsuHenkoKbn = .ZeiritsuHenkoKbn
                        End If

                        If zaiKazeiKbnDs.SeikyuYukoKbn = "0" Then
                            hojoKamokuRow.SeikyuKbn = "2"
                            hojoKamokuRow.TokureiName = String.Empty
                        Else
                            hojoKamokuRow.SeikyuKbn = .SeikyuKbn
                            hojoKamokuRow.TokureiName = .TokureiName
                        End If

                        ' The row is added after the inner loop has finished, so that enumeration
                        ' is not disturbed. A later pick with the same code will then refresh this
                        ' row instead of adding another.
                        copyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(hojoKamokuRow)
                    End If

                    ''***2019消費税対応(会社設定用画面)時に追加 End
                End With

            End If
        Next

        ' The lookup tables are disposed once copying is done. copyHojoInfo goes back to the
        ' caller as the same object it came in as, now edited.
        If CObj(komonsakiDs) Is Nothing = False Then
            komonsakiDs.M_CmmKomonsakiInfo.Dispose()
            komonsakiDac = Nothing
        End If

        If CObj(basicInfoDs) Is Nothing = False Then
            basicInfoDs.M_ZaiBasicInfo.Dispose()
            basicInfoDac = Nothing
        End If

        If CObj(kanjoKamokuDs) Is Nothing = False Then
            kanjoKamokuDs.M_ZaiKanjoKamoku.Dispose()
            kanjoKamokuLogic = Nothing
        End If

        Return copyHojoInfo
    End Function

End Class
