' Fetches default consumption-tax category settings for journal entries and per-account settings,
' and runs tax-category error checks for accounts, sub-accounts, journal entries and summaries.
' Every method is a one-line pass-through to the inherited Invoke. Each call sends the user
' context, an operation string equal to the method's own name, and the remaining parameters in
' declaration order, then returns whatever Invoke gives back. Several operations also come in a
' numbered or DBLess form that takes extra data objects from the caller. The class keeps no state
' of its own, so the operation string and the argument order are the whole of what each method
' sends.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Collections.ObjectModel

''' <summary>
''' All work goes through ServiceGatewayBase.Invoke, and the class declares no fields of its own, so
''' behaviour and any shared state belong to the base class.
''' </summary>
Public Class ZaiFw2ShohizeiKbnLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 仕訳消費税区分デフォルト設定の取得
    ''' </summary>
    Public Function GetShiwakeShohizeiKbnDefault(ByVal userContext As UserContextData, ByVal shiwakeShohizeiKbnDefaultSetteiInputData As Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData) As Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' Sends only the context and the input object; the DBLess forms further down take the same
        ' input type plus caller-supplied records.
        Return Invoke(userContext, "GetShiwakeShohizeiKbnDefault", shiwakeShohizeiKbnDefaultSetteiInputData)
    End Function

    ''' <summary>
    ''' 科目別課税区分・消費税区分デフォルト設定の取得
    ''' </summary>
    Public Function GetKazeiKbnbetsuShohizeiKbnDefault(ByVal userContext As UserContextData, ByVal kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData As Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData, ByVal targetDate As Date, ByVal komonsakiInfo As Zai.Fw.Data.CmmKomonsakiInfoData, ByVal komonsakiEarlyShohizeiInfo As Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData, ByVal basicInfo As Zai.Fw.Data.ZaiBasicInfoData, ByVal yosoKbn As String) As Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        ' Forwards six values after the context in this exact order: the input, targetDate,
        ' komonsakiInfo, komonsakiEarlyShohizeiInfo, basicInfo and yosoKbn. A new parameter
        ' therefore has to be inserted at the matching position in the Invoke call as well as in
        ' the signature.
        Return Invoke(userContext, "GetKazeiKbnbetsuShohizeiKbnDefault", kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData, targetDate, komonsakiInfo, komonsakiEarlyShohizeiInfo, basicInfo, yosoKbn)
    End Function

    ''' <summary>
    ''' 科目課税区分/消費税区分のエラーチェックをすることで、true（エラー）かfalse（エラーなし）を返します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kamokuKazeiKbnErrCheckInputData"></param>
    ''' <param name="seikyuKbnData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsKamokuKazeiKbnError(userContext As UserContextData, kamokuKazeiKbnErrCheckInputData As Data.ZaiFw2KamokuKazeiKbnErrCheckInputData, seikyuKbnData As ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData)) As Integer
        ' seikyuKbnData arrives as a ReadOnlyCollection, so nothing reached through this reference
        ' can add or remove entries in the caller's list.
        Return Invoke(userContext, "IsKamokuKazeiKbnError", kamokuKazeiKbnErrCheckInputData, seikyuKbnData)
    End Function

    ''' <summary>
    ''' 補助科目課税区分/消費税区分のエラーチェックをすることで、true（エラー）かfalse（エラーなし）を返します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="hojoKazeiKbnErrCheckInputData"></param>
    ''' <param name="seikyuKbnData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsHojoKazeiKbnError(userContext As UserContextData, hojoKazeiKbnErrCheckInputData As Data.ZaiFw2HojoKazeiKbnErrCheckInputData, seikyuKbnData As ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData)) As Integer
        ' Same shape as the account-level check above, differing only in the input type and the
        ' operation string sent.
        Return Invoke(userContext, "IsHojoKazeiKbnError", hojoKazeiKbnErrCheckInputData, seikyuKbnData)
    End Function

    ''' <summary>
    ''' 仕訳課税区分/消費税区分のエラーチェックをすることで、true（エラー）かfalse（エラーなし）を返します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shiwakeKazeiKbnErrCheckInputData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function IsShiwakeKazeiKbnError(userContext As UserContextData, shiwakeKazeiKbnErrCheckInputData As Data.ZaiFw2ShiwakeKazeiKbnErrCheckInputData) As Integer
        ' EditorBrowsableState.Never hides this from IntelliSense, but it stays public and
        ' callable. IsShiwakeKazeiKbnError2 sends the same input followed by the client, early-tax
        ' and basic info objects.
        Return Invoke(userContext, "IsShiwakeKazeiKbnError", shiwakeKazeiKbnErrCheckInputData)
    End Function

    ''' <summary>
    ''' 仕訳課税区分/消費税区分のエラーチェックをすることで、true（エラー）かfalse（エラーなし）を返します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shiwakeKazeiKbnErrCheckInputData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsShiwakeKazeiKbnError2(userContext As UserContextData, shiwakeKazeiKbnErrCheckInputData As Data.ZaiFw2ShiwakeKazeiKbnErrCheckInputData, KomonsakiInfo As Zai.Fw.Data.CmmKomonsakiInfoData, KomonsakiEarlyShohizeiInfo As Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData, basicInfo As Zai.Fw.Data.ZaiBasicInfoData) As Integer
        ' Arguments are forwarded by position, not by name, so the capitalised parameter names
        ' have no effect on what Invoke receives.
        Return Invoke(userContext, "IsShiwakeKazeiKbnError2", shiwakeKazeiKbnErrCheckInputData, KomonsakiInfo, KomonsakiEarlyShohizeiInfo, basicInfo)
    End Function

    ''' <summary>
    ''' 適用課税区分エラーチェック＆該当データを戻す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="tekiyoKazeiKbnErrorInput"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsTekiyoKazeiKbnError(userContext As UserContextData, tekiyoKazeiKbnErrorInput As Data.ZaiFw2IsTekiyoKazeiKbnErrorInput, basicInfo As Zai.Fw.Data.ZaiBasicInfoData) As Integer
        ' IsTekiyoKazeiKbnError_Zeigaku below has an identical parameter list, so the method
        ' chosen is the only thing that decides which operation string goes out.
        Return Invoke(userContext, "IsTekiyoKazeiKbnError", tekiyoKazeiKbnErrorInput, basicInfo)
    End Function

    ''' <summary>
    ''' 適用課税区分エラーチェック＆該当データを戻す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="tekiyoKazeiKbnErrorInput"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsTekiyoKazeiKbnError_Zeigaku(userContext As UserContextData, tekiyoKazeiKbnErrorInput As Data.ZaiFw2IsTekiyoKazeiKbnErrorInput, basicInfo As Zai.Fw.Data.ZaiBasicInfoData) As Integer
        ' Sends the same two values as IsTekiyoKazeiKbnError under a different operation name.
        Return Invoke(userContext, "IsTekiyoKazeiKbnError_Zeigaku", tekiyoKazeiKbnErrorInput, basicInfo)
    End Function

    ''' <summary>
    ''' DBから仕訳消費税区分デフォルト設定の取得
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Function GetShiwakeShohizeiKbnDefaultDBLess(ByVal userContext As UserContextData, ByVal inputdata As Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData, ByVal kariukeShohizeiNaibuID As Integer, ByVal karibaraiShohizeiNaibuID As Integer, ByVal dataYosoShikibetsu As Zai.Fw.Data.ZaiYosoShikibetsuData, ByVal dataKamoku As Zai.Fw.Data.ZaiKanjoKamokuData, ByVal dataHojo As Zai.Fw.Data.ZaiHojoKamokuData, ByVal dataBumon As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData) As Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' Hidden from IntelliSense. Alongside the input it forwards the two internal IDs and the
        ' dataYosoShikibetsu, dataKamoku, dataHojo and dataBumon objects supplied by the caller.
        Return Invoke(userContext, "GetShiwakeShohizeiKbnDefaultDBLess", inputdata, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID, dataYosoShikibetsu, dataKamoku, dataHojo, dataBumon)
    End Function

    ''' <summary>
    ''' DBから仕訳消費税区分デフォルト設定の取得
    ''' </summary>
    Public Function GetShiwakeShohizeiKbnDefaultDBLess2(ByVal userContext As UserContextData,
                                                        ByVal inputdata As Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData,
                                                        ByVal kariukeShohizeiNaibuID As Integer, ByVal karibaraiShohizeiNaibuID As Integer,
                                                        ByVal dataYosoShikibetsu As Zai.Fw.Data.ZaiYosoShikibetsuData, ByVal dataKamoku As Zai.Fw.Data.ZaiKanjoKamokuData, ByVal dataHojo As Zai.Fw.Data.ZaiHojoKamokuData,
                                                        ByVal dataBumon As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData,
                                                        ByVal dataKomonsakiEarlyShohizeiInfo As Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData,
                                                        ByVal zeiritsuKbnData As Zai.Fw.Data.ZaiFwZeiritsuListData()) As Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' The first seven arguments after the context match the hidden DBLess call one for one.
        ' dataKomonsakiEarlyShohizeiInfo and the zeiritsuKbnData array are appended after
        ' dataBumon.
        Return Invoke(userContext, "GetShiwakeShohizeiKbnDefaultDBLess2", _
                      inputdata,
                      kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID, _
                      dataYosoShikibetsu, dataKamoku, dataHojo, dataBumon,
                      dataKomonsakiEarlyShohizeiInfo,
                      zeiritsuKbnData)
    End Function


    ''' <summary>
    ''' DBから仕訳課税区分/消費税区分のエラーチェックをすることで、true（エラー）かfalse（エラーなし）を返します
    ''' </summary>
    Public Function IsShiwakeKazeiKbnErrorDBLess(userContext As UserContextData, inputData As Data.ZaiFw2ShiwakeKazeiKbnErrCheckInputData, kariukeShohizeiNaibuID As Integer, karibaraiShohizeiNaibuID As Integer, dataYosoShikibetsu As Zai.Fw.Data.ZaiYosoShikibetsuData, dataKamoku As Zai.Fw.Data.ZaiKanjoKamokuData, dataHojo As Zai.Fw.Data.ZaiHojoKamokuData, komonsakiInfo As Zai.Fw.Data.CmmKomonsakiInfoData, komonsakiEarlyShohizeiInfo As Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData, basicInfo As Zai.Fw.Data.ZaiBasicInfoData) As Integer
        ' Forwards nine values after the context. Compared with IsShiwakeKazeiKbnError2, it
        ' inserts the two internal IDs and the yoso, kamoku and hojo records between the input and
        ' the client, early-tax and basic info.
        Return Invoke(userContext, "IsShiwakeKazeiKbnErrorDBLess", inputData, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID, dataYosoShikibetsu, dataKamoku, dataHojo, komonsakiInfo, komonsakiEarlyShohizeiInfo, basicInfo)
    End Function

    ''' <summary>
    ''' DBから仕訳課税区分/消費税区分のエラーチェックをすることで、true（エラー）かfalse（エラーなし）を返します
    ''' </summary>
    Public Function IsShiwakeKazeiKbnErrorDBLess2(userContext As UserContextData,
                                                        inputData As Data.ZaiFw2ShiwakeKazeiKbnErrCheckInputData,
                                                        kariukeShohizeiNaibuID As Integer, karibaraiShohizeiNaibuID As Integer,
                                                        dataYosoShikibetsu As Zai.Fw.Data.ZaiYosoShikibetsuData, dataKamoku As Zai.Fw.Data.ZaiKanjoKamokuData, dataHojo As Zai.Fw.Data.ZaiHojoKamokuData,
                                                        komonsakiInfo As Zai.Fw.Data.CmmKomonsakiInfoData,
                                                        komonsakiEarlyShohizeiInfo As Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData,
                                                        basicInfo As Zai.Fw.Data.ZaiBasicInfoData,
                                                        seikyuKbnData As ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData),
                                                        isAllCheck As Boolean) As Integer
        ' Repeats the IsShiwakeKazeiKbnErrorDBLess argument order and appends seikyuKbnData and
        ' isAllCheck last. How isAllCheck affects the check is settled beyond Invoke, not here.
        Return Invoke(userContext, "IsShiwakeKazeiKbnErrorDBLess2",
                      inputData,
                      kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID,
                      dataYosoShikibetsu, dataKamoku, dataHojo,
                      komonsakiInfo, komonsakiEarlyShohizeiInfo, basicInfo, seikyuKbnData,
                      isAllCheck)
    End Function


End Class
