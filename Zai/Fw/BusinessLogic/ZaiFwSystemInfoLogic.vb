' Reads system-information-master settings and option licence state for the office and client in
' the user context. GetChohyoFontOriginalKbn and GetShiwakeKingakuInputControlData each make a new
' ZaiSystemInfoDac, select by JimushoID and Komonsaki.NaibuID, and read the first row only.
' Licence queries go to FwkAccessControllerLogic. GetCmmOptionLicense keeps its answers in a
' Shared Hashtable, so they last across instances of this class for the life of the process.
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("10.2.0")>
Public Class ZaiFwSystemInfoLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Licence-state cache shared by every instance and keyed only by option licence ID. Entries
    ''' are added here and never removed, so once an ID is stored its value is reused for any user
    ''' context that later asks for it.
    ''' </summary>
    Private Shared m_CmmLicenseInfo As New Hashtable

#Region "システム情報マスタ取得処理"

    ''' <summary>
    ''' 帳票フォント元区分取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    Public Function GetChohyoFontOriginalKbn(ByVal userContext As UserContextData) As String

        '---- システム情報マスタのデータアクセス
        Dim ZaiSystemInfoDac As New ZaiSystemInfoDac
        '----
        Dim ZaiSystemInfoDS As ZaiSystemInfoData = ZaiSystemInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        ' With no data set or no row, Nothing is returned as the default value,
        ' as GetShiwakeKingakuInputControlData also falls back to defaults.
        If Not ZaiSystemInfoDS Is Nothing AndAlso ZaiSystemInfoDS.M_ZaiSystemInfo.Rows.Count <> 0 Then
            ' Only the first row is read; any further rows returned for the same office and client
            ' are ignored.
            Return ZaiSystemInfoDS.M_ZaiSystemInfo(0).ChohyoFontOriginalKbn
        End If
        Return Nothing

    End Function

#End Region

#Region "システム情報マスタ取得処理"
    ''' <summary>
    ''' オプションライセンス所有情報の取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <returns>inteiger(1:所有、0：未所有)配列 マニュアル、操作性、郵便番号、合併処理(大学会友)、ICカード</returns>
    Public Function GetOptionLicense(ByVal userContext As UserContextData) As Integer()

        Dim fwkAccessControllerLogic As New Framework.BusinessLogic.FwkAccessControllerLogic
        ' Six slots, but the loop fills only indices 1 to 5 from Option1 to Option5, so index 0
        ' always stays 0. Example: if only Option3 reports 1, the result is {0, 0, 0, 1, 0, 0}.
        Dim arrOptionHasLicense As Integer() = {0, 0, 0, 0, 0, 0}
        For i As Integer = 1 To 5
            arrOptionHasLicense(i) = fwkAccessControllerLogic.GetZaiOptionLicenseInfo(userContext, String.Format("Option{0}", i)).HasOptionLicense
        Next
        fwkAccessControllerLogic = Nothing
        Return arrOptionHasLicense

    End Function

    Public Function GetCmmOptionLicense(ByVal userContext As UserContextData, ByVal optionLicenceID As String) As Framework.Data.FwkConst.OptionLicenceKbn

        ' A hit returns the cached value without calling the access controller. On a miss the ID
        ' is looked up for "Zai", stored, then returned, so the stored value is the one seen with
        ' the first caller's userContext.
        If m_CmmLicenseInfo.Contains(optionLicenceID) Then
            Return CType(m_CmmLicenseInfo(optionLicenceID), FwkConst.OptionLicenceKbn)
        Else
            Dim fwkAccessControllerLogic As New Framework.BusinessLogic.FwkAccessControllerLogic
            Dim optionLicenceData As OptionLicenceData = fwkAccessControllerLogic.HasOptionLicence(userContext, "Zai", optionLicenceID)
            m_CmmLicenseInfo.Add(optionLicenceID, optionLicenceData.LicenceState)
            Return optionLicenceData.LicenceState
        End If
    End Function

#End Region

#Region "振替入力関連画面_金額欄入力制御データの取得"

    ''' <summary>
    ''' 該当情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>取得データ</returns>
    Public Function GetShiwakeKingakuInputControlData(ByVal userContext As UserContextData) As ZaiFwShiwakeKingakuInputControlData

        ' Created up front so the caller always gets an object back; when no row is found, its two
        ' input-control fields keep their default values.
        Dim zaiFwInputControlData As ZaiFwShiwakeKingakuInputControlData = New ZaiFwShiwakeKingakuInputControlData

        ' データアクセスクラスインスタンス生成
        Dim zaiSystemInfoDac As ZaiSystemInfoDac = New ZaiSystemInfoDac

        '該当データ取得
        Dim zaiSystemInfoDs As ZaiSystemInfoData = zaiSystemInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        If Not zaiSystemInfoDs Is Nothing AndAlso zaiSystemInfoDs.M_ZaiSystemInfo.Rows.Count <> 0 Then
            '仕訳金額マイナス入力制御区分,仕訳金額ゼロ値入力制御区分の設定
            zaiFwInputControlData.ShiwakeKingakuMinusInputKbn = zaiSystemInfoDs.M_ZaiSystemInfo(0).ShiwakeKingakuMinusInputKbn
            zaiFwInputControlData.ShiwakeKingakuZeroInputKbn = zaiSystemInfoDs.M_ZaiSystemInfo(0).ShiwakeKingakuZeroInputKbn

        End If

        ' 取得内容を返す
        Return zaiFwInputControlData

    End Function

#End Region

End Class
