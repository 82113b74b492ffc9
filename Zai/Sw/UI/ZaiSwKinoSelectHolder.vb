' Holds values that callers set on it and later read back: an input-window class, basic material
' info, balance-popup data, two flags and a form-expansion type. Every property except
' CmmKomonsakiInfo is a plain read/write over its own private field, and CmmKomonsakiInfo is
' auto-implemented. Nothing is validated or computed. Unset integers read 0 and unset flags read
' False until a caller assigns them.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' ZaiSwKinoSelectHolder
''' </summary>
Public Class ZaiSwKinoSelectHolder
    Inherits Jalnorex.Ixvorio.Framework.UI.DataHolder

#Region "members"
    ''' <summary>
    ''' Any Integer is stored as given, and the class gives no meaning to particular values.
    ''' </summary>
    Private m_InputWindowKbn As Integer
    Private m_ZaiBasicInfo As ZaiBasicInfoData
    Private m_ZaiZandakaPopupData As ZaiZandakaPopupData
    Private m_HasUpdateData As Boolean
    ''' <summary>
    ''' This flag is stored separately from the popup data and is not derived from it. Setting
    ''' ZandakaPopupData leaves it unchanged, so code that relies on the flag must set both.
    ''' </summary>
    Private m_HasZandakaPopupData As Boolean
    ''' <summary>
    ''' Like the input-window class, this accepts any Integer without checking.
    ''' </summary>
    Private m_FormExpansionType As Integer
#End Region

#Region "property"

    ''' <remarks>動的に入力窓口の区分(内部的にタグで設定)を設定する</remarks>
    Public Property InputWindowKbn() As Integer
        Get

            Return m_InputWindowKbn
        End Get
        Set(ByVal Value As Integer)

            m_InputWindowKbn = Value
        End Set
    End Property


    ''' <summary>
    ''' This property is auto-implemented, so it has no explicit field in the members region and no
    ''' custom getter or setter logic.
    ''' </summary>
    Public Property CmmKomonsakiInfo() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData

#End Region

#Region "property"

    ''' <remarks>動的に資材基本情報データを設定する</remarks>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get

            Return m_ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)

            m_ZaiBasicInfo = Value
        End Set
    End Property

    ''' <remarks>資材残高ポップアップデータを設定する</remarks>
    Public Property ZandakaPopupData() As ZaiZandakaPopupData
        Get

            Return m_ZaiZandakaPopupData
        End Get
        Set(ByVal Value As ZaiZandakaPopupData)

            m_ZaiZandakaPopupData = Value
        End Set
    End Property

    ''' <remarks>更新済(Multiple Document Interface の子Form識別用)</remarks>
    Public Property HasUpdateData() As Boolean
        Get

            Return m_HasUpdateData
        End Get
        Set(ByVal Value As Boolean)

            m_HasUpdateData = Value
        End Set
    End Property

    ''' <remarks>残高ポップアップデータ存在フラグ(残高ポップアップ判定用)</remarks>
    Public Property HasZandakaPopupData() As Boolean
        Get

            Return m_HasZandakaPopupData
        End Get
        Set(ByVal Value As Boolean)

            m_HasZandakaPopupData = Value
        End Set
    End Property

    ''' <remarks>内部呼出電票画面を最大化するかどうか(伝票管理マスタで決定）</remarks>
    Public Property FormExpansionType() As Integer
        Get

            Return m_FormExpansionType
        End Get
        Set(ByVal Value As Integer)

            m_FormExpansionType = Value
        End Set
    End Property

#End Region

End Class
