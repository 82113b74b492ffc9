' Filters the 税区分マスタ（原本） dataset down to the tax category entries a caller may use, either as a
' whole list or as a single looked-up code. GetGenponKazeiKbn loads that dataset for the user's
' office and client. The caller then passes the dataset to GetGenponKazeiKbnList or
' GetKazeiKbnInfo. Both apply the same three tests: a licence gate on two groups of codes, a
' business-category test on kazeiType and jigyobunruiType, and a usage flag chosen by shoriKbn
' ("0", "1" or "2"). The methods share no state, and licence options are read through
' ZaiFwSystemInfoLogic on every call that needs them.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 税区分マスタ（原本）ロジッククラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.1.0")> _
 Public Class ZaiFwGenponKazeiKbnLogic
    Inherits BusinessLogicBase

#Region " その他メソッド "

    ''' <summary>
    ''' 税区分マスタ（原本）の取得
    ''' </summary>
    ''' <returns>DataSet</returns>
    ''' <remarks>
    ''' <br>    Note      : 税区分マスタ（原本）を取得する</br>
    ''' </remarks>
    Public Function GetGenponKazeiKbn(ByVal UserContext As UserContextData) As ZaiKazeiKbnGenponData

        ' A new data-access object is created on each call, and the query is keyed by the user's
        ' JimushoID and Komonsaki.NaibuID. DirectCast throws an InvalidCastException if SelectInfo
        ' returns an object that is not a ZaiKazeiKbnGenponData.
        Dim dac As New ZaiKazeiKbnGenponDac

        ' 税区分マスタ（原本）の取得
        Return DirectCast(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKazeiKbnGenponData)

    End Function


    ''' <summary>
    '''税区分マスタ（原本）リストの取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト情報</param>
    ''' <param name="kazeiKbnDs">税区分DataSet</param>
    ''' <param name="jigyobunruiType">事業分類区分</param>
    ''' <param name="kazeiType">課税区分</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <param name="isInvalidKazeiKbnUse">無効な課税区分一時使用ON/OFF設定</param>
    ''' <returns>税区分マスタ（原本）データ</returns>
    ''' <remarks>
    ''' <br>Note(s) : 事業分類区分と課税区分にて、マスターから有効な税区分一覧を取得する</br>
    ''' <br>  0:消費税区分/1:勘定科目課税区分/2.補助科目課税区分</br>
    ''' </remarks>
    Public Function GetGenponKazeiKbnList(ByVal userContext As UserContextData, ByVal kazeiKbnDs As ZaiKazeiKbnGenponData, ByVal jigyobunruiType As Boolean, ByVal kazeiType As String, ByVal shoriKbn As String, ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwKazeiKbnData()

        '***------------21.05.2009 add---------->>>>>
        '# FixVer.27　RepoVer.2月代改修対応バージョン(固定資産側)
        If Not (shoriKbn.Equals("0") OrElse _
            shoriKbn.Equals("1") OrElse shoriKbn.Equals("2")) Then
            ' Any shoriKbn other than "0", "1" or "2" returns Nothing before licences are read or
            ' rows are scanned, so the later branches that handle the remaining case only ever see
            ' "2".
            Return Nothing
        End If
        '***------------21.05.2009 add----------<<<<
        Dim cnt As Integer = -1
        ' cnt is the index of the last filled slot. It starts at -1 so that the first match grows
        ' retv to one element at index 0, and retv stays Nothing until some row matches.
        Dim retv() As ZaiFwKazeiKbnData

        ' Both licence options are read once before the loop and reused for every row.
        Dim wLicense2 As New ZaiFwSystemInfoLogic
        'ライセンス抽出（ Ver.27)
        Dim optVer27 As FwkConst.OptionLicenceKbn = _
            wLicense2.GetCmmOptionLicense(userContext, "Ver27")

        Dim wLicense3 As New ZaiFwSystemInfoLogic
        'ライセンス抽出（ Ver.27.2)
        Dim optVer27_2 As FwkConst.OptionLicenceKbn = _
           wLicense3.GetCmmOptionLicense(userContext, "Ver27.2")

        ' Rows are taken in the dataset's own order, which becomes the order of the returned
        ' array; nothing here sorts by SortNumber.
        For Each kazeiKbnRow As ZaiKazeiKbnGenponData.M_ZaiKazeiKbnGenponRow In kazeiKbnDs.M_ZaiKazeiKbnGenpon

            Dim removeFlg As Boolean = False
            ' Codes in the two listed groups are dropped unless the matching licence is Exist or
            ' the caller's setting allows that group; all other codes are never dropped here. For
            ' example, code 46 with the Ver27 licence absent and IsUseVer27_0 False is skipped,
            ' while with IsUseVer27_0 True it is kept for this call.
            Select Case kazeiKbnRow.KazeiKbn

                Case 16, 26, 46, 47, 56, 57, 66, 67
                    ' FixVer.27 追加税区分
                    If (optVer27 <> FwkConst.OptionLicenceKbn.Exist) Then
                        If (isInvalidKazeiKbnUse.IsUseVer27_0 = False) Then removeFlg = True
                    End If

                Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                    ' FixVer.27.2 追加税区分
                    If (optVer27_2 <> FwkConst.OptionLicenceKbn.Exist) Then
                        If (isInvalidKazeiKbnUse.IsUseVer27_2 = False) Then removeFlg = True
                    End If
            End Select

            If removeFlg = False Then

                ' 仕訳科目
                If ((kazeiType.Equals("1") _
                     And jigyobunruiType <> False)) Then
                    ' shoriKbn picks both the usage flag and the name column: "0" uses
                    ' ShiwakeKazeiShiyoKbn with ShiwakeKazeiName, "1" the Kamoku pair, and "2" the
                    ' Hojo pair. The other copied fields are the same in all three cases.
                    If (shoriKbn.Equals("0")) Then
                        If (kazeiKbnRow.ShiwakeKazeiShiyoKbn) Then
                            cnt += 1
                            ' ReDim Preserve allocates an array one slot longer on each match and
                            ' keeps the earlier entries.
                            ReDim Preserve retv(cnt)
                            retv(cnt) = New ZaiFwKazeiKbnData()
                            retv(cnt).Name = kazeiKbnRow.ShiwakeKazeiName
                            retv(cnt).KazeiKbn = kazeiKbnRow.KazeiKbn
                            ' The flag is stored as the text of its Int16 conversion, so a Boolean
                            ' value becomes "1" or "0".
                            retv(cnt).KazeiYukoKbn = _
                              Convert.ToInt16(kazeiKbnRow.KazeiYukoKbn).ToString()
                            retv(cnt).SeikyuYukoKbn = _
                              Convert.ToInt16(kazeiKbnRow.SeikyuYukoKbn).ToString()
                            retv(cnt).HyojiName1 = kazeiKbnRow.HyojiName1
                            retv(cnt).HyojiName2 = kazeiKbnRow.HyojiName2
                            retv(cnt).ShikibetsuKbn1 = kazeiKbnRow.ShikibetsuKbn1
                            retv(cnt).ShikibetsuKbn2 = kazeiKbnRow.ShikibetsuKbn2
                            retv(cnt).SortNumber = kazeiKbnRow.SortNumber

                        End If
                    ElseIf (shoriKbn.Equals("1")) Then
                        If (kazeiKbnRow.KamokuKazeiShiyoKbn) Then
                            cnt += 1
                            ReDim Preserve retv(cnt)
                            retv(cnt) = New ZaiFwKazeiKbnData()
                            retv(cnt).Name = kazeiKbnRow.KamokuKazeiName
                            retv(cnt).KazeiKbn = kazeiKbnRow.KazeiKbn
                            retv(cnt).KazeiYukoKbn = _
                              Convert.ToInt16(kazeiKbnRow.KazeiYukoKbn).ToString()
                            retv(cnt).SeikyuYukoKbn = _
                              Convert.ToInt16(kazeiKbnRow.SeikyuYukoKbn).ToString()
                            retv(cnt).HyojiName1 = kazeiKbnRow.HyojiName1
                            retv(cnt).HyojiName2 = kazeiKbnRow.HyojiName2
                            retv(cnt).ShikibetsuKbn1 = kazeiKbnRow.ShikibetsuKbn1
                            retv(cnt).ShikibetsuKbn2 = kazeiKbnRow.ShikibetsuKbn2
                            retv(cnt).SortNumber = kazeiKbnRow.SortNumber

                        End If
                    Else
                        If (kazeiKbnRow.HojoKazeiShiyoKbn) Then
                            cnt += 1
                            ReDim Preserve retv(cnt)
                            retv(cnt) = New ZaiFwKazeiKbnData()
                            retv(cnt).Name = kazeiKbnRow.HojoKazeiName
                            retv(cnt).KazeiKbn = kazeiKbnRow.KazeiKbn
                            retv(cnt).KazeiYukoKbn = _
                              Convert.ToInt16(kazeiKbnRow.KazeiYukoKbn).ToString()
                            retv(cnt).SeikyuYukoKbn = _
                             Convert.ToInt16(kazeiKbnRow.SeikyuYukoKbn).ToString()
                            retv(cnt).HyojiName1 = kazeiKbnRow.HyojiName1
                            retv(cnt).HyojiName2 = kazeiKbnRow.HyojiName2
                            retv(cnt).ShikibetsuKbn1 = kazeiKbnRow.ShikibetsuKbn1
                            retv(cnt).ShikibetsuKbn2 = kazeiKbnRow.ShikibetsuKbn2
                            retv(cnt).SortNumber = kazeiKbnRow.SortNumber

                        End If
                    End If
                Else

                    ' 仕訳データとして使用する
                    If Not kazeiKbnRow.JigyobunruiKbn Then

                        ' This block repeats the three shoriKbn cases above but is reached only
                        ' for rows whose JigyobunruiKbn is False. A change to the copied fields
                        ' must therefore be made in both blocks.
                        If (shoriKbn.Equals("0")) Then
                            If (kazeiKbnRow.ShiwakeKazeiShiyoKbn) Then
                                cnt += 1
                                ReDim Preserve retv(cnt)
                                retv(cnt) = New ZaiFwKazeiKbnData()
                                retv(cnt).Name = kazeiKbnRow.ShiwakeKazeiName
                                retv(cnt).KazeiKbn = kazeiKbnRow.KazeiKbn
                                retv(cnt).KazeiYukoKbn = _
                                  Convert.ToInt16(kazeiKbnRow.KazeiYukoKbn).ToString()
                                retv(cnt).SeikyuYukoKbn = _
                                  Convert.ToInt16(kazeiKbnRow.SeikyuYukoKbn).ToString()
                                retv(cnt).HyojiName1 = kazeiKbnRow.HyojiName1
                                retv(cnt).HyojiName2 = kazeiKbnRow.HyojiName2
                                retv(cnt).ShikibetsuKbn1 = kazeiKbnRow.ShikibetsuKbn1
                                retv(cnt).ShikibetsuKbn2 = kazeiKbnRow.ShikibetsuKbn2
                                retv(cnt).SortNumber = kazeiKbnRow.SortNumber

                            End If
                        ElseIf (shoriKbn.Equals("1")) Then
                            If (kazeiKbnRow.KamokuKazeiShiyoKbn) Then
                                cnt += 1
                                ReDim Preserve retv(cnt)
                                retv(cnt) = New ZaiFwKazeiKbnData()
                                retv(cnt).Name = kazeiKbnRow.KamokuKazeiName
                                retv(cnt).KazeiKbn = kazeiKbnRow.KazeiKbn
                                retv(cnt).KazeiYukoKbn = _
                                  Convert.ToInt16(kazeiKbnRow.KazeiYukoKbn).ToString()
                                retv(cnt).SeikyuYukoKbn = _
                                  Convert.ToInt16(kazeiKbnRow.SeikyuYukoKbn).ToString()
                                retv(cnt).HyojiName1 = kazeiKbnRow.HyojiName1
                                retv(cnt).HyojiName2 = kazeiKbnRow.HyojiName2
                                retv(cnt).ShikibetsuKbn1 = kazeiKbnRow.ShikibetsuKbn1
                                retv(cnt).ShikibetsuKbn2 = kazeiKbnRow.ShikibetsuKbn2
                                retv(cnt).SortNumber = kazeiKbnRow.SortNumber

                            End If
                        Else
                            If (kazeiKbnRow.HojoKazeiShiyoKbn) Then
                                cnt += 1
                                ReDim Preserve retv(cnt)
                                retv(cnt) = New ZaiFwKazeiKbnData()
                                retv(cnt).Name = kazeiKbnRow.HojoKazeiName
                                retv(cnt).KazeiKbn = kazeiKbnRow.KazeiKbn
                                retv(cnt).KazeiYukoKbn = _
                                  Convert.ToInt16(kazeiKbnRow.KazeiYukoKbn).ToString()
                                retv(cnt).SeikyuYukoKbn = _
                                 Convert.ToInt16(kazeiKbnRow.SeikyuYukoKbn).ToString()
                                retv(cnt).HyojiName1 = kazeiKbnRow.HyojiName1
                                retv(cnt).HyojiName2 = kazeiKbnRow.HyojiName2
                                retv(cnt).ShikibetsuKbn1 = kazeiKbnRow.ShikibetsuKbn1
                                retv(cnt).ShikibetsuKbn2 = kazeiKbnRow.ShikibetsuKbn2
                                retv(cnt).SortNumber = kazeiKbnRow.SortNumber

                            End If

                        End If
                    End If

                End If


            End If

        Next

        ' Nothing is returned when no row passed, so callers must handle Nothing as well as a
        ' filled array.
        Return retv

    End Function

    ''' <summary>
    ''' 指定課税区分情報の取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト情報</param>
    ''' <param name="kazeiKbnDs">ZaiKazeiKbnKeiDataSet</param>
    ''' <param name="jigyobunruiType">事業分類区分</param>
    ''' <param name="kazeiType">課税区分</param>
    ''' <param name="kazeiKbn">検索対象課税区分</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <param name="isInvalidKazeiKbnUse">無効な課税区分一時使用ON/OFF設定</param>
    ''' <returns>ZaiFwKazeiKbnData 税区分データクラス</returns>
    ''' <remarks>
    ''' <br>Note(s) : 引数の課税区分値が、事業分類区分と課税区分プロパティに一致し、</br>
    ''' <br>          マスタで有効となっているかを見極めし、無効の場合はResultDataディフォルト以外を返す</br>
    ''' </remarks>
    Public Function GetKazeiKbnInfo(ByVal userContext As UserContextData, _
                                    ByVal kazeiKbnDs As ZaiKazeiKbnGenponData, _
                                    ByVal jigyobunruiType As Boolean, _
                                    ByVal kazeiType As String, _
                                    ByVal kazeiKbn As Integer, _
                                    ByVal shoriKbn As String, _
                                    ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwKazeiKbnData

        ' These defaults are what the caller gets back whenever the code is rejected: KazeiKbn 0,
        ' empty strings and SortNumber 0, with Code set to 1 further down.
        Dim retv As New ZaiFwKazeiKbnData()
        Dim index As Integer = 0
        Dim nashu As Integer = -1
        retv.KazeiKbn = 0 ' 課税区分:未設定
        retv.KazeiYukoKbn = "" ' 使用区分
        retv.SeikyuYukoKbn = "" ' 請求書保存方式対象
        retv.Name = "" ' 名称
        retv.HyojiName1 = ""
        retv.HyojiName2 = ""
        retv.ShikibetsuKbn1 = ""
        retv.ShikibetsuKbn2 = ""
        retv.SortNumber = 0
        retv.Code = 0

        If (Not kazeiKbnDs Is Nothing) Then
            ' This is a linear search for the first row whose KazeiKbn equals kazeiKbn, and nashu
            ' keeps that row's position. With duplicate codes the earliest row wins. nashu stays
            ' -1 when there is no match or kazeiKbnDs is Nothing.
            For Each kazeiKbnRow As ZaiKazeiKbnGenponData.M_ZaiKazeiKbnGenponRow In kazeiKbnDs.M_ZaiKazeiKbnGenpon
                If (kazeiKbn = kazeiKbnRow.KazeiKbn) Then
                    nashu = index
                    Exit For
                End If
                index += 1
            Next
        End If

        ' The licence is read only when the code belongs to one of the two gated groups. Failing
        ' the check resets nashu to -1, so the code is handled exactly as if it were absent from
        ' the master.
        Select Case kazeiKbn

            Case 16, 26, 46, 47, 56, 57, 66, 67
                ' FixVer.27 追加税区分
                Dim wLicense2 As New ZaiFwSystemInfoLogic
                'ライセンス抽出（ Ver.27)
                Dim optVer27 As FwkConst.OptionLicenceKbn = _
                     wLicense2.GetCmmOptionLicense(userContext, "Ver27")

                If (optVer27 <> FwkConst.OptionLicenceKbn.Exist) Then
                    If (isInvalidKazeiKbnUse.IsUseVer27_0 = False) Then nashu = -1
                End If

            Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                ' FixVer.27.2 追加税区分
                Dim wLicense3 As New ZaiFwSystemInfoLogic
                Dim optVer27_2 As FwkConst.OptionLicenceKbn = _
                     wLicense3.GetCmmOptionLicense(userContext, "Ver27.2")

                If (optVer27_2 <> FwkConst.OptionLicenceKbn.Exist) Then
                    If (isInvalidKazeiKbnUse.IsUseVer27_2 = False) Then nashu = -1
                End If

        End Select

        ' Code ends as 1 on every rejection path below: the code was not found or was gated, the
        ' business category does not match, shoriKbn is outside "0"–"2", or the chosen usage flag
        ' is off.
        If (Not nashu = -1) Then

            ' 科目登録、または仕訳データ
            If (("1".Equals(kazeiType) AndAlso _
                "1".Equals(Convert.ToInt16(jigyobunruiType).ToString())) OrElse _
                "0".Equals(Convert.ToInt16(kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).JigyobunruiKbn).ToString())) Then

                ' Unlike GetGenponKazeiKbnList, which returns Nothing for any other shoriKbn, this
                ' method returns the default data with Code 1.
                If ("0".Equals(shoriKbn) OrElse "1".Equals(shoriKbn) OrElse "2".Equals(shoriKbn)) Then

                    Select Case shoriKbn

                        Case "0"

                            ' The row's usage flag counts as on only when its Int16 text is "1",
                            ' and only then is the matching name copied.
                            If ("1".Equals( _
                             Convert.ToInt16(kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).ShiwakeKazeiShiyoKbn _
                             ).ToString())) Then

                                retv.Name = Convert.ToString( _
                                kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).ShiwakeKazeiName())

                            Else

                                retv.Code = 1

                            End If

                        Case "1"

                            If ("1".Equals( _
                            Convert.ToInt16(kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).KamokuKazeiShiyoKbn _
                            ).ToString())) Then

                                retv.Name = Convert.ToString( _
                                kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).KamokuKazeiName())

                            Else

                                retv.Code = 1

                            End If

                        ' After the check above, only "2" can reach this branch.
                        Case Else

                            If ("1".Equals( _
                            Convert.ToInt16(kazeiKbnDs.M_ZaiKazeiKbnGenpon( _
                                nashu).HojoKazeiShiyoKbn).ToString())) Then

                                retv.Name = Convert.ToString( _
                                kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).HojoKazeiName())

                            Else

                                retv.Code = 1

                            End If

                    End Select

                Else
                    retv.Code = 1
                End If

            Else

                retv.Code = 1

            End If

        Else

            retv.Code = 1

        End If

        ' The remaining fields are copied only for an accepted row, after Name was set by the
        ' shoriKbn branch. Worked case: kazeiKbn 10 is found at index 3 with kazeiType "0", that
        ' row's JigyobunruiKbn False, shoriKbn "1" and KamokuKazeiShiyoKbn True. The result is
        ' Name = KamokuKazeiName plus that row's other fields, with Code 0.
        If (retv.Code <> 1) Then
            retv.KazeiKbn = kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).KazeiKbn
            retv.KazeiYukoKbn = Convert.ToInt16(kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).KazeiYukoKbn).ToString()
            retv.SeikyuYukoKbn = Convert.ToInt16(kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).SeikyuYukoKbn).ToString()
            retv.HyojiName1 = kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).HyojiName1
            retv.HyojiName2 = kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).HyojiName2
            retv.ShikibetsuKbn1 = kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).ShikibetsuKbn1
            retv.ShikibetsuKbn2 = kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).ShikibetsuKbn2
            retv.SortNumber = kazeiKbnDs.M_ZaiKazeiKbnGenpon(nashu).SortNumber
            retv.Code = 0
        End If

        Return retv

    End Function


#End Region

End Class
