' Holds one process-wide setting for how the numeric keypad's period key is replaced, read once
' when the single instance is created. The enum value also serves as the multiplier applied to
' amounts. CanUseTenKeyPadPeriodKeyReplace is True for every value except NoReplace.
Imports Jalnorex.Ixvorio.Framework.Library

Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' 入力制御の設定（テンキーのピリオドキーの置き換え）。
    ''' 構成ファイルの appSettings の InputControl.TenKeyPadPeriodKeyReplaceType（NoReplace / Zero2 / Zero3）から読む。
    ''' </summary>
    Public NotInheritable Class FwkEPapInputControlData

        ''' <summary>ピリオドキーの置き換え方。値は金額に掛ける倍率</summary>
        Public Enum TenKeyPadPeriodKeyReplaceTypes As Integer
            ''' <summary>置き換えない</summary>
            NoReplace = 1
            ''' <summary>"00" として金額を 100 倍する</summary>
            Zero2 = 100
            ''' <summary>"000" として金額を 1000 倍する</summary>
            Zero3 = 1000
        End Enum

        ''' <summary>
        ''' Created when the type is first used, so the setting is read once and later changes to it
        ''' are not seen while the process runs.
        ''' </summary>
        Private Shared ReadOnly m_Instance As New FwkEPapInputControlData()

        Private Sub New()
            Dim setting As String = RegUtil.GetSettingString("TenKeyPadPeriodKeyReplaceType", "InputControl")
            Dim value As TenKeyPadPeriodKeyReplaceTypes
            ' TryParse ignores case and also accepts numbers, so "zero2" and "100" both give
            ' Zero2. IsDefined rejects numbers such as "5", which parse but name no member, and
            ' such values fall back to NoReplace.
            If setting <> String.Empty AndAlso [Enum].TryParse(setting, True, value) AndAlso [Enum].IsDefined(GetType(TenKeyPadPeriodKeyReplaceTypes), value) Then
                TenKeyPadPeriodKeyReplaceType = value
            Else
                TenKeyPadPeriodKeyReplaceType = TenKeyPadPeriodKeyReplaceTypes.NoReplace
            End If
        End Sub

        ''' <summary>設定</summary>
        Public Shared ReadOnly Property Instance As FwkEPapInputControlData
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>ピリオドキーの置き換え方</summary>
        Public ReadOnly Property TenKeyPadPeriodKeyReplaceType As TenKeyPadPeriodKeyReplaceTypes

        ''' <summary>ピリオドキーを置き換えるとき True</summary>
        Public ReadOnly Property CanUseTenKeyPadPeriodKeyReplace As Boolean
            Get
                Return TenKeyPadPeriodKeyReplaceType <> TenKeyPadPeriodKeyReplaceTypes.NoReplace
            End Get
        End Property

    End Class

End Namespace
