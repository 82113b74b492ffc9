' Provides small UI helpers shared by the screens: an in-memory store of guide window layouts, the
' monitor for a control, the enlargement level logic and one input setting. GuideController and
' FwkInputSetting are used through a single shared instance, and the other classes through shared
' members, so every screen sees the same remembered layouts for the life of the process.
' Enlargement uses the factor 1 + level / 8 both when checking what fits on the primary screen and
' when scaling a control, so the two agree.
Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' ガイド画面の位置・大きさ・列幅(画面ID・ヘルプID・コントロール名ごと)
    ''' </summary>
    <Serializable()>
    Public Class GuideInfoData
        Public Property FormID As String = ""
        Public Property HelpID As String = ""
        Public Property Control As String = ""
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer
        Public Property Height As Integer
        Public Property ColumnName As String()
        Public Property ColumnWidth As Integer()
    End Class

    ''' <summary>
    ''' ガイド画面の位置・大きさを覚えておき、次に開くときに返します(プログラムの実行中)。
    ''' </summary>
    Public NotInheritable Class GuideController

        Private Shared ReadOnly m_Instance As New GuideController()
        ''' <summary>
        ''' Keys are the three identifiers joined by tabs and compared ignoring case, so "frm01" and
        ''' "FRM01" share one entry.
        ''' </summary>
        Private ReadOnly m_Infos As New Dictionary(Of String, GuideInfoData)(StringComparer.OrdinalIgnoreCase)

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As GuideController
            Get
                Return m_Instance
            End Get
        End Property

        Private Shared Function Key(ByVal formID As String, ByVal helpID As String, ByVal control As String) As String
            ' Nothing in any part becomes an empty string, so ("F01", Nothing, "txtA") and ("F01",
            ' "", "txtA") give the same key.
            Return String.Join(vbTab, If(formID, ""), If(helpID, ""), If(control, ""))
        End Function

        ''' <summary>覚えているガイドの情報(なければ Nothing)</summary>
        Public Function GetGuideInfo(ByVal formID As String, ByVal helpID As String, ByVal control As String) As GuideInfoData
            ' The dictionary itself is the lock object, so reads and writes from different threads
            ' do not overlap.
            SyncLock m_Infos
                Dim info As GuideInfoData = Nothing
                m_Infos.TryGetValue(Key(formID, helpID, control), info)
                ' The stored object itself is returned, so a caller that changes it changes what
                ' is remembered.
                Return info
            End SyncLock
        End Function

        ''' <summary>ガイドの情報を覚えます</summary>
        Public Sub SetGuideInfo(ByVal info As GuideInfoData)
            If info Is Nothing Then Return
            SyncLock m_Infos
                ' The key is taken from the info's fields at this moment. Assigning replaces any
                ' earlier entry for the same key, and changing FormID, HelpID or Control later
                ' does not move the entry.
                m_Infos(Key(info.FormID, info.HelpID, info.Control)) = info
            End SyncLock
        End Sub

    End Class

    ''' <summary>画面のあるモニター</summary>
    Public NotInheritable Class MonitorController

        Private Sub New()
        End Sub

        ''' <summary>コントロール(画面)にいちばん近いモニター</summary>
        Public Shared Function GetNearestMonitor(ByVal control As Control) As Screen
            ' With no control the primary screen is used; otherwise Screen.FromControl picks the
            ' screen holding the largest part of the control.
            If control Is Nothing Then Return Screen.PrimaryScreen
            Return Screen.FromControl(control)
        End Function

    End Class

    ''' <summary>
    ''' 画面の拡大(文字の大きさ)。拡大区分は 0 が標準で、1 増えるごとに 1/8 ずつ大きくなります。
    ''' 利用者の拡大区分は構成ファイルの設定 FontSize(区分 SystemInfo)です。
    ''' </summary>
    Public NotInheritable Class SizeChangeController

        ''' <summary>拡大区分(FormExpansion の expansionType と同じ値)</summary>
        Public Enum ExpansionType
            Normal = 0
            MediumExpantion = 1
            LargeExpantion = 2
        End Enum

        Private Sub New()
        End Sub

        ''' <summary>設計時の大きさの画面を、画面の作業領域に収まる範囲でどこまで拡大できるか</summary>
        Public Shared Function GetExpansionLimits(ByVal designWidth As Integer, ByVal designHeight As Integer) As ExpansionType
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            ' Levels are tried largest first, so the first one that fits is returned.
            For Each t As ExpansionType In {ExpansionType.LargeExpantion, ExpansionType.MediumExpantion}
                ' Level 2 gives 1.25 and level 1 gives 1.125.
                Dim factor As Single = 1.0F + CInt(t) / 8.0F
                ' Example: an 866 by 620 design on a 1280 by 984 working area needs 1082.5 by 775
                ' at level 2, which fits, so LargeExpantion is returned. On a 960 by 690 area
                ' neither level fits, and Normal is returned.
                If designWidth * factor <= area.Width AndAlso designHeight * factor <= area.Height Then Return t
            Next
            Return ExpansionType.Normal
        End Function

        ''' <summary>設定された拡大区分(設定がなければ 0)</summary>
        Public Shared Function LoadFontSize() As Integer
            Dim value As Integer
            ' Values that are missing, not whole numbers, zero or negative all give 0. Larger
            ' values are passed through without an upper limit.
            If Integer.TryParse(Jalnorex.Ixvorio.Framework.Library.RegUtil.GetSettingString("FontSize", "SystemInfo"), value) AndAlso value > 0 Then Return value
            Return 0
        End Function

        ''' <summary>拡大区分を設定 FontSize(区分 SystemInfo)としてプログラムの構成ファイルに保存します</summary>
        Public Shared Sub SaveFontSize(ByVal expansionType As ExpansionType)
            Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
            Dim settings As System.Configuration.KeyValueConfigurationCollection = config.AppSettings.Settings
            ' Removing first lets Add succeed whether or not the key already exists.
            settings.Remove("SystemInfo.FontSize")
            settings.Add("SystemInfo.FontSize", CInt(expansionType).ToString())
            ' Modified mode writes only the changed settings to the program's configuration file.
            ' RefreshSection then makes later reads of appSettings see the new value instead of a
            ' cached one.
            config.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
        End Sub

        ''' <summary>コントロールとその中身を拡大区分に合わせて拡大します(0 なら何もしません)</summary>
        Public Shared Sub FormExpansion(ByVal target As Control, ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal expansionType As Integer)
            ' With no control, or with level 0 or below, everything is left as it is.
            If target Is Nothing OrElse expansionType <= 0 Then Return
            Dim factor As Single = 1.0F + expansionType / 8.0F
            ' Scale resizes and moves the control and its children by the factor. The font is
            ' enlarged separately on the next line; for example, a 9 pt font at level 2 becomes
            ' 11.25 pt, and children without their own font take the parent's.
            target.Scale(New SizeF(factor, factor))
            target.Font = New Font(target.Font.FontFamily, target.Font.Size * factor, target.Font.Style)
        End Sub

    End Class

    ''' <summary>入力の設定(構成ファイルの区分 InputSetting)</summary>
    Public NotInheritable Class FwkInputSetting

        Private Shared ReadOnly m_Instance As New FwkInputSetting()

        Private Sub New()
        End Sub

        Public Shared Function Instance() As FwkInputSetting
            Return m_Instance
        End Function

        ''' <summary>科目の入力欄を開いたとき IME をオンにするか(設定 KamokuInitIMEMode が "1" か "True")</summary>
        Public ReadOnly Property KamokuInitIMEMode As Boolean
            Get
                Dim value As String = Jalnorex.Ixvorio.Framework.Library.RegUtil.GetSettingString("KamokuInitIMEMode", "InputSetting")
                ' The setting is read on every access. "1" must match exactly, while "True"
                ' ignores case, and anything else, including a missing value, gives False.
                Return value = "1" OrElse String.Equals(value, "True", StringComparison.OrdinalIgnoreCase)
            End Get
        End Property

    End Class

End Namespace
