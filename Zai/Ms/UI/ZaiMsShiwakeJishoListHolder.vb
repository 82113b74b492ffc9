' Stores four values for other code to set and read: an Integer EntryStyle and the Boolean flags
' TransitionKbn, IsAllClose and IsModified. Each is a plain property over a private field with no
' checks or side effects.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.2.0")>
Public Class ZaiMsShiwakeJishoListHolder
    Inherits Framework.UI.DataHolder

    ' 入力スタイル
    '・　ZAIENT_ETYPE_NO_LIST 0
    '・　ZAIENT_ETYPE_DENPYO_Z_LIST 1
    '・　ZAIENT_ETYPE_DENPYO_Z_LIST 2
    Private m_EntryStyle As Integer
    ''' <summary>
    ''' Any Integer is accepted, because nothing here limits it to the listed values; the default is
    ''' 0.
    ''' </summary>
    Public Property EntryStyle() As Integer
        Get
            Return (m_EntryStyle)
        End Get
        Set(ByVal Value As Integer)
            m_EntryStyle = Value
        End Set
    End Property

    ' 入力スタイルが常駐のとき、画面遷移時に常駐の再起動をおこなうかを示すフラグ
    ' TRUE：遷移してよい　　FALSE：遷移してはいけない
    Private m_TransitionKbn As Boolean
    ''' <summary>
    ''' Defaults to False until a caller assigns it.
    ''' </summary>
    Public Property TransitionKbn() As Boolean
        Get
            Return (m_TransitionKbn)
        End Get
        Set(ByVal Value As Boolean)
            m_TransitionKbn = Value
        End Set
    End Property

    ' 前回の常駐を解除した時に全機能が完了していた場合表示する
    ' TRUE：全機能が完了している(完了ダイアログの表示が必要)
    Private m_IsAllClose As Boolean
    Public Property IsAllClose() As Boolean
        Get
            Return (m_IsAllClose)
        End Get
        Set(ByVal Value As Boolean)
            m_IsAllClose = Value
        End Set
    End Property

    ' 更新フラグ(次の画面で参照)
    ' TRUE:更新 　FALSE:未更新
    Private m_IsModified As Boolean
    ''' <summary>
    ''' Defaults to False; this class never sets it, so it holds only the last value assigned.
    ''' </summary>
    Public Property IsModified() As Boolean
        Get
            Return (m_IsModified)
        End Get
        Set(ByVal Value As Boolean)
            m_IsModified = Value
        End Set
    End Property

End Class
