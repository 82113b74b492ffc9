Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiSwSuitochoInputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every control field is WithEvents, so any Handles clause follows the field. Assigning a
    ''' different control to the field detaches the handlers from the old control and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents gpbBasicItem As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbShienInfo As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' Each entry-screen item has the same set of controls: a panel, a ZaiFwEqualLayoutWithColon,
    ''' and radio buttons with numeric suffixes. Tekiyo is the only item with a third button (suffix
    ''' 2). Every other item has only 0 and 1, so code that treats all items alike cannot assume the
    ''' same number of buttons.
    ''' </summary>
    Friend WithEvents pnlSuitochoTekiyoInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents optSuitochoTekiyoInputSettei2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSuitochoTekiyoInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optSuitochoTekiyoInputSettei0 As Framework.UI.JalnorexRadioButton

#Region "定数"

    ''' <summary>
    '''<para>任意の項目を表す"0"</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NyuuryokuKoumoku As String = "0"

    ''' <summary>
    '''<para>初期値の項目を表す"1"</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KoteiCopy As String = "1"

    ''' <summary>
    '''<para>固定項目が設定されない場合を表す"2"</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SkipKoumoku As String = "2"

    ''' <summary>
    '''<para>入力してないの場合を表す"0"</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NyuuryokuShinai As String = "0"

    ''' <summary>
    '''<para>入力ありの場合を表す"1"</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NyuuryokuSuru As String = "1"

    ''' <summary>
    '''<para>免税を表す"0"</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Menzei As String = "0"
    ''' <summary>
    ''' The string codes above overlap: NyuuryokuKoumoku, NyuuryokuShinai and Menzei are all "0", so
    ''' a stored "0" only has meaning once you know which setting it belongs to. Shinai and
    ''' ShiyoShinai are both False, so swapping one for the other changes nothing at run time. The
    ''' name alone tells the reader which setting a comparison is about.
    ''' </summary>
    Private Const Shinai As Boolean = False
    Private Const ShiyoShinai As Boolean = False

#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' 未設定時背景色
    ''' </summary>
    ''' <remarks></remarks>
    Private NyuuryokuKoumokuColor As Color = System.Drawing.SystemColors.Window

    ''' <summary>
    ''' データを保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DataHolder As ZaiSwZaimu2InputSetteiHolder

    ''' <summary>
    ''' 出納帳入力設定のInputData
    ''' </summary>
    ''' <remarks></remarks>
    Private m_InputSetteiResultData As Sw.Data.ZaiSwSuitochoInputSetteiResultData

    ''' <summary>
    ''' 顧問先情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KomonsakiInfoData As Fw.Data.CmmKomonsakiInfoData

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BasicInfoData As Fw.Data.ZaiBasicInfoData

    ''' <summary>
    ''' 入力設定情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_InputSetteiData As Fw.Data.ZaiInputSetteiData

#End Region

    ''' <summary>
    ''' InitializeComponent has to run before anything else touches a control. Every control field
    ''' stays Nothing until then, and WithEvents handlers are only attached as each field is
    ''' assigned.
    ''' </summary>
    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub

    'Form は Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer adds no component that needs a container. The
        ' check avoids a NullReferenceException in that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the base form always gets to
        ' release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
