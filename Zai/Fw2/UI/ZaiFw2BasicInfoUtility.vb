' Maps the industry code string on a tax-office basic info row to the GyoshuType enum, and decides
' whether input of business income type 6 is allowed. GetGyoshu is the one place that turns the
' code into an enum value; IsMatchGyoshu calls it and then scans a list of types the caller passes
' in. The CanUseJigyoDai6Shu overloads and CanUseJigyoDai6ShuKentoInput both combine a fixed
' cutoff date with an option license lookup through ZaiFwUIUtil. The first requires both checks to
' pass, while the last lets a flag about existing type 6 data decide when the license is not
' valid. All members are shared and keep no state.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData

''' <summary>
''' 共通の基本情報の扱いを集約するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("10.2.3")>
Public Class ZaiFw2BasicInfoUtility

#Region "業種区分定数"
    '業種区分定数（一般）
    Private Const GyohuKubunIppan As String = "0"
    '業種区分定数（Ｉ業）
    Private Const GyohuKubunIgyo As String = "1"
    '業種区分定数（建設業）
    Private Const GyohuKubunKensetsu As String = "2"
    '業種区分定数（運送業）
    Private Const GyohuKubunUnso As String = "3"
    ' The next four codes are read by no code but GetGyoshu (060 asks for their members): codes of their own.
    '業種区分定数（出版）
    Private Const GyohuKubunShuppan As String = "4"
    '業種区分定数（社宅・住宅）
    Private Const GyohuKubunShahakuJuki As String = "5"
    '業種区分定数（共通賄建家）
    Private Const GyohuKubunKyotsuShokudoShingi As String = "6"
    '業種区分定数（共通賄建家雇人）
    Private Const GyohuKubunKyotsuShokudoKoyoShingi As String = "7"
#End Region

#Region "業種関係"

    ''' <summary>業種定数</summary>
    Public Enum GyoshuType
        ''' <summary>一般</summary>
        Ippan = 0
        ''' <summary>Ｉ業</summary>
        IGyo = 1
        ''' <summary>建設業</summary>
        KensetsuGyo = 2
        ''' <summary>運送業</summary>
        UnsoGyo = 3
        ''' <summary>出版</summary>
        Shuppan = 4
        ''' <summary>社宅・住宅</summary>
        ShahakuJuki = 5
        ''' <summary>共通賄建家</summary>
        KyotsuShokudoShingi = 6
        ''' <summary>共通賄建家雇人</summary>
        KyotsuShokudoKoyoShingi = 7
    End Enum

    ''' <summary>
    ''' 基本情報から業種定数を取得します
    ''' </summary>
    ''' <param name="komonsakiBasicInfo">税務署基本情報</param>
    ''' <returns>業種定数</returns>
    ''' <remarks></remarks>
    ''' <exception cref="ArgumentNullException">基本情報が Nothing で Throw</exception>
    ''' <exception cref="ArgumentException">取得不可能な業種が選択されている（基本マスタ壊れ）で Throw</exception>
    Public Overloads Shared Function GetGyoshu(ByVal komonsakiBasicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow) As GyoshuType
        ' A missing row is rejected up front, so the comparisons below can read GyoshuKbn without
        ' their own null check.
        If komonsakiBasicInfo Is Nothing Then
            Throw New ArgumentNullException("komonsakiBasicInfo")
        End If

        ' Select Case True runs the first Case whose comparison is True. Each case compares a code
        ' constant to GyoshuKbn with String.Equals, so the match is exact: "2" gives KensetsuGyo,
        ' while "02" or " 2" match nothing.
        Select Case True
            Case GyohuKubunIppan.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.Ippan

            Case GyohuKubunIgyo.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.IGyo

            Case GyohuKubunKensetsu.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.KensetsuGyo

            Case GyohuKubunUnso.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.UnsoGyo

            Case GyohuKubunShuppan.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.Shuppan

            Case GyohuKubunShahakuJuki.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.ShahakuJuki

            Case GyohuKubunKyotsuShokudoShingi.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.KyotsuShokudoShingi

            Case GyohuKubunKyotsuShokudoKoyoShingi.Equals(komonsakiBasicInfo.GyoshuKbn)
                Return GyoshuType.KyotsuShokudoKoyoShingi

            ' Any code that is not exactly one of the eight constants ends here and throws, so
            ' callers never receive a guessed type and must be ready for ArgumentException.
            Case Else
                '想定外の業種区分のため例外を Throw
                Throw New ArgumentException("想定外の業種区分です。", "komonsakiBasicInfo")
        End Select

    End Function

    ''' <summary>
    ''' 事業者の業種が指定された業種の一つか検証します
    ''' </summary>
    ''' <param name="komonsakiBasicInfo">税務署基本情報</param>
    ''' <param name="targetGyoshuList">対象の業種</param>
    ''' <returns>検証結果</returns>
    ''' <remarks></remarks>
    ''' <exception cref="ArgumentNullException">2引数目が Null で Throw</exception>
    ''' <exception cref="ArgumentException">2引数目の数が 0 で Throw</exception>
    Public Overloads Shared Function IsMatchGyoshu(ByVal komonsakiBasicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow, _
                                 ByVal ParamArray targetGyoshuList() As GyoshuType) As Boolean
        ' Stays False unless some listed type equals the row's type.
        Dim _existsGyoshu As Boolean = False

        ' The list is checked before the row, so a Nothing or empty list throws here even when the
        ' row is also Nothing. Because the parameter is a ParamArray, a call with only the row
        ' gives an empty array and fails here.
        If targetGyoshuList Is Nothing Then
            Throw New ArgumentNullException("targetGyoshuList()")
        ElseIf targetGyoshuList.Length = 0 Then
            Throw New ArgumentException("業種が指定されていません。", "targetGyoshuList()")
        End If

        ' A Nothing row throws ArgumentNullException from GetGyoshu, and an unknown code throws
        ' ArgumentException; both propagate out of this method.
        Dim checkDateGyohu As GyoshuType = GetGyoshu(komonsakiBasicInfo)

        ' This linear scan stops at the first hit, so duplicates in the list are harmless. For
        ' example, a row with code "2" and the list (Ippan, KensetsuGyo) returns True on the
        ' second element.
        For Each targetGyoshu As GyoshuType In targetGyoshuList
            If checkDateGyohu = targetGyoshu Then
                _existsGyoshu = True
                Exit For
            End If
        Next

        Return _existsGyoshu
    End Function

#End Region

#Region "事業税第6種経過措置関係"

    ''' <summary>
    ''' 事業税第6種経過措置解除処理(法律改正対応)[ 経過措置法] 
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="checkDate">経過措置年月</param>
    ''' <returns>経過措置対象(true:入力可能 false:入力不可)</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function CanUseJigyoDai6Shu(ByVal userContext As UserContextData, _
                                       ByVal checkDate As DateTime) As Boolean

        ' Starts as not allowed and turns True only when both the date check and the license check
        ' pass.
        Dim isKeikaSochi As Boolean = False

        '2015/04以降は、事業所得第六種所得がON
        Dim keikasochiKaijyoDate As New DateTime(2015, 4, 1)

        ' The date is tested first, so the license lookup runs only for dates on or after the
        ' cutoff. Any time on the cutoff day itself passes, because the cutoff DateTime is
        ' midnight of that day.
        If keikasochiKaijyoDate <= checkDate Then
            ' The option license must report Valid; any other value leaves the result False even
            ' after the cutoff.
            If Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.GetCmmOptionLicense(userContext, "Ver27") = FwkConst.OptionLicenceKbn.Valid Then
                isKeikaSochi = True
            End If
        End If

        Return isKeikaSochi
    End Function

    ''' <summary>
    ''' 事業所得第六種所得を使用できるかを返す(法律改正対応)[ 経過措置法]
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function CanUseJigyoDai6Shu(ByVal userContext As UserContextData) As Boolean
        ' Uses the client's ToJigyoNendo value as the check date, so userContext and its Komonsaki
        ' must both be set.
        Return CanUseJigyoDai6Shu(userContext, userContext.Komonsaki.ToJigyoNendo)
    End Function

    ''' <summary>
    ''' 事業所得第6種所得追加経過措置処理(法律改正対応)[ 税額集計表] 
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="checkDate">経過措置年月</param>
    ''' <param name="isDai6ShuCheckUmu">データ上に第6種所得入力があるかチェック結果</param>
    ''' <returns>経過措置対象(true:入力可能 false:入力不可)</returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function CanUseJigyoDai6ShuKentoInput(ByVal userContext As UserContextData, _
                                        ByVal checkDate As DateTime, _
                                      ByVal isDai6ShuCheckUmu As Boolean) As Boolean

        ' Unlike CanUseJigyoDai6Shu, this method checks the license before the date.
        Dim isKeikaSochi As Boolean = False

        '2015/04以降は、事業所得第六種所得がON
        If Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.GetCmmOptionLicense(userContext, "Ver27") = FwkConst.OptionLicenceKbn.Valid Then
            ' With a valid license only the date decides and isDai6ShuCheckUmu is ignored, so a
            ' date before the cutoff returns False even if type 6 data exists.
            Dim keikasochiKaijyoDate As New DateTime(2015, 4, 1)

            If keikasochiKaijyoDate <= checkDate Then
                isKeikaSochi = True
            End If


        Else
            'それ未満はデータの有無
            If isDai6ShuCheckUmu = True Then
                ' Without a valid license the date is not consulted at all; existing type 6 data
                ' is the only way to get True.
                isKeikaSochi = True
            End If
        End If

        ' Valid license with a date on or after the cutoff gives True, and no valid license with
        ' the flag True gives True; every other combination gives False.
        Return isKeikaSochi
    End Function
#End Region

End Class
