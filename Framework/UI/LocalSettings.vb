' Exposes one shared instance whose AlwaysReplaceForm reads its setting again on each access.
Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' この端末の画面設定(プログラムの設定ファイルの appSettings から読みます)
    ''' </summary>
    Public Class LocalSettings

        Private Shared ReadOnly m_Instance As New LocalSettings()

        Public Shared ReadOnly Property Instance As LocalSettings
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>画面を開くとき常に元の画面と入れ替えるか(設定 AlwaysReplaceForm、既定 False)</summary>
        Public ReadOnly Property AlwaysReplaceForm As Boolean
            Get
                Dim value As Boolean
                ' Only text that Boolean.TryParse reads as true, such as "True" or "true", turns
                ' this on; a missing value, "1" or "yes" gives False.
                Return Boolean.TryParse(Library.RegUtil.GetSettingString("AlwaysReplaceForm"), value) AndAlso value
            End Get
        End Property

    End Class

End Namespace
