' A department picker guide. It loads the department master, narrows it with a DataView according
' to the display flags, and copies the visible rows into a three-column guide dataset (Code, Name,
' Furigana) that the base guide shows. InitializeGuide sets the user context and column layout,
' then calls GetDBtoGuideData, which fills Bumonds and BumonView and calls MakeGuideDs. Each
' filter property setter reruns MakeGuideDs when its value changes. The lookup functions add an ID
' or code condition to BumonView's current RowFilter, so they only find rows the guide itself
' would show. SearchGuide narrows the base's GuideView, first by exact code and then by furigana
' prefix.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.CalcEngine
Imports Jalnorex.Ixvorio.Framework.ServiceGateway

Public Class frmZaiFwBumonGuide
	Inherits frmZaiFwGuideBase
	Implements ZaiGuideInterface

#Region "コントロール変数"

	'部門階層
	<Description("部門ガイドを表示するか取得または設定します"),
	Category("Jalnorex"),
	DefaultValue(-1)>
	Public Property BumonLevel() As Integer
		Get
			Return m_BumonLevel
		End Get
		Set(ByVal Value As Integer)

			' Returning early on an unchanged value avoids rebuilding the guide. Before
			' GetDBtoGuideData has run, or in design mode, MakeGuideDs returns without doing
			' anything. A value of -1 means no level condition, and names are then indented by
			' level.
			If m_BumonLevel = Value Then Return
			m_BumonLevel = Value
			MakeGuideDs()
		End Set
	End Property
	Private m_BumonLevel As Integer = -1

	'発生部門表示
	<Description("発生部門表示フラグを取得または設定します"),
	Category("Jalnorex"),
	DefaultValue(True)>
	Public Property IsHasseiBumon() As Boolean
		Get
			Return m_IsHasseiBumon
		End Get
		Set(ByVal Value As Boolean)
			' The HasseiBumon, KyotsuhiBumon and NinniShukeisaki flags add kinds '0', '1' and '2'
			' to the KyotsuhiBumon in (...) list, and IsProject and IsKansetsuhi add '5' and '6'.
			' They also decide the guide title.
			If m_IsHasseiBumon = Value Then Return
			m_IsHasseiBumon = Value
			MakeGuideDs()
		End Set
	End Property
	Private m_IsHasseiBumon As Boolean = True

	'共通費部門表示
	<Description("共通費部門表示フラグを取得または設定します"),
	Category("Jalnorex"),
	DefaultValue(True)>
	Public Property IsKyotsuhiBumon() As Boolean
		Get
			Return m_IsKyotsuhiBumon
		End Get
		Set(ByVal Value As Boolean)
			If m_IsKyotsuhiBumon = Value Then Return
			m_IsKyotsuhiBumon = Value
			MakeGuideDs()
		End Set
	End Property
	Private m_IsKyotsuhiBumon As Boolean = True

	'任意集計先表示
	<Description("任意集計先表示フラグを取得または設定します"),
	Category("Jalnorex"),
	DefaultValue(True)>
	Public Property IsNinniShukeisaki() As Boolean
		Get
			Return m_IsNinniShukeisaki
		End Get
		Set(ByVal Value As Boolean)
			If m_IsNinniShukeisaki = Value Then Return
			m_IsNinniShukeisaki = Value
			MakeGuideDs()
		End Set
	End Property
	Private m_IsNinniShukeisaki As Boolean = True

	'プロジェクト表示
	<Description("プロジェクト表示フラグを取得または設定します"),
	Category("Jalnorex"),
	DefaultValue(False)>
	Public Property IsProject() As Boolean
		Get
			Return m_IsProject
		End Get
		Set(ByVal Value As Boolean)
			If m_IsProject = Value Then Return
			m_IsProject = Value
			MakeGuideDs()
		End Set
	End Property
	Private m_IsProject As Boolean = False

	'間接費表示
	<Description("間接費表示フラグを取得または設定します"),
	Category("Jalnorex"),
	DefaultValue(False)>
	Public Property IsKansetsuhi() As Boolean
		Get
			Return m_IsKansetsuhi
		End Get
		Set(ByVal Value As Boolean)
			If m_IsKansetsuhi = Value Then Return
			m_IsKansetsuhi = Value
			MakeGuideDs()
		End Set
	End Property
	Private m_IsKansetsuhi As Boolean = False

	'プロジェクトの有無
	<Description("プロジェクトと紐付けられた部門だけを表示するか取得または設定します"),
	Category("Jalnorex"),
	DefaultValue(False)>
	Public Property IsBumonWithProject() As Boolean
		Get
			Return m_IsBumonWithProject
		End Get
		Set(ByVal Value As Boolean)
			' When True, MakeGuideDs ignores BumonLevel and the other five flags and builds the
			' project-parent filter instead.
			If m_IsBumonWithProject = Value Then Return
			m_IsBumonWithProject = Value
			MakeGuideDs()
		End Set
	End Property
	Private m_IsBumonWithProject As Boolean = False

	'部門データセット
	<Description("ガイド内のデータセットを取得または設定します"),
	Category("Jalnorex"),
	DefaultValue("")>
	Public Shadows Property GuideData() As CmmZaiKomonsakiBumonInfoData
		Get
			Return Bumonds
		End Get
		Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
			' Nothing is ignored. The old view's filter and sort are carried over to the new
			' dataset's default view, but Guideds is not rebuilt here, so the visible guide keeps
			' its old rows until MakeGuideDs runs again.
			If Value Is Nothing Then Return
			Dim OldFilter, OldSort As String
			If Not BumonView Is Nothing Then
				OldFilter = BumonView.RowFilter
				OldSort = BumonView.Sort
			End If
			Bumonds = Value
			BumonView = Bumonds.Tables(0).DefaultView
			BumonView.RowFilter = OldFilter
			BumonView.Sort = OldSort
		End Set
	End Property

	'ガイドを表示する際にFormPositionConfigを使用するか
	<Category("Jalnorex"), _
	Description("ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します"), _
	DefaultValue(True)>
	Public Property IsUseGuideFormPositionConfig() As Boolean
		Get
			Return _IsUseGuideFormPositionConfig
		End Get
		Set(ByVal Value As Boolean)
			' Read only by DisplayGuide, after the guide form has been opened.
			_IsUseGuideFormPositionConfig = Value
		End Set
	End Property
	Private _IsUseGuideFormPositionConfig As Boolean = True

	'検索指定なしの検索を行うかどうか
	<Category("Jalnorex"), _
	Description("部門コードが未設定の仕訳を検索するか取得または設定します"), _
	DefaultValue(False)> _
	Public Property IsNullSearch() As Boolean
		Get
			Return _IsNullSearch
		End Get
		Set(value As Boolean)
			' When True, MakeGuideDs adds a blank-code row, and the lookups treat ID 0 or a
			' whitespace-only code as that row. Setting this does not rebuild Guideds, so it must
			' be set before GetDBtoGuideData or a flag change.
			_IsNullSearch = value
		End Set
	End Property
	Private _IsNullSearch As Boolean = False

#End Region

#Region "変数宣言"

	'部門マスタ全件情報
	Private Bumonds As CmmZaiKomonsakiBumonInfoData

	'部門マスタ全件情報のビュー情報
	Private BumonView As DataView

	'ガイド情報
	Private Guideds As DataSet

	'コード指定なし時の部門名称
	Private Const bumonNULLName As String = "ｺｰﾄﾞ指定なし"

#End Region

#Region " 初期処理なるもの "

	'起動時処理
	Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide

		'PJ選択時はPJ選択解除時にUserContextがNothingになってしまう為、履歴情報に追加しておく
		UserContext = Me.ParentForm.UserContext

		'ガイド情報基本の設定
		MyBase.GuideTitle = "部門"
		' Indexes into the Code and Name columns that MakeGuideDs creates in Guideds.
		MyBase.DataIndexTargetCode = 0
		MyBase.DataIndexTargetName = 1
		' Bound 2 gives three formats, one for each Guideds column, in the same order.
		ReDim MyBase.ColumnFormats(2)
		With MyBase.ColumnFormats(0)
			.Name = "コード"
			.ColumnWidth = 40
			.Visible = True
		End With
		With MyBase.ColumnFormats(1)
			.Name = "部門名称"
			.ColumnWidth = 203
			.Visible = True
		End With
		With MyBase.ColumnFormats(2)
			.Name = "フリガナ"
			.ColumnWidth = 100
			.Visible = True
		End With

		'部門マスタの読込み
		Call GetDBtoGuideData()

	End Sub

	'部門マスタ情報を取得してBumonds、BumonViewに設定する。GuideDsは再生成
	Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
		'データセット作成
		If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
			' The parent's shared base data is fetched from the service once and reused by every
			' guide on that form.
			If CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IBumonInfoData Is Nothing Then
				CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IBumonInfoData = (New ZaiFwBumonLogicGW).GetKomonsakiBumonInfo(UserContext)
			End If
			' Copy gives this guide its own tables, so RowFilter and Sort on its DefaultView leave
			' the parent's cached data as it was.
			Bumonds = CType(CType(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IBumonInfoData.Copy,  _
				CmmZaiKomonsakiBumonInfoData)
		Else
			Bumonds = (New ZaiFwBumonLogicGW).GetKomonsakiBumonInfo(UserContext)
		End If

		'Viewの生成
		BumonView = Bumonds.Tables(0).DefaultView

		'GuideDsの生成
		MakeGuideDs()

	End Sub

	'Bumondsの内容に沿ってGuideDsを生成し、Viewの情報でさらにガイドを絞る
	Private Sub MakeGuideDs()
		' Guards against property setters that fire before the data is loaded, and against the
		' designer.
		If BumonView Is Nothing Then Return
		If Me.DesignMode Then Return

		Dim NewRow As DataRow
		Dim SelectCriteria As New System.Text.StringBuilder
		Dim OrLevel As Integer
		If m_IsBumonWithProject = True Then

			' An OrLevel of 0 falls into the Case Else branch when names are built, so this mode
			' shows names without indentation.
			OrLevel = 0

			GuideTitle = "部門"

			' A temporary filter selects project rows (kind '5') so that their distinct parent IDs
			' can be collected. Example: parents 10, 10, 12 give "10,12".
			BumonView.RowFilter = "KyotsuhiBumon = '5'"
			Dim BumonNaibuIDList As ArrayList
			Dim idstr As String
			Dim BumonNaibuIDStr As System.Text.StringBuilder

			BumonNaibuIDList = New ArrayList
			BumonNaibuIDStr = New System.Text.StringBuilder

			For Each vwRow As DataRowView In BumonView
				idstr = NStr(vwRow.Item("ParentBumonNaibuID"))
				If idstr <> String.Empty AndAlso BumonNaibuIDList.IndexOf(idstr) = -1 Then
					BumonNaibuIDList.Add(idstr)
					If BumonNaibuIDStr.Length <> 0 Then BumonNaibuIDStr.Append(",")
					BumonNaibuIDStr.Append(idstr)
				End If
			Next

			SelectCriteria.Append("BumonNaibuID in (")
			' With no project rows the list would be empty, which is invalid filter syntax, so "0"
			' is used and only an ID 0 row could match.
			SelectCriteria.Append(IIf(BumonNaibuIDStr.Length = 0, "0", BumonNaibuIDStr.ToString()))
			SelectCriteria.Append(") AND ")

			' The final filter keeps only the level-0, kind-'0' departments that are parents of
			' projects, replacing the temporary filter.
			SelectCriteria.Append("BumonLevel = '0' AND ")
			SelectCriteria.Append("KyotsuhiBumon = '0' ")

			BumonView.RowFilter = SelectCriteria.ToString
			BumonView.Sort = "BumonCode"
		Else

			OrLevel = m_BumonLevel

			'ガイドタイトルの設定
			'フォーム内の発生部門フラグ、共通費部門フラグ、任意処計先（集計先）フラグ、プロジェクトフラグ、間接費フラグの組み合わせによってガイドタイトルは下記のように変更される
			'　発生部門なし　　－＞　任意集計先・共通費部門　－＞　任意集計先・共通費部門・発生部門
			'　発生部門なし　　－＞　プロジェクト　　　　　　－＞　プロジェクト・間接費
			'  発生部門　　　　　－＞　任意集計先・共通費部門　－＞　任意集計先・共通費部門・発生部門　ー＞　プロジェクト　－＞　プロジェクト・間接費
			'　検索条件は上記のすべて選択
			Dim HasseiBumon, Project As Boolean
			Dim GuideTitleString As String

			' ローカル変数を作成 
			HasseiBumon = (m_IsHasseiBumon Or m_IsKyotsuhiBumon Or m_IsNinniShukeisaki)
			Project = (m_IsProject Or m_IsKansetsuhi)

			GuideTitleString = "部門"
			' Both groups give 部門・プロジェクト, only the project group gives プロジェクト, and otherwise the
			' title is 部門. This includes the case where every flag is off.
			Select Case HasseiBumon And Project
				Case True
					GuideTitleString = "部門・プロジェクト"
				Case False
					If HasseiBumon = True Then
						GuideTitleString = "部門"
					ElseIf Project = True Then
						GuideTitleString = "プロジェクト"
					End If

			End Select
			MyBase.GuideTitle = GuideTitleString

			'検索条件の作成
			'部門階層
			If BumonLevel <> -1 Then
				' The level is compared as a quoted string literal, for example "BumonLevel = '2'
				' ".
				SelectCriteria.Append("BumonLevel = '" & BumonLevel & "' ")
			End If

			'部門種類
			Dim ArrayString As New ArrayList
			' When all five flags are False, the Else branch adds one element that already holds
			' three values. Example: only IsHasseiBumon and IsProject set gives "KyotsuhiBumon in
			' ('0', '5') ".
			If HasseiBumon Or Project Then

				If IsHasseiBumon = True Then
					ArrayString.Add("'0'")
				End If

				If IsKyotsuhiBumon = True Then
					ArrayString.Add("'1'")
				End If

				If IsNinniShukeisaki = True Then
					ArrayString.Add("'2'")
				End If

				If IsProject = True Then
					ArrayString.Add("'5'")
				End If

				If IsKansetsuhi = True Then
					ArrayString.Add("'6'")
				End If

			Else
				ArrayString.Add("'0', '1', '2'")
			End If

			' " AND " is needed only when the level clause has already been written.
			If SelectCriteria.Length > 0 Then
				SelectCriteria.Append(" AND ")
			End If

			SelectCriteria.Append("KyotsuhiBumon in (")
			Dim i As Integer
			For i = 0 To ArrayString.Count - 1
				If i > 0 Then
					SelectCriteria.Append(", ")
				End If
				SelectCriteria.Append(ArrayString(i))
			Next
			SelectCriteria.Append(") ")

			BumonView.RowFilter = SelectCriteria.ToString

			' Project-only lists and single-level lists sort by code. The mixed, all-level list
			' sorts by SortNumber first, which keeps the hierarchy order.
			If Project = True And HasseiBumon = False Then
				'プロジェクトのみ
				BumonView.Sort = "BumonCode"
			Else
				If BumonLevel <> -1 Then
					BumonView.Sort = "BumonCode"
				Else
					BumonView.Sort = "SortNumber, BumonCode"
				End If
			End If
		End If

		'-------------------------------------
		'ガイド情報数だけ空のデータセットの作成
		'-------------------------------------
		'データセット自体つくりなおし
		Guideds = New DataSet("Bumonds")

		'データセットの大文字小文字を区別
		Guideds.CaseSensitive = True
		'データテーブル作成
		Guideds.Tables.Add("GuideInfo")

		'カラム作成
		Guideds.Tables(0).Columns.Add(New DataColumn("Code", GetType(String)))
		Guideds.Tables(0).Columns.Add(New DataColumn("Name", GetType(String)))
		Guideds.Tables(0).Columns.Add(New DataColumn("Furigana", GetType(String)))

		If IsNullSearch Then
			'区分未指定用行を作成
			NewRow = Guideds.Tables(0).NewRow
			' A three-space code is whitespace but not empty, which is exactly what
			' GetBumonNaibuID maps to 0.
			NewRow("Code") = "   "
			NewRow("Name") = bumonNULLName
			NewRow("Furigana") = "ｺｰﾄﾞｼﾃｲﾅｼ"

			'行を加える
			Guideds.Tables(0).Rows.Add(NewRow)
		End If

		'-----------------------
		'ガイドデータセットの生成
		'-----------------------
		For Each BumonRow As DataRowView In BumonView

			'新しい行の生成
			NewRow = Guideds.Tables(0).NewRow
			' Rows are copied in the view's sort order, so BumonView.Sort decides the order of the
			' guide.
			NewRow("Code") = BumonRow("BumonCode")
			NewRow("Furigana") = BumonRow("Furigana")

			'ガイドデータのName用文字列設定
			'地味に文字数数えて空白を入れます
			Select Case OrLevel
				' Without a level condition, the name is padded in steps of two spaces: 16 at
				' level 0, 12 at level 2, 2 at level 7. Any other level value gets no padding.
				Case -1
					Select Case NStr(BumonRow("BumonLevel"))
						Case "0"
							NewRow("Name") = "                " & BumonRow("BumonName").ToString
						Case "1"
							NewRow("Name") = "              " & BumonRow("BumonName").ToString
						Case "2"
							NewRow("Name") = "            " & BumonRow("BumonName").ToString
						Case "3"
							NewRow("Name") = "          " & BumonRow("BumonName").ToString
						Case "4"
							NewRow("Name") = "        " & BumonRow("BumonName").ToString
						Case "5"
							NewRow("Name") = "      " & BumonRow("BumonName").ToString
						Case "6"
							NewRow("Name") = "    " & BumonRow("BumonName").ToString
						Case "7"
							NewRow("Name") = "  " & BumonRow("BumonName").ToString
						Case Else
							NewRow("Name") = BumonRow("BumonName").ToString
					End Select
					'階層指定ある場合
				Case Else
					NewRow("Name") = BumonRow("BumonName").ToString
			End Select

			'行をデータテーブルに追加
			Guideds.Tables(0).Rows.Add(NewRow)

		Next

		' Marks the newly added rows as unchanged.
		Guideds.AcceptChanges()

	End Sub

#End Region

#Region " パブリックメソッド "

	'ガイド画面を表示
	Public Sub DisplayGuide()

		'-------------
		'フォームを開く
		'-------------
		MyBase.DisplayGuide(Guideds)

		'FormPositionConfigを使用しない場合はガイドを指定の位置に移動
		If Not IsUseGuideFormPositionConfig AndAlso _
			Not m_GuideForm Is Nothing Then

			' m_GuideForm is the form opened by MyBase.DisplayGuide. SetGuidePosition replaces the
			' saved-position placement.
			Debug.Print("フォームを指定の位置に移動します")
			m_GuideForm.SetGuidePosition()

		End If

	End Sub

	'部門コードから内部コード取得
	Public Function GetBumonNaibuID(ByVal BumonCode As String) As Integer

		'検索指定なし指定時は0を返す
		If Me.IsNullSearch AndAlso BumonCode.Trim.Equals(String.Empty) AndAlso Not BumonCode.Equals(String.Empty) Then Return 0

		' With IsNullSearch on, a whitespace-only code such as "   " returns 0, while an empty
		' string falls through to the normal search.
		Dim ViewFilter As String
		Dim SelectCriteria As String
		Dim Rtn As Integer = -1

		'適用されているView絞込み条件
		ViewFilter = "BumonCode = '" & EscapeQ(BumonCode, False) & "'"

		'オリジナルの追加条件に応じて検索条件を追加
		If BumonView.RowFilter <> "" Then
			' Including the view's filter means a code hidden by the current flags returns -1,
			' even though it exists in Bumonds.
			SelectCriteria = BumonView.RowFilter & " AND " & ViewFilter
		Else
			SelectCriteria = ViewFilter
		End If

		Dim Rows() As DataRow
		Rows = Bumonds.M_CmmZaiKomonsakiBumonInfo.Select(SelectCriteria)

		'該当するものが一つあるときそのコードを返す
		If Rows.Length = 1 Then
			Rtn = NInt(Rows(0)("BumonNaibuID"))
		End If

		Return Rtn

	End Function

	'内部コードから部門名取得
	Public Function GetBumonName(ByVal BumonNaibuID As Integer) As String

		'検索指定なし状態時の表示
		If Me.IsNullSearch AndAlso BumonNaibuID = 0 Then Return bumonNULLName

		' Returns Nothing when the ID is not visible under the current filter. ID 0 with
		' IsNullSearch returns the no-code label before this point.
		Dim ViewFilter As String
		Dim SelectCriteria As String
		Dim Rtn As String = Nothing

		'適用されているView絞込み条件
		ViewFilter = "BumonNaibuID = " & BumonNaibuID

		'オリジナルの追加条件に応じて検索条件を追加
		If BumonView.RowFilter <> "" Then
			SelectCriteria = BumonView.RowFilter & " AND " & ViewFilter
		Else
			SelectCriteria = ViewFilter
		End If

		Dim Rows() As DataRow
		Rows = Bumonds.M_CmmZaiKomonsakiBumonInfo.Select(SelectCriteria)

		'該当するものが一つあるときそのコードを返す
		If Rows.Length = 1 Then
			Rtn = NStr(Rows(0)("BumonName"))
		End If

		Return Rtn

	End Function

	'内部コードから部門階層コード取得
	Public Function GetBumonLevel(ByVal BumonNaibuID As Integer) As Integer

		' Unlike the other lookups, this one has no IsNullSearch shortcut, so ID 0 is searched
		' like any other ID and normally returns -1.
		Dim ViewFilter As String
		Dim SelectCriteria As String
		Dim Rtn As Integer = -1

		'適用されているView絞込み条件
		ViewFilter = "BumonNaibuID = " & BumonNaibuID

		'オリジナルの追加条件に応じて検索条件を追加
		If BumonView.RowFilter <> "" Then
			SelectCriteria = BumonView.RowFilter & " AND " & ViewFilter
		Else
			SelectCriteria = ViewFilter
		End If

		Dim Rows() As DataRow
		Rows = Bumonds.M_CmmZaiKomonsakiBumonInfo.Select(SelectCriteria)

		'該当するものが一つあるときそのコードを返す
		If Rows.Length = 1 Then
			Rtn = NInt(Rows(0)("BumonLevel"))
		End If

		Return Rtn

	End Function

	'内部コードから共通費部門区分コード取得
	Public Function GetKyotsuhiKbn(ByVal BumonNaibuID As Integer) As String

		Dim ViewFilter As String
		Dim SelectCriteria As String
		' Returns the KyotsuhiBumon kind string ('0', '1', '2', '5' or '6' in the filters above),
		' or Nothing if no single visible row matches.
		Dim Rtn As String = Nothing

		'適用されているView絞込み条件
		ViewFilter = "BumonNaibuID = " & BumonNaibuID

		'オリジナルの追加条件に応じて検索条件を追加
		If BumonView.RowFilter <> "" Then
			SelectCriteria = BumonView.RowFilter & " AND " & ViewFilter
		Else
			SelectCriteria = ViewFilter
		End If

		Dim Rows() As DataRow
		Rows = Bumonds.M_CmmZaiKomonsakiBumonInfo.Select(SelectCriteria)

		'該当するものが一つあるときそのコードを返す
		If Rows.Length = 1 Then
			Rtn = NStr(Rows(0)("KyotsuhiBumon"))
		End If

		Return Rtn

	End Function

	'内部コードから任意集計先区分コード取得
	Public Function GetNinniShukeisakiKbn(ByVal BumonNaibuID As Integer) As String

		Dim ViewFilter As String
		Dim SelectCriteria As String
		Dim Rtn As String = Nothing

		'適用されているView絞込み条件
		ViewFilter = "BumonNaibuID = " & BumonNaibuID

		'オリジナルの追加条件に応じて検索条件を追加
		If BumonView.RowFilter <> "" Then
			SelectCriteria = BumonView.RowFilter & " AND " & ViewFilter
		Else
			SelectCriteria = ViewFilter
		End If

		Dim Rows() As DataRow
		Rows = Bumonds.M_CmmZaiKomonsakiBumonInfo.Select(SelectCriteria)

		'該当するものが一つあるときそのコードを返す
		If Rows.Length = 1 Then
			Rtn = NStr(Rows(0)("KyotsuhiBumon"))
		End If

		Return Rtn

	End Function

	'内部コードから部門行取得
	Public Function GetSelectRow(ByVal BumonNaibuID As Integer) As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

		Dim ViewFilter As String
		Dim SelectCriteria As String
		' With IsNullSearch on, ID 0 returns Nothing, because the blank-code row exists only in
		' Guideds and not in Bumonds.
		Dim Rtn As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing

		'検索指定なし状態時は何もしないで返す
		If Me.IsNullSearch AndAlso BumonNaibuID = 0 Then Return Rtn

		'適用されているView絞込み条件
		ViewFilter = "BumonNaibuID = " & BumonNaibuID

		'オリジナルの追加条件に応じて検索条件を追加
		If BumonView.RowFilter <> "" Then
			SelectCriteria = BumonView.RowFilter & " AND " & ViewFilter
		Else
			SelectCriteria = ViewFilter
		End If

		Dim Rows() As DataRow
		Rows = Bumonds.M_CmmZaiKomonsakiBumonInfo.Select(SelectCriteria)

		'該当するものが一つあるときそのコードを返す
		If Rows.Length = 1 Then
			' Rows from the typed table can be cast directly to its typed row class.
			Rtn = CType(Rows(0), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
		End If

		Return Rtn

	End Function

	'ヘッダ情報から選択タブ切換
	Private Function SelectHeader(ByVal BumonCode As String) As Boolean

		' The GuideView filter is saved so it can be restored when no exact code match is found.
		' Redraw is turned off to avoid repainting while the filter changes.
		Dim Rtn As Boolean
		' フィルタのかかってる状態のビュー画面情報をViewFilterに退避
		Dim ViewFilter As String = MyBase.GuideView.RowFilter

		MyBase.DgdGuide.Redraw = False

		MyBase.GuideView.RowFilter = "Code = '" & EscapeQ(BumonCode, False) & "'"
		' Exactly one match is treated as a selection: the first cell is activated and the base's
		' cell-click handling is run.
		If MyBase.GuideView.Count = 1 Then
			MyBase.DgdGuide.ActivePosition = New Position(0, 0)
			MyBase.SenderCellClick()
			Rtn = True
		Else
			MyBase.GuideView.RowFilter = ViewFilter
			Rtn = False

		End If

		' Turns drawing back on however the search ended.
		If Not MyBase.DgdGuide Is Nothing Then
			MyBase.DgdGuide.Redraw = True
		End If
		Return Rtn

	End Function

	'フリガナから選択タブ切換
	Private Function SelectFurigana(ByVal FuriganaString As String) As Boolean

		Dim Rtn As Boolean
		Dim ViewFilter As String = MyBase.GuideView.RowFilter

		MyBase.DgdGuide.Redraw = False

		' This is a prefix match on furigana. Example: "ｱｲ" keeps every row whose furigana starts
		' with ｱｲ.
		MyBase.GuideView.RowFilter = "Furigana Like'" & EscapeQ(FuriganaString, True) & "*'"
		Select Case MyBase.GuideView.Count
			Case 0
				MyBase.GuideView.RowFilter = ViewFilter
				Rtn = False
			Case 1
				MyBase.DgdGuide.ActivePosition = New Position(0, 0)
				MyBase.SenderCellClick()
				Rtn = True
			' Several matches leave the narrowed list on screen for the user to choose from and
			' still count as found.
			Case Else
				Rtn = True
		End Select

		If (Not MyBase.DgdGuide Is Nothing) Then
			MyBase.DgdGuide.Redraw = True
		End If
		Return Rtn

	End Function

	'フォーカス位置の情報を元にガイド画面を再表示
	Public Function SearchGuide(ByVal BumonCode As String) As Boolean

		Dim Rtn As Boolean = False

		'まずコードで部門検索を行う
		Rtn = SelectHeader(BumonCode)

		'該当部門がない場合、フリガナでfiltをかけて検索
		If Rtn = False Then
			Rtn = SelectFurigana(BumonCode)
		End If

		Return Rtn

	End Function
#End Region

#Region " フォームイベント "
	''' <summary>
	''' Drops the references to the datasets and the view when the form is disposed.
	''' </summary>
	Private Sub frmZaiFwBumonGuide_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
		Bumonds = Nothing
		BumonView = Nothing
		Guideds = Nothing
	End Sub

#End Region

End Class
