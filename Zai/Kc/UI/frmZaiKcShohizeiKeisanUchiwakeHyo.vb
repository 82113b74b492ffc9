' Shows one consumption-tax calculation breakdown table at a time, chosen with a combo box, inside
' a form opened with a ZaiKcShohizeiKeisanUchiwakeHyoHolder. On load it reads the calculation
' period and filters from a business-logic service and fills the combo from the output data flags.
' It then shows the first visible table. F2/F3, the confirm button and combo changes all select a
' combo index, and the SelectedIndexChanged handler turns that index into a visible user control.
' A drill-down from the current control opens the ledger input form as a replacement form. When
' that child closes with changes, the data is reloaded, the combo is rebuilt and the same table is
' reselected. The field _isApplicationInitialize is shared by these paths and stops the combo
' handler from firing while the code sets SelectedIndex itself.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Framework.Library.Extension
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Kc.Data.ZaiKcShohizeiKeisanUchiwakeHyoResultData
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShKeisanOutputCreateData
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShKeisanOutputCreateData.C_ZaiKeisanOutputGokeiDataTable
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShKeisanOutputCreateData.C_ZaiKeisanOutputHeaderDataTable
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShKeisanOutputCreateData.C_ZaiKeisanOutputMeisaiDataTable
''' <summary>消費税計算内訳表</summary>
Partial Public Class frmZaiKcShohizeiKeisanUchiwakeHyo
    Inherits frmZaiFwFormBase

#Region "変数宣言"
    '' F2キー
    Private _f2KeyText As String = String.Empty
    '' F3キー
    Private _f3KeyText As String = String.Empty
    ''アプリケーション初期化中フラグ
    Private _isApplicationInitialize As Boolean = False
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Set once in MyLoad from the nested holder; RangeKiKubun, the month bounds and the drill-down
    ''' setup all read it, so none of them can run before MyLoad.
    ''' </summary>
    Private m_openParameter As ZaiKcShohizeiKeisanUchiwakeHyoHolder
    Private Property OpenParameter() As ZaiKcShohizeiKeisanUchiwakeHyoHolder
        Get
            Return Me.m_openParameter
        End Get
        Set(ByVal value As ZaiKcShohizeiKeisanUchiwakeHyoHolder)
            Me.m_openParameter = value
        End Set
    End Property

    ''' <summary>
    ''' Created only in OpenNikkiTeiseiForm. It stays Nothing until a drill-down happens, and
    ''' MyClosing uses that to decide whether to copy results back.
    ''' </summary>
    Private m_childFormOpenParameter As DataHolder
    Private Property ChildFormOpenParameter() As DataHolder
        Get
            Return Me.m_childFormOpenParameter
        End Get
        Set(ByVal value As DataHolder)
            Me.m_childFormOpenParameter = value
        End Set
    End Property

    ''' <summary>
    ''' The full calculation output. Each table's header, detail and total data is taken from it by
    ''' ID, and ChildFormClosed replaces it after the child form changes data.
    ''' </summary>
    Private m_keisanUchiwakeData As ZaiShKeisanOutputResultData
    Private Property KeisanUchiwakeData() As ZaiShKeisanOutputResultData
        Get
            Return Me.m_keisanUchiwakeData
        End Get
        Set(ByVal value As ZaiShKeisanOutputResultData)
            Me.m_keisanUchiwakeData = value
        End Set
    End Property

  ''' <summary>
  ''' The one table control that is visible now; its DrillDown event is the only one this form
  ''' listens to.
  ''' </summary>
  Private m_currentKeisanUchiwakehyoUserControl As frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase
  Private Property CurrentKeisanUchiwakehyoUserControl() As frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase
    Get
      Return Me.m_currentKeisanUchiwakehyoUserControl
    End Get
    Set(ByVal value As frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase)
      ' Unhooks the old control before replacing it, so a hidden table can no longer trigger
      ' drill-downs. Assigning the same control again removes and re-adds the handler, so it never
      ' ends up subscribed twice.
      If Me.m_currentKeisanUchiwakehyoUserControl IsNot Nothing Then
        RemoveHandler Me.m_currentKeisanUchiwakehyoUserControl.DrillDown, AddressOf DrillDown
      End If
      Me.m_currentKeisanUchiwakehyoUserControl = value
      ' The new value is dereferenced here, so assigning Nothing through the property throws;
      ' MyClosed clears the backing field directly instead.
      AddHandler Me.m_currentKeisanUchiwakehyoUserControl.DrillDown, AddressOf DrillDown
    End Set
  End Property

    ''' <summary>
    ''' The six range parts are filled in MyLoad and passed unchanged to every ShowData call in
    ''' ChangeKeisanUchiakeHyoVisibled.
    ''' </summary>
    Private m_rangeFromYear As Integer
    Private Property RangeFromYear() As Integer
        Get
            Return Me.m_rangeFromYear
        End Get
        Set(ByVal value As Integer)
            Me.m_rangeFromYear = value
        End Set
    End Property

    Private m_rangeFromMonth As Integer
    Private Property RangeFromMonth() As Integer
        Get
            Return Me.m_rangeFromMonth
        End Get
        Set(ByVal value As Integer)
            Me.m_rangeFromMonth = value
        End Set
    End Property

    Private m_rangeFromoDay As Integer
    Private Property RangeFromDay() As Integer
        Get
            Return Me.m_rangeFromoDay
        End Get
        Set(ByVal value As Integer)
            Me.m_rangeFromoDay = value
        End Set
    End Property

    Private m_rangeToYear As Integer
    Private Property RangeToYear() As Integer
        Get
            Return Me.m_rangeToYear
        End Get
        Set(ByVal value As Integer)
            Me.m_rangeToYear = value
        End Set
    End Property

    Private m_rangeToMonth As Integer
    Private Property RangeToMonth() As Integer
        Get
            Return Me.m_rangeToMonth
        End Get
        Set(ByVal value As Integer)
            Me.m_rangeToMonth = value
        End Set
    End Property

    Private m_rangeToDay As Integer
    Private Property RangeToDay() As Integer
        Get
            Return Me.m_rangeToDay
        End Get
        Set(ByVal value As Integer)
            Me.m_rangeToDay = value
        End Set
    End Property

    ''' <summary>
    ''' Reads through OpenParameter, so it fails if accessed before MyLoad has set the holder.
    ''' </summary>
    Private ReadOnly Property RangeKiKubun As KiKbn
        Get
            Return Me.OpenParameter.Kikbn
        End Get
    End Property

#Region "内訳表ユーザーコントロール変数"
    ''' <summary>
    ''' Each of these controls is created once in the constructor and reused.
    ''' ChangeKeisanUchiakeHyoVisibled maps a ShohizeiUchiwakeID to one of them, and MyClosed
    ''' releases them.
    ''' </summary>
    Private ucKazeiHyojunGaku As frmZaiKcShohizeiKeisanUriage
    Private ucKashidaoshiKaishu As frmZaiKcShohizeiKeisanUriage
    Private ucKazeiShiire As frmZaiKcShohizeiKeisanShiire
    Private uclKazeiKamotsu As frmZaiKcShohizeiKeisanShiire
    Private ucHenkantouTaika As frmZaiKcShohizeiKeisanUriage
    Private ucKashidaore As frmZaiKcShohizeiKeisanUriage
    ''' <summary>
    ''' The only table with its own control type. Its data comes from dedicated datasets rather than
    ''' the per-ID dataset lists (see the Get*Data methods).
    ''' </summary>
    Private ucKazeiShiireOyobiKazeiKamotsu As frmZaiKcKazeiShiireOyobiKazeiKamotsu
    Private ucKazeiShiireHenkan As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiire80 As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiireHenkan80 As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiire70 As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiireHenkan70 As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiire50 As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiireHenkan50 As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiire30 As frmZaiKcShohizeiKeisanShiire
    Private ucKazeiShiireHenkan30 As frmZaiKcShohizeiKeisanShiire
    Private ucTanaoroshi As frmZaiKcShohizeiKeisanShiire
#End Region
#Region "内訳票の表示コントロール"
    ''' <summary>
    ''' Result of GetUchiwakehyoSelectIndex: the combo positions of the nearest visible item before
    ''' and after a given index, each -1 when there is none.
    ''' </summary>
    Private Structure SearchComboIndexInfo
        Public forwardIndex As Integer
        Public backwardIndex As Integer
    End Structure
    ''' <summary>
    ''' Remembers which table the user drilled down from, so ChildFormClosed can show the same table
    ''' again after the reload.
    ''' </summary>
    Private _drillDownUchiwakeHyoType As ShohizeiUchiwakeID
#End Region
#Region "入力補助バックアップ変数"
  ''' <summary>
  ''' The outer holder the form was opened with. Its DataHolder is overwritten with the child
  ''' parameter before the ledger form opens, and it also carries other-user month usage for the
  ''' multi-user check.
  ''' </summary>
  Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder
#End Region
#End Region

#Region "定数宣言"
    ''' <summary>
    ''' These names are used as reflection keys by InstanceUtil.Get/SetInstanceProperty. They must
    ''' match property names on the holder types created from Zai.Sw.UI.dll and on OpenParameter
    ''' exactly, or the property lookups fail.
    ''' </summary>
    Private Const PropertyCurrentFormName As String = "CurrentFormName"
    Private Const PropertyKiKbn As String = "KiKbn"
    Private Const PropertyIsKcMode As String = "IsKcMode"
    Private Const PropertyIsModified As String = "IsModified"
    Private Const PropertyIsNoData As String = "IsNoData"
    Private Const PropertyModifiedSerialNumber As String = "ModifiedSerialNumber"
    Private Const PropertyCommonData As String = "CommonData"
    Private Const PropertyFromTsuki As String = "FromTsuki"
    Private Const PropertyToTsuki As String = "ToTsuki"
    ''' <summary>
    ''' The spelling of this value is part of the reflected property name and has to stay as it is.
    ''' </summary>
    Private Const PropertySeletedDenpyoID As String = "SeletedDenpyoID"
    Private Const PropertyShiwakeSearchKekkaInfoData As String = "ShiwakeSearchKekkaInfoData"
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' Builds all seventeen table controls up front so switching tables only changes visibility and
    ''' data. None of them shows data until MyLoad picks the first table.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' The designer captions of F2/F3 are saved so SetF2F3Function can blank them when there is
        ' no neighbour and restore them later.
        Me._f2KeyText = Me.uclBaseFunction.F2KeyText
        Me._f3KeyText = Me.uclBaseFunction.F3KeyText

        '内訳表ユーザーコントロールの生成
        Me.ucKazeiHyojunGaku = New frmZaiKcShohizeiKeisanUriage(ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou)
        ' Every control fills the whole panel and starts hidden; visibility is switched only in
        ' ChangeKeisanUchiakeHyoVisibled.
        Me.ucKazeiHyojunGaku.Dock = DockStyle.Fill
        Me.ucKazeiHyojunGaku.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiHyojunGaku)
        ' SetChildIndex fixes the control's position in the panel's Controls collection, which in
        ' Windows Forms is also its z-order; lower indexes are drawn in front.
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiHyojunGaku, 0)

        Me.ucKashidaoshiKaishu = New frmZaiKcShohizeiKeisanUriage(ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou1)
        Me.ucKashidaoshiKaishu.Dock = DockStyle.Fill
        Me.ucKashidaoshiKaishu.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKashidaoshiKaishu)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKashidaoshiKaishu, 1)

        Me.ucKazeiShiire = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiTsukeUriage)
        Me.ucKazeiShiire.Dock = DockStyle.Fill
        Me.ucKazeiShiire.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiire)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiire, 2)

        Me.uclKazeiKamotsu = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiTsukeSonotaUriage)
        Me.uclKazeiKamotsu.Dock = DockStyle.Fill
        Me.uclKazeiKamotsu.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.uclKazeiKamotsu)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.uclKazeiKamotsu, 3)

        Me.ucHenkantouTaika = New frmZaiKcShohizeiKeisanUriage(ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetail)
        Me.ucHenkantouTaika.Dock = DockStyle.Fill
        Me.ucHenkantouTaika.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucHenkantouTaika)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucHenkantouTaika, 4)

        Me.ucKashidaore = New frmZaiKcShohizeiKeisanUriage(ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetailUriage)
        Me.ucKashidaore.Dock = DockStyle.Fill
        Me.ucKashidaore.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKashidaore)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKashidaore, 5)

        ' Unlike the other controls, this one is built without an ID argument.
        Me.ucKazeiShiireOyobiKazeiKamotsu = New frmZaiKcKazeiShiireOyobiKazeiKamotsu()
        Me.ucKazeiShiireOyobiKazeiKamotsu.Dock = DockStyle.Fill
        Me.ucKazeiShiireOyobiKazeiKamotsu.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiireOyobiKazeiKamotsu)
        ' Its child index is set to 16 even though it is the seventh control added; SetChildIndex
        ' moves it within the collection.
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiireOyobiKazeiKamotsu, 16)

        Me.ucKazeiShiireHenkan = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo)
        Me.ucKazeiShiireHenkan.Dock = DockStyle.Fill
        Me.ucKazeiShiireHenkan.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiireHenkan)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiireHenkan, 6)

        Me.ucKazeiShiire80 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiUriage)
        Me.ucKazeiShiire80.Dock = DockStyle.Fill
        Me.ucKazeiShiire80.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiire80)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiire80, 8)

        Me.ucKazeiShiireHenkan80 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjo)
        Me.ucKazeiShiireHenkan80.Dock = DockStyle.Fill
        Me.ucKazeiShiireHenkan80.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiireHenkan80)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiireHenkan80, 9)

        Me.ucKazeiShiire70 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiD)
        Me.ucKazeiShiire70.Dock = DockStyle.Fill
        Me.ucKazeiShiire70.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiire70)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiire70, 12)

        Me.ucKazeiShiireHenkan70 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoD)
        Me.ucKazeiShiireHenkan70.Dock = DockStyle.Fill
        Me.ucKazeiShiireHenkan70.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiireHenkan70)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiireHenkan70, 13)

        Me.ucKazeiShiire50 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiC)
        Me.ucKazeiShiire50.Dock = DockStyle.Fill
        Me.ucKazeiShiire50.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiire50)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiire50, 10)

        Me.ucKazeiShiireHenkan50 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoC)
        Me.ucKazeiShiireHenkan50.Dock = DockStyle.Fill
        Me.ucKazeiShiireHenkan50.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiireHenkan50)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiireHenkan50, 11)

        Me.ucKazeiShiire30 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiB)
        Me.ucKazeiShiire30.Dock = DockStyle.Fill
        Me.ucKazeiShiire30.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiire30)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiire30, 14)

        Me.ucKazeiShiireHenkan30 = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoB)
        Me.ucKazeiShiireHenkan30.Dock = DockStyle.Fill
        Me.ucKazeiShiireHenkan30.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucKazeiShiireHenkan30)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucKazeiShiireHenkan30, 15)

        Me.ucTanaoroshi = New frmZaiKcShohizeiKeisanShiire(ShohizeiUchiwakeID.ZaiKcShohizeiTsukeKadoKenUriage)
        Me.ucTanaoroshi.Dock = DockStyle.Fill
        Me.ucTanaoroshi.Visible = False
        Me.pnlUchiwakehyo.Controls.Add(Me.ucTanaoroshi)
        Me.pnlUchiwakehyo.Controls.SetChildIndex(Me.ucTanaoroshi, 7)
    End Sub
#End Region

#Region "内部メソッド"

  ''経過措置80%の請求区分フィルタ
  Private m_SeikyuKbn80 As String
  ''' <summary>
  ''' The four SeikyuKbn filters are set once in MyLoad by GetKeikasochiFilter for rates 80, 70, 50
  ''' and 30. Each holds either an empty string or a filter fragment whose "{0}" placeholder is
  ''' still unfilled.
  ''' </summary>
  Public Property SeikyuKbn80() As String
      Get
          Return Me.m_SeikyuKbn80
      End Get
      Set(ByVal value As String)
          Me.m_SeikyuKbn80 = value
      End Set
  End Property

  ''経過措置70%の請求区分フィルタ
  Private m_SeikyuKbn70 As String
  Public Property SeikyuKbn70() As String
      Get
          Return Me.m_SeikyuKbn70
      End Get
      Set(ByVal value As String)
          Me.m_SeikyuKbn70 = value
      End Set
  End Property

  ''経過措置50%の請求区分フィルタ
  Private m_SeikyuKbn50 As String
  Public Property SeikyuKbn50() As String
      Get
          Return Me.m_SeikyuKbn50
      End Get
      Set(ByVal value As String)
          Me.m_SeikyuKbn50 = value
      End Set
  End Property

  ''経過措置30%の請求区分フィルタ
  Private m_SeikyuKbn30 As String
  Public Property SeikyuKbn30() As String
      Get
          Return Me.m_SeikyuKbn30
      End Get
      Set(ByVal value As String)
          Me.m_SeikyuKbn30 = value
      End Set
  End Property

    ''' <summary>
    ''' Formロード処理
    ''' </summary>
    ''' <param name="sender">イベントハンドラ</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure during loading shows an error and closes the form, so a half-initialised
        ' form is never left open.
        Try
            ' The Load event also fires in the designer, where there is no holder to cast.
            If Me.DesignMode Then
                Exit Try
            End If
            'パラメータの変換
            Me.m_ShiwakeInputBaseDataHolder = DirectCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            ' The holder is nested: the form's DataHolder is a ZaiFwShiwakeInputBaseDataHolder,
            ' and its inner DataHolder is this form's parameter type. Either cast throws if a
            ' caller passes another type.
            Me.OpenParameter = DirectCast(Me.m_ShiwakeInputBaseDataHolder.DataHolder, ZaiKcShohizeiKeisanUchiwakeHyoHolder)
            Me.KeisanUchiwakeData = Me.OpenParameter.UchiwakeHyoData
            '呼元画面で使用するデータの取得
            Dim OpenParameterData As ZaiKcShohizeiKeisanUchiwakeHyoResultData = New ZaiKcShohizeiKeisanUchiwakeHyoBusinessLogicGW().GetData(Me.UserContext, Me.OpenParameter.Kikbn, Me.OpenParameter.FromCheckMonth, Me.OpenParameter.ToCheckMonth)

            ' Years and days come from the service's Date values. Months come from the era month,
            ' except for the case below.
            Me.RangeFromYear = OpenParameterData.CheckFromDate.Year
            Me.RangeToYear = OpenParameterData.CheckToDate.Year

            ' A requested month value of 13 is kept as given rather than replaced by the service's
            ' era month; the same applies to the end month.
            If Me.OpenParameter.FromCheckMonth = 13 Then
                Me.RangeFromMonth = Me.OpenParameter.FromCheckMonth
            Else
                Me.RangeFromMonth = OpenParameterData.CheckFromEraMonth
            End If

            If Me.OpenParameter.ToCheckMonth = 13 Then
                Me.RangeToMonth = Me.OpenParameter.ToCheckMonth
            Else
                Me.RangeToMonth = OpenParameterData.CheckToEraMonth
            End If

            ' The day comes from CheckFromDate.Day, while the header label below uses
            ' CheckFromEraDay.
            Me.RangeFromDay = OpenParameterData.CheckFromDate.Day
            Me.RangeToDay = OpenParameterData.CheckToDate.Day

            '内訳表コンボボックスの設定
            Me.CreateUchiwakehyoList(Me.KeisanUchiwakeData.OutputDataFlg)

            'ヘッダー部、フッダー部に計算期間(元号、年、月、日)を設定
            Me.lblCheckKikanFromGengo.Text = OpenParameterData.CheckFromEra
            ' These labels show the era-based parts returned by the service, not the Range* values
            ' passed to the table controls.
            Me.lblCheckKikanFromYear.Text = OpenParameterData.CheckFromEraYear.ToString()
            Me.lblCheckKikanFromMonth.Text = OpenParameterData.CheckFromEraMonth.ToString()
            Me.lblCheckKikanFromDay.Text = OpenParameterData.CheckFromEraDay.ToString()
            Me.lblCheckKikanToGengo.Text = OpenParameterData.CheckToEra
            Me.lblCheckKikanToYear.Text = OpenParameterData.CheckToEraYear.ToString()
            Me.lblCheckKikanToMonth.Text = OpenParameterData.CheckToEraMonth.ToString()
            Me.lblCheckKikanToDay.Text = OpenParameterData.CheckToEraDay.ToString()
            ' Builds the filter fragments from the billing-category data returned with the period.
            ' A rate with no matching categories gets an empty string.
            Me.SeikyuKbn80 = GetKeikasochiFilter(80, OpenParameterData.SeikyuKbnInfoData)
            Me.SeikyuKbn70 = GetKeikasochiFilter(70, OpenParameterData.SeikyuKbnInfoData)
            Me.SeikyuKbn50 = GetKeikasochiFilter(50, OpenParameterData.SeikyuKbnInfoData)
            Me.SeikyuKbn30 = GetKeikasochiFilter(30, OpenParameterData.SeikyuKbnInfoData)
            'ヘッダー部,フッダー部に課税売上割合を設定
            Me.lblKazeiUriageWariai.Text = Me.KeisanUchiwakeData.KazeiUriageWariai.ToString("0.00")

            '一番上の内訳表を表示
            Me.ChangeKeisanUchiakeHyoVisibled(Me.GetCurrentUchiwakeHyoType())
        Catch ex As Exception
            ' CloseMe runs after the message, so a failed load never leaves the form open.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a DataTable/DataView filter fragment for one rate. The fragment matches categories
    ''' valid inside a date window, or categories with no window. Rows qualify when ControlKbn is
    ''' "2" or "3" and Remarks equals the rate as text, e.g. "80" for rate 80.
    ''' </summary>
    Private Function GetKeikasochiFilter(rate As Integer, Seikyu As ZaiSeikyuKbnInfoData) As String
        Dim filter As String = String.Empty
        ' Rows whose UseOutSide is on or after the cutoff literal count as date-bounded; their
        ' FromDate/ToDate define the window.
        Dim kariSeikyu = Seikyu.M_ZaiSeikyuKbnInfo.Where(Function(x) (x.ControlKbn = "2" OrElse x.ControlKbn = "3") AndAlso
                                                                     x.Remarks = rate.ToString() AndAlso x.UseOutSide >= #12/31/9998#).ToList()
        ' Rows whose UseOutSide is before the same cutoff go into the unbounded IN list.
        Dim kurinobeSeikyu = Seikyu.M_ZaiSeikyuKbnInfo.Where(Function(x) (x.ControlKbn = "2" OrElse x.ControlKbn = "3") AndAlso
                                                                     x.Remarks = rate.ToString() AndAlso x.UseOutSide < #12/31/9998#).ToList()
        ' A filter is produced only when both groups have at least one row; if either is empty the
        ' result is an empty string. ToList never returns Nothing, so in practice the check
        ' reduces to the two counts.
        If kariSeikyu IsNot Nothing AndAlso kariSeikyu.Count <> 0 AndAlso kurinobeSeikyu IsNot Nothing AndAlso kurinobeSeikyu.Count <> 0 Then
            'Whereに入れる検索条件のひな形
            Dim filters As String = " AND (({0} IN({1}) AND DenpyoDate >= #{2:MM/dd/yyyy}# AND DenpyoDate <= #{3:MM/dd/yyyy}#) OR ({0} IN({4})))"
            ' Each code is wrapped in single quotes and joined, e.g. codes A and B give 'A','B',
            ' as the IN operator of a DataColumn expression expects.
            Dim strSeikyu As String = String.Join(",", kariSeikyu.Select(Function(x) "'" + x.SeikyuKbn + "'"))
            Dim strKuri As String = String.Join(",", kurinobeSeikyu.Select(Function(x) "'" + x.SeikyuKbn + "'"))

            ' "{0}" is passed as the first argument, so the literal text {0} stays in the result
            ' for a later String.Format to replace with a column name. The window runs from the
            ' smallest FromDate to the largest ToDate of the date-bounded rows, formatted
            ' MM/dd/yyyy inside # delimiters as DataTable filters require.
            filter = String.Format(filters, "{0}", strSeikyu, kariSeikyu.Min(Function(x) x.FromDate), kariSeikyu.Max(Function(x) x.ToDate), strKuri)
        End If
        ' Example: for a rate with bounded codes A,B and unbounded code C, the result is " AND
        ' (({0} IN('A','B') AND DenpyoDate >= #from# AND DenpyoDate <= #to#) OR ({0} IN('C')))".
        Return filter
    End Function
    ''' <summary>
    ''' Form終了時処理
    ''' </summary>
    ''' <param name="sender">イベントハンドラ</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub MyClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Copies the child form's change flag and changed serial numbers into OpenParameter, so
        ' they travel back in the holder this form was opened with. Nothing is copied if no
        ' drill-down ever happened.
        Try
            '終了時に呼元に渡すパラメータの設定
            If Me.ChildFormOpenParameter IsNot Nothing Then
                '子画面から戻ってきた時のみ
                Dim IsModified As Boolean = CBool(InstanceUtil.GetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyIsModified))
                ' IsModified is read by reflection and converted with CBool. The serial numbers
                ' are cast to Integer(), so the child must store an integer array under that
                ' property name.
                If IsModified Then
                    '入力データを更新する
                    Me.OpenParameter.IsModified = True
                    '更新した連番を設定する
                    Me.OpenParameter.ModifiedSerialNumber = DirectCast(InstanceUtil.GetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyModifiedSerialNumber), Integer())
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Form終了処理
    ''' </summary>
    ''' <param name="sender">イベントハンドラ</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub MyClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Try
            ' Only references are cleared here, in the Closed event. The controls stay in
            ' pnlUchiwakehyo.Controls and are disposed with the form. The current-control field is
            ' cleared directly, which skips the property setter and its handler logic.
            Me.m_childFormOpenParameter = Nothing
            Me.m_keisanUchiwakeData = Nothing
            Me.m_currentKeisanUchiwakehyoUserControl = Nothing

            Me.ucKazeiHyojunGaku = Nothing
            Me.ucKashidaoshiKaishu = Nothing
            Me.ucKazeiShiire = Nothing
            Me.uclKazeiKamotsu = Nothing
            Me.ucHenkantouTaika = Nothing
            Me.ucKashidaore = Nothing
            Me.ucKazeiShiireHenkan = Nothing
            Me.ucKazeiShiire80 = Nothing
            Me.ucKazeiShiireHenkan80 = Nothing
            Me.ucKazeiShiire70 = Nothing
            Me.ucKazeiShiireHenkan70 = Nothing
            Me.ucKazeiShiire50 = Nothing
            Me.ucKazeiShiireHenkan50 = Nothing
            Me.ucKazeiShiire30 = Nothing
            Me.ucKazeiShiireHenkan30 = Nothing
            Me.ucTanaoroshi = Nothing
            Me.ucKazeiShiireOyobiKazeiKamotsu = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiKcShohizeiKeisanUchiwakeHyo_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Runs on Disposed, after Closed, and clears the holders that MyClosed leaves in place.
        Me.m_openParameter = Nothing
        Me.m_childFormOpenParameter = Nothing
        Me.m_ShiwakeInputBaseDataHolder = Nothing
    End Sub

#End Region

#Region "コントロールイベント"
    ''' <summary>
    ''' F2キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub F2KeyDown() Handles uclBaseFunction.F2KeyDown
      ' Selecting the previous combo item fires SelectedIndexChanged, which switches the table and
      ' the F2/F3 state; focus is then moved into the new table.
      Try
        '直前の内訳表を表示する(内訳表のIndexを－１する)
        Me.ScrollUchiwakehyoList(True)
        ' When there is no earlier visible table, ScrollUchiwakehyoList returns without change and
        ' focus simply returns to the current table.
        Me.CurrentKeisanUchiwakehyoUserControl.Focus()
      Catch ex As Exception
        UIUtil.ShowErrorMessage("F2:押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' F3キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub F3KeyDown() Handles uclBaseFunction.F3KeyDown
      ' Mirror of F2: moves to the next visible table, or does nothing if the current one is last.
      Try
        '直後の内訳表を表示する(内訳表のIndexを＋１する)
        Me.ScrollUchiwakehyoList(False)
        Me.CurrentKeisanUchiwakehyoUserControl.Focus()
      Catch ex As Exception
        UIUtil.ShowErrorMessage("F3:押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' テキスト表示位置の一行前へ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
      Try
        ' Delegates paging to the visible table control; the form keeps no scroll state of its
        ' own.
        Me.CurrentKeisanUchiwakehyoUserControl.PageScrollBackward()
      Catch ex As Exception
        UIUtil.ShowErrorMessage("SF6:キー押下に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' テキスト表示位置の一行後へ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
      Try
        ' Forward counterpart of SF6, handled entirely by the current table control.
        Me.CurrentKeisanUchiwakehyoUserControl.PageScrollForward()
      Catch ex As Exception
        UIUtil.ShowErrorMessage("SF7:キー押下に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' Fキー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub F10KeyDown() Handles uclBaseFunction.F10KeyDown
      Try
        '確認ボタンにフォーカスセット
        Me.btnBaseAffirmation.Focus()
      Catch ex As Exception
        UIUtil.ShowErrorMessage("F10:キー押下に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' Fキー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub F12KeyDown() Handles uclBaseFunction.F12KeyDown
      Try
        ' CloseMe triggers Closing/Closed, where any child results are copied back and references
        ' are released.
        Me.CloseMe()
      Catch ex As Exception
        UIUtil.ShowErrorMessage("F12:画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub
    ''' <summary>
    ''' SFキー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
      Try
        ' Closes all forms through the shared FormController, not just this one.
        FormController.Instance.AllClose()
      Catch ex As Exception
        UIUtil.ShowErrorMessage("SF12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' 「確認」ボタン押下
    ''' </summary>
    ''' <param name="sender">イベントハンドラ</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
      ' Confirm means "next table", and on the last visible table it means "close", so stepping
      ' through with repeated confirms ends by leaving the form.
      Try
        '最後の内訳表を選択している場合は画面を閉じる
        If Me.GetUchiwakehyoSelectIndex(Me.cboUchiwakehyo.SelectedIndex).forwardIndex = -1 Then
          ' Calls the F12 handler directly so closing goes through the same path and error message
          ' as the key.
          Me.F12KeyDown()
        Else
          'その他の内訳表を選択している場合は、直後の内訳表を表示する(内訳表のIndexを＋１する)
          Me.ScrollUchiwakehyoList(False)
          Me.CurrentKeisanUchiwakehyoUserControl.Focus()
        End If
      Catch ex As Exception
          UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' Enter キー押下時のFocus位置を制御する
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboUchiwakehyo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboUchiwakehyo.KeyExit
      ' Handles Tab leaving the combo through its own KeyExit event. ProcessDialogKey covers the
      ' same case, so both paths send focus to the table's first input position or to the confirm
      ' button.
      Try
        'Enterキーによる選択肢選択時以外でtabを押下された際の処理
        If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
          With Me.CurrentKeisanUchiwakehyoUserControl
            ' SetTopPosition returns False when the table has no position to focus, in which case
            ' the confirm button takes the focus.
            If Not .SetTopPosition() Then
              Me.btnBaseAffirmation.Focus()
            End If
          End With
        End If
      Catch ex As Exception
        UIUtil.ShowErrorMessage("Enter キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

    ''' <summary>
    ''' 内訳表コンボ表示変更時に各コンボボックス内容に合わせて表示する内訳表を切り替える
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub cboUchiwakehyo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUchiwakehyo.SelectedIndexChanged
      ' Runs for user selections and for SelectedIndex set in ScrollUchiwakehyoList. It returns
      ' early while the flag is set, because CreateUchiwakehyoList and ChildFormClosed switch the
      ' table themselves.
      Try
        If Me._isApplicationInitialize Then Return
        '選択内容より表示する内訳表を切り替える
        Dim uchiwakehyoType As ShohizeiUchiwakeID = Me.GetCurrentUchiwakeHyoType()
        Me.ChangeKeisanUchiakeHyoVisibled(uchiwakehyoType)
        '内訳表の表示順に応じてF2,F3の表示及びクリック可否制御

        Me.SetF2F3Function(Me.cboUchiwakehyo.SelectedIndex)
      Catch ex As Exception
        UIUtil.ShowErrorMessage("内訳表選択コンボ切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Sub

#End Region

#Region "キー制御"
    ''' <summary>
    ''' Intercepts Tab and Shift+Tab/Shift+Enter so focus moves between the combo, the current table
    ''' and the confirm button. The standard dialog-key handling would not step into the table
    ''' control's inner positions.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
      ' If an exception occurs, the function reaches its end without a Return and gives False, the
      ' default Boolean, so the key is treated as not handled.
      Try
        With Me.CurrentKeisanUchiwakehyoUserControl
          '内訳表選択コンボでタブキーが押下された場合、最初の項目にフォーカスアウトする
          If Me.ActiveControl Is Me.cboUchiwakehyo AndAlso keyData = Keys.Tab Then
            ' Tab from the combo moves to the table's first input position; if the table has none,
            ' focus goes to the confirm button. Returning True consumes the key so the default
            ' focus move does not also happen.
            If Not .SetTopPosition() Then
              Me.btnBaseAffirmation.Focus()
            Else
              .Focus()
            End If
            Return True
          ElseIf Me.ActiveControl Is Me.btnBaseAffirmation Then
            '確認ボタンでShift+タブキーまたはShift+Enterキーが押下された場合
            If keyData = (Keys.Tab Or Keys.Shift) OrElse ((keyData And Keys.KeyCode) = Keys.Enter AndAlso (keyData And Keys.Modifiers) = Keys.Shift) Then
              ' Backward move from the confirm button goes to the table's last input position, or
              ' to the combo if the table has none.
              If Not .SetLastPosition() Then
                Me.cboUchiwakehyo.Select()
              Else
                .Focus()
              End If
              Return True
            End If
          End If
          ' Every other key gets the base form's default handling.
          Return MyBase.ProcessDialogKey(keyData)
        End With
      Catch ex As Exception
        UIUtil.ShowErrorMessage("特殊キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
    End Function

#End Region

#Region "ドリルダウン時の遷移先画面制御"
    ''' <summary>
    ''' ドリルダウンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DrillDown(ByVal sender As Object, ByVal e As ZaiKcDrillDownEventArgs)
        ' Raised only by the current table control, because the setter of
        ' CurrentKeisanUchiwakehyoUserControl moves the subscription each time.
        Try
            ' With no journal entries behind the clicked figure, a no-data message is shown and no
            ' child form is opened.
            If e.ShiwakeDenpyoList.C_ZaiShiwakeSearchKekkaInfo.Count = 0 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShowNoData", "", "", "", "", "", "")
                Return
            End If
            '遷移先で使用するドリルダウン時の内訳表種類
            Me._drillDownUchiwakeHyoType = Me.GetCurrentUchiwakeHyoType()
            ' The first serial number becomes the entry preselected in the ledger form; the whole
            ' result list is passed so the child can show all entries.
            Me.OpenNikkiTeiseiForm(e.GetFirstDenpyoSeriaNo(), e.ShiwakeDenpyoList)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ドリルダウン時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the ledger input form opened by OpenNikkiTeiseiForm closes. Nothing is refreshed
    ''' unless the child reports changes. When it does, the data is reloaded from the server and the
    ''' combo is rebuilt before the previous table is restored.
    ''' </summary>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        ' The Finally below clears the initialise flag and closes the progress display on every
        ' path, including the early Return and exceptions after ShowProgress.
        Try
            ' ChildFormOpenParameter is always set here, because this callback follows a
            ' drill-down that created it.
            Dim IsModified As Boolean = CBool(InstanceUtil.GetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyIsModified))
            '子画面で更新があった場合のみ
            If IsModified Then
                '更新した連番を再設定する
                InstanceUtil.SetInstanceProperty(Me.OpenParameter, Me.PropertyIsModified, InstanceUtil.GetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyIsModified))
                ' The flag and serial numbers are copied by reflection into OpenParameter, so the
                ' next drill-down hands the accumulated serial numbers to the child again.
                InstanceUtil.SetInstanceProperty(Me.OpenParameter, Me.PropertyModifiedSerialNumber, InstanceUtil.GetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyModifiedSerialNumber))

                '内訳表コンボボックスを先頭に
                Me.cboUchiwakehyo.Select()
                '進捗開始
                Me.ShowProgress()

                ' Recomputes the full breakdown for the same period with the current output
                ' setting, replacing every table's data; the previous data is discarded.
                Me.KeisanUchiwakeData = New ZaiShKeisanOutputCreateLogicGW().GetKeisanUchiwakeHyoReportData(Me.UserContext, Me.OpenParameter.Kikbn, Me.OpenParameter.FromCheckMonth, Me.OpenParameter.ToCheckMonth, "1", Me.OpenParameter.ZeigaiPLKamokuOutputKbn)

                '進捗完了
                Me.CloseProgress()

                '内訳表コンボボックスの設定
                If Me.CreateUchiwakehyoList(Me.KeisanUchiwakeData.OutputDataFlg) = 0 Then
                    '表示対象の内訳表が1件もない場合、フォームを終了する
                    InstanceUtil.SetInstanceProperty(Me.OpenParameter, Me.PropertyIsNoData, False)
                    ' No table is left to show after the reload, so the form informs the user and
                    ' closes itself.
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShowNoData", "", "", "", "", "", "")
                    Me.CloseMe()
                    Return
                End If

                ' OutputDataFlg is indexed by table ID, and CreateUchiwakehyoList used the same
                ' flags to make combo items visible. A True here therefore means the previous
                ' table still has a visible item.
                If Me.KeisanUchiwakeData.OutputDataFlg(_drillDownUchiwakeHyoType) Then
                    'ドリルダウン元の内訳表が存在する場合、表示順選択時処理が発生しフォーカスが飛んでしまうのを防ぐ為のフラグ制御を行う
                    '以前の内訳表を表示する
                    Me._isApplicationInitialize = True
                    ' The flag set just above keeps SelectedIndexChanged from switching tables,
                    ' because the next line does that explicitly. The Finally clears the flag
                    ' again.
                    Me.cboUchiwakehyo.SelectedIndex = Me.GetUchiwakehyoIndex(Me._drillDownUchiwakeHyoType)
                    ' Shows the previous table with the reloaded data. The control may already be
                    ' visible, and ChangeKeisanUchiakeHyoVisibled keeps it visible in that case.
                    Me.ChangeKeisanUchiakeHyoVisibled(Me._drillDownUchiwakeHyoType)
                Else
                    'ドリルダウンした内訳表に対応する内訳表が存在しない場合、先頭の内訳表を表示する
                    Me.ChangeKeisanUchiakeHyoVisibled(Me.GetCurrentUchiwakeHyoType())
                End If
                ' Called explicitly because the handler was suppressed; the else branch relies on
                ' CreateUchiwakehyoList having already set these keys for the first item.
                Me.SetF2F3Function(Me.cboUchiwakehyo.SelectedIndex)
                '内訳表コンボボックスを先頭に
                Me.cboUchiwakehyo.Select()

                ' ヘッダー部、フッダー部に課税売上割合を設定
                Me.lblKazeiUriageWariai.Text = Me.KeisanUchiwakeData.KazeiUriageWariai.ToString("0.00")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("遷移先画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Resets the flag even on the no-data or exception paths, so later user combo changes
            ' are processed again.
            Me._isApplicationInitialize = False
            Me.CloseProgress()
        End Try
    End Sub
#End Region
#Region "内訳表表示制御メソッド"
    ''' <summary>内訳表を上下にスクロールする(内訳表のIndexを増減する)</summary>
    ''' <param name="isUpper">上方向への内訳表の切り替えの場合true,下方向への切り替えの場合false</param>
    Private Sub ScrollUchiwakehyoList(ByVal isUpper As Boolean)
        ' isUpper moves to the nearest visible earlier item and False to the nearest visible later
        ' one. Hidden items are skipped because GetUchiwakehyoSelectIndex looks only at visible
        ' ones.
        Dim displayIndex As Integer = 0
        If isUpper Then
            ' -1 means there is nothing to move to; the selection and the displayed table are then
            ' left unchanged.
            displayIndex = Me.GetUchiwakehyoSelectIndex(Me.cboUchiwakehyo.SelectedIndex).backwardIndex
            If displayIndex = -1 Then Return
        Else
            ' Example: with visible items at 0, 2 and 5 and item 2 selected, forward gives 5 and
            ' backward gives 0.
            displayIndex = Me.GetUchiwakehyoSelectIndex(Me.cboUchiwakehyo.SelectedIndex).forwardIndex
            If displayIndex = -1 Then Return
        End If
        '内訳表コンボボックスを先頭に
        Me.cboUchiwakehyo.Select()
        '表示対象の内訳表を選択
        Me.cboUchiwakehyo.SelectedIndex = displayIndex
    End Sub

    ''' <summary>
    ''' 内訳表コンボボックスに内訳表リストを作成する(Visibleプロパティの変更により、表示非表示を制御する)
    ''' </summary>
    ''' <returns>表示対象の内訳表の件数</returns>
    ''' <remarks></remarks>
    Private Function CreateUchiwakehyoList(isShownList As Boolean()) As Integer
        ' Returns the number of visible items, and ChildFormClosed closes the form when it is 0.
        ' The flag is set during the loop so the selection change below does not redraw a table.
        Dim showCount As Integer = 0
        ' Finally clears the flag even if an item Value has no entry in isShownList and the lookup
        ' throws.
        Try
            '更新対象のデータフラグによるコンボ内容の表示制御を行うため、制御中フラグをOnにする
            Me._isApplicationInitialize = True
            ' Every item's Value is a table ID used as an index into the flag array. An item is
            ' visible exactly when the flag for its ID is True.
            For i = 0 To Me.cboUchiwakehyo.Items.Count - 1
                Dim isVisibled As Boolean = isShownList(CInt(Me.cboUchiwakehyo.Items(i).Value))
                Me.cboUchiwakehyo.Items(i).Visible = isVisibled

                If isVisibled Then showCount += 1
            Next
            ' Passing -1 makes GetUchiwakehyoSelectIndex return the first visible item as
            ' forwardIndex, or -1 when none is visible, so the selection is cleared in that case.
            Me.cboUchiwakehyo.SelectedIndex = Me.GetUchiwakehyoSelectIndex(-1).forwardIndex
            ' F2/F3 are set here because the suppressed SelectedIndexChanged would otherwise have
            ' done it.
            Me.SetF2F3Function(Me.cboUchiwakehyo.SelectedIndex)
        Finally
            '処理完了後制御用フラグを戻す
            Me._isApplicationInitialize = False
        End Try
        Return showCount
    End Function

    ''' <summary>内訳表の表示を切り替える</summary>
    ''' <remarks></remarks>
    Private Sub ChangeKeisanUchiakeHyoVisibled(ByVal visibledUchiwakehyo As ShohizeiUchiwakeID)
        ' Layout is suspended while visibility and data change and resumed in Finally; the table's
        ' height-dependent layout runs only after layout is resumed.
        Try
            'レイアウト変更中のチラツキ防止のため、レイアウトを一時停止する
            Me.pnlUchiwakehyo.SuspendLayout()
            '現在表示している内訳表
            Dim nowUchiwakehyo As frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase = Me.CurrentKeisanUchiwakehyoUserControl
            '表示対象の内訳表
            Dim targetUchiwakehyo As frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase = Nothing
            ' Maps each table ID to its prebuilt control. An ID not listed here leaves the target
            ' as Nothing.
            Select Case visibledUchiwakehyo
                Case ShohizeiUchiwakeID.KazeiHyojun
                    targetUchiwakehyo = Me.ucKazeiHyojunGaku
                Case ShohizeiUchiwakeID.KashiDaoreKaishu
                    targetUchiwakehyo = Me.ucKashidaoshiKaishu
                Case ShohizeiUchiwakeID.KazeiShiire
                    targetUchiwakehyo = Me.ucKazeiShiire
                Case ShohizeiUchiwakeID.KazeiKamotsu
                    targetUchiwakehyo = Me.uclKazeiKamotsu
                Case ShohizeiUchiwakeID.HenkantoTaika
                    targetUchiwakehyo = Me.ucHenkantouTaika
                Case ShohizeiUchiwakeID.KashiDaoreZeigaku
                    targetUchiwakehyo = Me.ucKashidaore
                Case ShohizeiUchiwakeID.KazeiShiireHenkan
                    targetUchiwakehyo = Me.ucKazeiShiireHenkan
                Case ShohizeiUchiwakeID.KazeiShiire80PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiire80
                Case ShohizeiUchiwakeID.KazeiShiireHenkan80PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiireHenkan80
                Case ShohizeiUchiwakeID.KazeiShiire70PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiire70
                Case ShohizeiUchiwakeID.KazeiShiireHenkan70PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiireHenkan70
                Case ShohizeiUchiwakeID.KazeiShiire50PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiire50
                Case ShohizeiUchiwakeID.KazeiShiireHenkan50PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiireHenkan50
                Case ShohizeiUchiwakeID.KazeiShiire30PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiire30
                Case ShohizeiUchiwakeID.KazeiShiireHenkan30PerKojo
                    targetUchiwakehyo = Me.ucKazeiShiireHenkan30
                Case ShohizeiUchiwakeID.Tanaoroshi
                    targetUchiwakehyo = Me.ucTanaoroshi
                Case ShohizeiUchiwakeID.KazeiShiireOyobiKazeiKamotsu
                    targetUchiwakehyo = Me.ucKazeiShiireOyobiKazeiKamotsu
            End Select

            ' Assigning through the property moves the DrillDown subscription to the new control.
            Me.CurrentKeisanUchiwakehyoUserControl = targetUchiwakehyo
            ' The new control becomes visible underneath while the previous one is still drawn in
            ' front, so the user does not see the new table while it is being filled.
            Me.CurrentKeisanUchiwakehyoUserControl.Visible = True
            '表示切替中のチラツキを防ぐため、一つ前の内訳表を最前面に置く
            If nowUchiwakehyo IsNot Nothing Then
                nowUchiwakehyo.BringToFront()
            End If
            '表示対象のデータを表示
            Me.CurrentKeisanUchiwakehyoUserControl.ShowData(Me.GetKeisanUchiwakeHeaderData(visibledUchiwakehyo), Me.GetKeisanUchiwakeMeisaiData(visibledUchiwakehyo), Me.GetKeisanUchiwakeGokeiData(visibledUchiwakehyo), Me.RangeFromYear, Me.RangeFromMonth, Me.RangeFromDay, Me.RangeToYear, Me.RangeToMonth, Me.RangeToDay, Me.RangeKiKubun)
            ' The old control is hidden only after the new one has its data. When the same table
            ' is shown again, it stays visible.
            If nowUchiwakehyo IsNot Nothing AndAlso nowUchiwakehyo IsNot targetUchiwakehyo Then
                nowUchiwakehyo.Visible = False
            End If
            nowUchiwakehyo = Nothing

            ' The window title follows the combo's selected item, so the combo must already point
            ' at the shown table.
            Me.Text = String.Format("消費税計算内訳表({0})", Me.cboUchiwakehyo.SelectedItem.Content)
        Finally
            ' ResumeLayout runs on every path, including exceptions from ShowData, so the panel
            ' never stays suspended.
            Me.pnlUchiwakehyo.ResumeLayout()
        End Try
        ' SetLayout receives the panel height after layout has resumed, so the size reflects the
        ' current state of the form.
        Me.CurrentKeisanUchiwakehyoUserControl.SetLayout(Me.pnlUchiwakehyo.Size.Height)
    End Sub

    ''' <summary>表示中の内訳表のIDを返す</summary>
    ''' <returns>内訳表のID</returns>
    ''' <remarks></remarks>
    Private Function GetCurrentUchiwakeHyoType() As ShohizeiUchiwakeID
        ' Needs a selected combo item; with none, SelectedItem is Nothing and this line throws.
        ' The Integer value converts to the enum implicitly.
        Return CInt(Me.cboUchiwakehyo.SelectedItem.Value)
    End Function

    ''' <summary>内訳表のヘッダー用データテーブルを取得</summary>
    ''' <returns>内訳表のヘッダー用データテーブル</returns>
    ''' <remarks></remarks>
    Private Function GetKeisanUchiwakeHeaderData(ByVal visibledUchiwakehyo As ShohizeiUchiwakeID) As DataTable
        ' The combined purchase-and-goods table has one ready-made header dataset. Every other ID
        ' has a list of datasets, one per dataset that came back, which must be combined into a
        ' single table.
        If ZaiShConst.ShohizeiUchiwakeID.KazeiShiireOyobiKazeiKamotsu = visibledUchiwakehyo Then
            Return Me.KeisanUchiwakeData.KeisanShiireKamotsuOutputHeaderDs.Tables(0)
        Else
            '本来1件の筈だが、複数データが返る場合、元号～月日までの回収日付が最新のものをヘッダー用データに採用する
            Dim tbName As String = Me.KeisanUchiwakeData.KeisanOutputHeaderDs(CInt(visibledUchiwakehyo))(0).Tables(0).TableName
            ' Headers are grouped by the client code and name and the form name. The header's To*
            ' parts are set to the latest date found and its From* parts to the earliest, so a
            ' merged header covers the whole span of all datasets.
            Return CreateKeisanOutputUchiwakeData(Me.KeisanUchiwakeData.KeisanOutputHeaderDs(CInt(visibledUchiwakehyo)).ToArray,
                                    Me.GetSelectConditionColumnList(tbName), Me.GetUpdateJigyouNenColumnList(tbName, True), Me.GetUpdateJigyouNenColumnList(tbName, False))
        End If
    End Function

    ''' <summary>内訳表の明細用データテーブルを取得</summary>
    ''' <returns>内訳表の明細用データテーブル</returns>
    ''' <remarks></remarks>
    Private Function GetKeisanUchiwakeMeisaiData(ByVal visibledUchiwakehyo As ShohizeiUchiwakeID) As DataTable
        If ZaiShConst.ShohizeiUchiwakeID.KazeiShiireOyobiKazeiKamotsu = visibledUchiwakehyo Then
            Return Me.KeisanUchiwakeData.KeisanShiireKamotsuOutputMeisaiDs.Tables(0)
        Else
            ' Detail rows are grouped by the columns listed for C_ZaiKeisanOutputMeisai, and their
            ' whole-number decimal amounts are summed. The table name comes from the first
            ' dataset, so the list must hold at least one dataset.
            Return CreateKeisanOutputUchiwakeData(Me.KeisanUchiwakeData.KeisanOutputMeisaiDs(CInt(visibledUchiwakehyo)).ToArray,
                                    Me.GetSelectConditionColumnList(Me.KeisanUchiwakeData.KeisanOutputMeisaiDs(CInt(visibledUchiwakehyo))(0).Tables(0).TableName))
        End If
    End Function

    ''' <summary>内訳表の合計用データテーブルを取得</summary>
    ''' <returns>内訳表の合計用データテーブル</returns>
    ''' <remarks></remarks>
    Private Function GetKeisanUchiwakeGokeiData(ByVal visibledUchiwakehyo As ShohizeiUchiwakeID) As DataTable
        If ZaiShConst.ShohizeiUchiwakeID.KazeiShiireOyobiKazeiKamotsu = visibledUchiwakehyo Then
            Return Me.KeisanUchiwakeData.KeisanShiireKamotsuOutputGokeiDs.Tables(0)
        Else
            ' Totals are grouped only by ZeiritsuKbn, so each tax-rate class yields one summed row
            ' however many datasets exist.
            Return CreateKeisanOutputUchiwakeData(Me.KeisanUchiwakeData.KeisanOutputGokeiDs(CInt(visibledUchiwakehyo)).ToArray,
                                    Me.GetSelectConditionColumnList(Me.KeisanUchiwakeData.KeisanOutputGokeiDs(CInt(visibledUchiwakehyo))(0).Tables(0).TableName))
        End If
    End Function

    ''' <summary>日計帳入力画面を開く</summary>
    ''' <param name="editDenpyoSerialNo">遷移先で編集する伝票の通番</param>
    ''' <param name="nikkichoShowData">遷移先で使用する伝票データ</param>
    ''' <remarks></remarks>
    Private Sub OpenNikkiTeiseiForm(ByVal editDenpyoSerialNo As Integer, ByVal nikkichoShowData As CZaiShiwakeSearchKekkaInfoData)
        '更新者がいる場合は排他中断するための処理追加
        If ZaiFwUIUtil.IsMultiUserEnable Then
            ' Before drilling down in multi-user mode, the months in range that no other user
            ' holds are claimed. If the claim reports conflict, navigation stops.
            Dim svc As New ZaiFwTsukisuCalcLogicGW
            ' Both bounds are converted from months to the service's month-count numbering, and
            ' the loop runs over that numbered range inclusively.
            Dim fromCheckMonthH As Integer = svc.ConvertTsukiToTsukisu(Me.UserContext, Me.OpenParameter.Kikbn, Me.OpenParameter.FromCheckMonth)
            Dim toCheckMonthH As Integer = svc.ConvertTsukiToTsukisu(Me.UserContext, Me.OpenParameter.Kikbn, Me.OpenParameter.ToCheckMonth)
            Dim updateDataList As New List(Of Integer)
            ' Refreshes the holder's record of which months other users occupy before it is
            ' checked below.
            Me.m_ShiwakeInputBaseDataHolder.GetsujiSelecterUpdate()
            For i As Integer = fromCheckMonthH To toCheckMonthH
                ' For the Kessan period type, 13 is added to each number before checking and
                ' claiming. Example: range 3 to 5 becomes 16, 17, 18.
                Dim checkMonthHF As Integer = i + (If(Me.OpenParameter.Kikbn = KiKbn.Kessan, 13, 0))
                ' Months other users already hold are left out of the claim list rather than
                ' aborting here.
                If Not Me.m_ShiwakeInputBaseDataHolder.OtherUserUpdateData.UsedOtherUser(checkMonthHF) Then
                    updateDataList.Add(checkMonthHF)
                End If
            Next
            Dim svcc As New ZaiFwCommonLogicGW
            ' A result of 1 from the claim call leads to the occupied message and return; the
            ' child form is not opened.
            If svcc.UpdateGetsujiSelecterData(Me.UserContext, updateDataList) = 1 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsukiFirst", "", "", "", "", "", "")
                Return
            End If
        End If

        'ドリルダウン対象の日計帳情報を設定し入力画面を開く
        Me.ChildFormOpenParameter = InstanceUtil.CreateInstance("Zai.Sw.UI.dll", "ZaiSwNikkichoInputHolder")
        Dim commonDataHolder As DataHolder = InstanceUtil.CreateInstance("Zai.Sw.UI.dll", "ZaiSwMotochoNikkichoCommonHolder")
        '呼び出し先で呼び出し元を判定するためのキー
        InstanceUtil.SetInstanceProperty(commonDataHolder, Me.PropertyCurrentFormName, "frmZaiSwNikkichoInput")
        ' The common holder tells the ledger form who called it (the form name is set just above)
        ' and that it runs in this calculation mode.
        InstanceUtil.SetInstanceProperty(commonDataHolder, Me.PropertyKiKbn, Me.OpenParameter.Kikbn)
        '呼び出し先でモードを設定するための項目
        InstanceUtil.SetInstanceProperty(commonDataHolder, Me.PropertyIsKcMode, True)
        ' IsModified starts False; ChildFormClosed and MyClosing read it back from the same object
        ' after the child sets it.
        InstanceUtil.SetInstanceProperty(commonDataHolder, Me.PropertyIsModified, False)
        ' Serial numbers already changed in earlier drill-downs are passed on, so the child keeps
        ' adding to the same list.
        InstanceUtil.SetInstanceProperty(commonDataHolder, Me.PropertyModifiedSerialNumber, Me.OpenParameter.ModifiedSerialNumber)
        InstanceUtil.SetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyCommonData, commonDataHolder)
        ' The child receives the same month range as this form.
        InstanceUtil.SetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyFromTsuki, Me.OpenParameter.FromCheckMonth)
        InstanceUtil.SetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyToTsuki, Me.OpenParameter.ToCheckMonth)
        '任意の伝票を選択状態とするための項目
        InstanceUtil.SetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertySeletedDenpyoID, editDenpyoSerialNo)
        '呼び出し元で表示されている伝票のリスト　C_ZaiShiwakeSearchKekkaInfoデータセットが渡る
        InstanceUtil.SetInstanceProperty(Me.ChildFormOpenParameter, Me.PropertyShiwakeSearchKekkaInfoData, nikkichoShowData)
        '引き渡すデータのセット
        Me.m_ShiwakeInputBaseDataHolder.DataHolder = Me.ChildFormOpenParameter
        '子画面の表示
        FormController.Instance.OpenReplace("frmZaiSwNikkichoInput", Me, Me.m_ShiwakeInputBaseDataHolder)
    End Sub

    ''' <summary>
    ''' Enables F2/F3 only when a visible neighbour exists on that side. The caption is blanked when
    ''' a key is disabled and restored from the captions saved in the constructor otherwise.
    ''' </summary>
    Private Sub SetF2F3Function(ByVal index As Integer)
        ' With index -1 and any item visible, both neighbours exist (first and last visible), so
        ' both keys are enabled.
        Dim sii As SearchComboIndexInfo = Me.GetUchiwakehyoSelectIndex(index)
        Me.uclBaseFunction.F2Enabled = sii.backwardIndex > -1
        Me.uclBaseFunction.F3Enabled = sii.forwardIndex > -1
        If Me.uclBaseFunction.F2Enabled Then
            Me.uclBaseFunction.F2KeyText = Me._f2KeyText
        Else
            Me.uclBaseFunction.F2KeyText = String.Empty
        End If

        If Me.uclBaseFunction.F3Enabled Then
            Me.uclBaseFunction.F3KeyText = Me._f3KeyText
        Else
            Me.uclBaseFunction.F3KeyText = String.Empty
        End If
    End Sub

    ''' <summary>内訳表選択コンボボックス内の内訳表名からデータ番号に変換する</summary>
    ''' <param name="UchiwakehyoID">内訳表のID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUchiwakeHyoIndex(ByVal UchiwakehyoID As ShohizeiUchiwakeID) As Integer
        ' Assigning to the function name sets the default result, 0, for the case where no visible
        ' item has this ID.
        GetUchiwakeHyoIndex = 0
        'コンボボックスの表示対象数の間ループ
        For i = 0 To Me.cboUchiwakehyo.Items.Count - 1
            ' Only visible items count, so a table hidden by the current flags is never selected
            ' here.
            If Me.cboUchiwakehyo.Items(i).Visible AndAlso CInt(Me.cboUchiwakehyo.Items(i).Value) = UchiwakehyoID Then
                Return i
            End If
        Next
    End Function

    ''' <summary>
    ''' F2/F3キーで切り替える内訳表の情報を返す
    ''' </summary>
    ''' <param name="selectIndex">現在の内訳表インデックス</param>
    ''' <returns>
    ''' 遡る場合の内訳表インデックス
    ''' 進む場合の内訳表インデックス
    ''' </returns>
    ''' <remarks></remarks>
    Private Function GetUchiwakehyoSelectIndex(ByVal selectIndex As Integer) As SearchComboIndexInfo
        ' Scans all items once. forwardIndex becomes the first visible index after selectIndex,
        ' and backwardIndex the last visible index before it. Either stays -1 when none exists.
        Dim backIndex As Integer = selectIndex

        ' Both fields start at selectIndex, which serves as a "not found" marker until the final
        ' checks.
        Dim searchResultIndex As New SearchComboIndexInfo()
        searchResultIndex.forwardIndex = selectIndex
        searchResultIndex.backwardIndex = selectIndex

        backIndex = selectIndex
        '選択対象がない場合、未選択の値をマイナス方向検索の開始地点とする
        If selectIndex = -1 Then
            ' With nothing selected, the backward search starts past the end so it finds the last
            ' visible item. Forward starts from -1, so the first visible item is found.
            backIndex = Me.cboUchiwakehyo.Items.Count
            searchResultIndex.backwardIndex = backIndex
        End If

        ' Example: Count 6, visible 0, 2, 5, selectIndex 2. i=0 sets backward 0. i=2 changes
        ' nothing. i=5 sets forward 5, which then stays.
        For i = 0 To Me.cboUchiwakehyo.Items.Count - 1
            ' Forward is updated only while it still equals selectIndex, so the first visible
            ' later item wins. Backward is overwritten at each visible earlier item; because i
            ' rises, the nearest one is kept.
            If Me.cboUchiwakehyo.Items(i).Visible Then
                '選択対象がない場合を除き、選択対象より後がある場合、かつ今まで取得した候補より近い(デフォルト選択より後にあり)場合、選択候補情報を更新する
                If searchResultIndex.forwardIndex = selectIndex AndAlso selectIndex < i Then searchResultIndex.forwardIndex = i
                '選択対象より前に表示対象がある場合、かつ今まで取得した候補より近い(デフォルト選択より手前にあり)場合、選択候補情報を更新する
                If backIndex > i Then searchResultIndex.backwardIndex = i
            End If
        Next

        '候補が見つからない場合、-1を戻す
        If searchResultIndex.forwardIndex = selectIndex Then searchResultIndex.forwardIndex = -1
        ' With nothing visible and selectIndex -1, forward stays -1 and backward stays Count, so
        ' both come back -1.
        If searchResultIndex.backwardIndex = backIndex Then searchResultIndex.backwardIndex = -1

        Return searchResultIndex
    End Function

    ''' <summary>呼元、呼先で同じとなる内訳表の区分に使用するカラム名のリストを返す</summary>
    ''' <param name="tableName">テーブル名</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSelectConditionColumnList(ByVal tableName As String) As List(Of String)
        ' Gives the key columns that decide which rows from different datasets are treated as the
        ' same row when they are merged. An unlisted table name reaches the end without a Return,
        ' which gives Nothing.
        Select Case tableName
            ' Detail rows count as the same when the sequence number, account and sub-account IDs,
            ' rate fields, reduced-tax flag and codes all match.
            Case "C_ZaiKeisanOutputMeisai"
                Dim ret As List(Of String) = New List(Of String)
                ret.Add("Renban")
                ret.Add("KamokuNaibuID")
                ret.Add("HojoNaibuID")
                ret.Add("Zeiritsu")
                ret.Add("ZeiritsuKbn")
                ret.Add("NationalTexRate")
                ret.Add("IsReducedTax")
                ret.Add("KamokuCode")
                ret.Add("KanjoKamokuCode")
                ret.Add("HojoKamokuCode")
                Return ret
            Case "C_ZaiKeisanOutputGokei"
                Dim ret As List(Of String) = New List(Of String)
                ret.Add("ZeiritsuKbn")
                Return ret
            ' Header rows count as the same when the client code, client name and form name match,
            ' so normally one merged header row results.
            Case "C_ZaiKeisanOutputHeader"
                Dim ret As List(Of String) = New List(Of String)
                ret.Add("KomonsakiCode")
                ret.Add("KomonsakiName")
                ret.Add("ChohyoName")
                Return ret
        End Select
    End Function

    ''' <summary>事業年度更新対象項目名のディクショナリを返す</summary>
    ''' <param name="tableName">ターゲットテーブル名</param>
    ''' <param name="maxFlag">最新の回収年月日に採用するフラグ</param>
    ''' <returns>事業年度更新対象項目名のディクショナリ</returns>
    ''' <remarks></remarks>
    Private Function GetUpdateJigyouNenColumnList(ByVal tableName As String, ByVal maxFlag As Boolean) As Dictionary(Of String, String)
        ' Returns a map from a date part (era, year, month, day) to the header column that holds
        ' it. maxFlag True selects the To* columns, which receive the latest date, and False
        ' selects the From* columns, which receive the earliest.
        Dim dic As New Dictionary(Of String, String)
        ' Detail and total tables get Nothing, so CreateKeisanOutputUchiwakeData skips the date
        ' update for them. Unlisted names also end with Nothing.
        If maxFlag Then
            Select Case tableName
                Case "C_ZaiKeisanOutputMeisai"
                    Return Nothing
                Case "C_ZaiKeisanOutputGokei"
                    Return Nothing
                Case "C_ZaiKeisanOutputHeader"
                    dic.Add("元号", "ToGengo")
                    dic.Add("年", "ToYear")
                    dic.Add("月", "ToMonth")
                    dic.Add("日", "ToDay")
                    Return dic
            End Select
        Else
            ' The same part keys are used in both branches, because GetDataRowDate and
            ' GetUpdateColumnNameValue look them up by these exact strings.
            Select Case tableName
                Case "C_ZaiKeisanOutputMeisai"
                    Return Nothing
                Case "C_ZaiKeisanOutputGokei"
                    Return Nothing
                Case "C_ZaiKeisanOutputHeader"
                    dic.Add("元号", "FromGengo")
                    dic.Add("年", "FromYear")
                    dic.Add("月", "FromMonth")
                    dic.Add("日", "FromDay")
                    Return dic
            End Select
        End If
    End Function

    ''' <summary>内訳表の表示用データテーブルの作成</summary>
    ''' <param name="dsList">元となったデータセットリスト</param>
    ''' <param name="colmnList">同一データとして採用する項目区分に使用できる項目名のリスト</param>
    ''' <param name="latestJigyoNenColName">事業年度用項目名と最新の値を取得する項目名の辞書</param>
    ''' <param name="oldestJigyoNenColName">事業年度用項目名と最古の値を取得する項目名の辞書</param>
    ''' <returns>内訳表の表示用データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateKeisanOutputUchiwakeData(dsList() As DataSet,
                                                    colmnList As List(Of String),
                                                    Optional latestJigyoNenColName As Dictionary(Of String, String) = Nothing,
                                                    Optional oldestJigyoNenColName As Dictionary(Of String, String) = Nothing) As DataTable
        ' Merges the first table of each dataset into one table with one row per distinct key.
        ' Rows are keyed by the given columns; whole-number decimal columns are summed across
        ' datasets and other columns are taken from the first dataset that has the key. The date
        ' dictionaries, when given, then overwrite the date columns of every row.
        Dim sb As New System.Text.StringBuilder
        Dim sColumnLst As List(Of String)
        Dim strKey As String
        Dim ret As DataTable
        Dim dv As DataView
        Dim drTmp As DataRow
        Dim ds As DataSet
        Dim retRow As DataRow
        Dim kingakuColumn As DataColumn
        Dim sumKingaku As Decimal
        Dim drA() As DataRow

        ''データがひとつの場合、そのまま戻す
        If dsList.Length = 1 Then Return dsList(0).Tables(0)

        ' Two clones with the first table's schema: one to collect every row, one for the result.
        Dim retZantei As DataTable = dsList(0).Tables(0).Clone
        ret = dsList(0).Tables(0).Clone

        ' Merge brings in rows from all datasets only to find the distinct keys; the values used
        ' later come from the source tables.
        For Each ds In dsList
            ret.Merge(ds.Tables(0))
        Next

        dv = New DataView(ret)
        ' ToTable(True, ...) keeps only the key columns and removes duplicate combinations. The
        ' result is one row per group, in the order each group first appears.
        ret = dv.ToTable(True, colmnList.ToArray)

        For Each drTmp In ret.Select
            retRow = Nothing
            sb.Remove(0, sb.Length)
            ' Builds a filter such as Renban=3 AND KamokuNaibuID='X' AND HojoNaibuID IS NULL that
            ' selects one group in any source table.
            For Each strKey In colmnList
                If sb.Length > 0 Then
                    sb.Append(" AND ")
                End If
                sb.Append(strKey)
                ' DBNull cannot be compared with =, so an IS NULL test is used for it.
                If drTmp(strKey) Is DBNull.Value Then
                    sb.AppendFormat(" IS NULL", drTmp(strKey))
                Else
                    ' {1} is a quote for strings and empty otherwise. Single quotes inside string
                    ' values are doubled so the value stays inside the expression. Other types use
                    ' their default string form.
                    sb.AppendFormat("={1}{0}{1}", If(drTmp(strKey).GetType Is GetType(String), CStr(drTmp(strKey)).Replace("'", "''"), drTmp(strKey)), If(drTmp(strKey).GetType Is GetType(String), "'", ""))
                End If
            Next

            ' Datasets are checked in order and the first matching row supplies all the non-summed
            ' values for the group.
            For Each ds In dsList
                drA = ds.Tables(0).Select(sb.ToString)
                If drA IsNot Nothing AndAlso drA.Length > 0 Then
                    retRow = retZantei.NewRow
                    retRow.ItemArray = drA(0).ItemArray
                    Exit For
                End If
            Next

            ' A group whose filter matches no source row is left out of the result.
            If retRow Is Nothing Then Continue For

            For Each kingakuColumn In retZantei.Columns
                ' Whether a column is summed is decided from the copied row's value, so a column
                ' may be summed in one group and copied in another.
                If CheckKingakuColumn(retRow, kingakuColumn) Then
                    sumKingaku = 0
                    For Each ds In dsList
                        ' Compute sums the column over the rows that match the same filter in each
                        ' dataset. Example: amounts 1000 and 2500 for ZeiritsuKbn 1 in two
                        ' datasets give 3500.
                        sumKingaku += (NullReplace.NDec(ds.Tables(0).Compute("SUM(" + kingakuColumn.ColumnName + ")", sb.ToString)))
                    Next
                    retRow.Item(kingakuColumn.ColumnName) = sumKingaku
                End If
            Next
            ' Rows are added only after summing, so the result holds one finished row per group.
            retZantei.Rows.Add(retRow)
        Next

        ' The latest date overwrites the To* columns and the earliest the From* columns, on every
        ' row, giving a merged header that covers all periods.
        If latestJigyoNenColName IsNot Nothing Then
            retZantei = UpdateJigyoNendo(retZantei, GetUpdateJigyoNendoData(dsList, latestJigyoNenColName, True))
        End If

        If oldestJigyoNenColName IsNot Nothing Then
            retZantei = UpdateJigyoNendo(retZantei, GetUpdateJigyoNendoData(dsList, oldestJigyoNenColName, False))
        End If

        Return retZantei
    End Function

    ''' <summary>この行の列が金額書式を採用すべき列は判定する</summary>
    ''' <param name="dr">データ行</param>
    ''' <param name="dc">検査する列</param>
    ''' <returns>引数で渡された行、列の組み合わせが加算対象の金額を表す場合はTrue</returns>
    ''' <remarks></remarks>
    Private Function CheckKingakuColumn(ByVal dr As DataRow, ByVal dc As DataColumn) As Boolean
        ' A column is summed only if it is Decimal, the row's value has no fractional part, and
        ' its name does not end in "ritsu" or "rate" (case-insensitive).
        If Not dc.DataType.Name.ToLower.Equals("decimal") Then Return False
        ' A fractional value such as 8.5 is treated as a rate or ratio and copied rather than
        ' summed. A value of 1200 passes this check.
        If (NullReplace.NDec(dr.Item(dc.ColumnName)) - (Math.Truncate(NullReplace.NDec(dr.Item(dc.ColumnName))))) <> 0 Then Return False
        ' Excludes rate-like columns by name even when they hold whole numbers, e.g. a Zeiritsu
        ' value of 10 is never added up.
        If Strings.Right(dc.ColumnName, 5).ToLower.Equals("ritsu") OrElse Strings.Right(dc.ColumnName, 4).ToLower.Equals("rate") Then
            Return False
        End If
        ' Every remaining Decimal column in this row counts as an amount and is summed.
        Return True
    End Function

    ''' <summary>テーブルの事業年度関連の項目を更新する</summary>
    ''' <param name="updateDT">更新テーブル</param>
    ''' <param name="JigyoNenColValue">事業年度関連の項目名とその値の辞書</param>
    ''' <returns>更新後のテーブル</returns>
    ''' <remarks></remarks>
    Private Function UpdateJigyoNendo(ByVal updateDT As DataTable, ByVal JigyoNenColValue As Dictionary(Of String, Object)) As DataTable
        ' Writes the same values into every row. Callers pass a dictionary taken from one source
        ' row, so all rows end up with identical date parts.
        For Each targetRow As DataRow In updateDT.Select()
            ' Each key is a column name from GetUpdateColumnNameValue, which includes only columns
            ' that exist in the source table.
            For Each col As KeyValuePair(Of String, Object) In JigyoNenColValue
                targetRow.Item(col.Key) = col.Value
            Next
        Next
        Return updateDT
    End Function

    ''' <summary>複数データセットから元号追加年月日を取得する</summary>
    ''' <param name="dsList">データセット</param>
    ''' <param name="JigyoNenColName">事業年度関連の項目名と参照値がない場合の代替項目名の辞書</param>
    ''' <param name="latestFlag">最新の年月日を取得する場合はTrue,最古の年月日を取得する場合はFalse</param>
    ''' <returns>事業年度関連の項目名と最新のもしくは最古の値を表す辞書</returns>
    ''' <remarks></remarks>
    Private Function GetUpdateJigyoNendoData(ByVal dsList() As DataSet, ByVal JigyoNenColName As Dictionary(Of String, String), latestFlag As Boolean) As Dictionary(Of String, Object)
        ' Finds the row with the latest or the earliest date across all rows of all datasets and
        ' returns that row's date-part values. The comparison is strict, so among equal dates the
        ' first row scanned wins.
        Dim retValue As Dictionary(Of String, Object)
        Dim retDate As Date
        ' The start value is an early sentinel when looking for the latest date and a late one
        ' when looking for the earliest, so the first real row always replaces it.
        If latestFlag Then
            retDate = "1900/1/1"
        Else
            retDate = "9999/12/31"
        End If
        For Each ds As DataSet In dsList
            For Each targetRow As DataRow In ds.Tables(0).Select
                ' The date is rebuilt from the row's parts for comparison only; the returned
                ' values are the raw column values.
                Dim tmpDate As Date = GetDataRowDate(targetRow, JigyoNenColName)
                ' ComparisonDate returns 1 when tmpDate is later than the best so far, so the
                ' latest case replaces on >0 and the earliest on <0.
                If (latestFlag AndAlso ComparisonDate(tmpDate, retDate) > 0) OrElse (Not latestFlag AndAlso ComparisonDate(tmpDate, retDate) < 0) Then
                    retDate = tmpDate
                    retValue = GetUpdateColumnNameValue(targetRow, JigyoNenColName)
                End If
            Next
        Next
        ' retValue is set only when a row beats the start value; it is Nothing when the datasets
        ' have no rows.
        Return retValue
    End Function

    ''' <summary>事業年度関連の値がある場合、事業年度を返す。ない場合は与えられた項目名から値を取得し年月日に変換したものを返す</summary>
    ''' <param name="targetRow">対象なるDataRow</param>
    ''' <param name="JigyoNenColName">事業年度関連の項目名と参照値がない場合の代替項目名の辞書</param>
    ''' <returns>事業年度もしくは年月日の値</returns>
    ''' <remarks></remarks>
    Private Function GetDataRowDate(ByVal targetRow As DataRow, ByVal JigyoNenColName As Dictionary(Of String, String)) As Date
        ' A single "年月日" entry names one column holding a whole date. The header dictionaries
        ' built here never contain it, so the else branch runs for them.
        If JigyoNenColName.ContainsKey("年月日") Then
            ' The column value is converted with CDate, so it must hold a date or a string CDate
            ' can parse.
            Return CDate(targetRow.Item(JigyoNenColName("年月日")))
        Else
            ' Builds one string from the parts present, era text then year, month and day each
            ' followed by 年, 月 and 日 (e.g. era followed by 5年4月1日), and parses it with CDate.
            ' Missing keys contribute an empty string.
            Return CDate(IIf(JigyoNenColName.ContainsKey("元号"), CStr(targetRow.Item(JigyoNenColName("元号"))), "") + IIf(JigyoNenColName.ContainsKey("年"), CStr(targetRow.Item(JigyoNenColName("年"))) + "年", "") + IIf(JigyoNenColName.ContainsKey("月"), CStr(targetRow.Item(JigyoNenColName("月"))) + "月", "") + IIf(JigyoNenColName.ContainsKey("日"), CStr(targetRow.Item(JigyoNenColName("日"))) + "日", ""))
        End If
    End Function

    ''' <summary>更新対象の項目名と値の辞書を返す</summary>
    ''' <param name="targetRow">データ行</param>
    ''' <param name="jigyoNenColName">事業年度関連の項目名と参照値がない場合の代替項目名の辞書</param>
    ''' <returns>更新対象の項目名と値の辞書</returns>
    ''' <remarks></remarks>
    Private Function GetUpdateColumnNameValue(ByVal targetRow As DataRow, ByVal jigyoNenColName As Dictionary(Of String, String)) As Dictionary(Of String, Object)
        ' Returns the values to copy into the merged rows, keyed by their real column names.
        Dim ret As New Dictionary(Of String, Object)
        ' With a single-date column, only that one value is returned.
        If jigyoNenColName.ContainsKey("年月日") Then
            ret.Add(jigyoNenColName("年月日"), targetRow.Item(jigyoNenColName("年月日")))
        Else
            ' Each part is copied only if its column exists, so a table lacking, say, the day
            ' column still gets the other parts.
            If targetRow.Table.Columns.Contains(jigyoNenColName("元号")) Then ret.Add(jigyoNenColName("元号"), targetRow.Item(jigyoNenColName("元号")))
            If targetRow.Table.Columns.Contains(jigyoNenColName("年")) Then ret.Add(jigyoNenColName("年"), targetRow.Item(jigyoNenColName("年")))
            If targetRow.Table.Columns.Contains(jigyoNenColName("月")) Then ret.Add(jigyoNenColName("月"), targetRow.Item(jigyoNenColName("月")))
            If targetRow.Table.Columns.Contains(jigyoNenColName("日")) Then ret.Add(jigyoNenColName("日"), targetRow.Item(jigyoNenColName("日")))
        End If
        Return ret
    End Function


    ''' <summary>2つの日付の比較</summary>
    ''' <param name="critDate">比較基準値</param>
    ''' <param name="compDate">比較値</param>
    ''' <returns>
    ''' 基準値が比較日付より前の場合:-1
    ''' 比較日付と基準値が等しい場合:0
    ''' 基準値が比較日付より後の場合:1
    ''' </returns>
    ''' <remarks></remarks>
    Private Function ComparisonDate(ByVal critDate As Date, ByVal compDate As Date) As Integer
        ' Returns -1, 0 or 1 by the order of the two dates; GetUpdateJigyoNendoData uses only
        ' whether the result is positive or negative.
        If critDate < compDate Then
            Return -1
        ElseIf critDate = compDate Then
            Return 0
        Else
            Return 1
        End If
    End Function
#End Region

End Class
