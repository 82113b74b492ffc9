' Each method forwards one named operation, with its arguments, through the Invoke method
' inherited from ServiceGatewayBase, then casts the returned object to a typed data set or value.
' No state is kept between calls. Every method passes the caller's UserContextData as Invoke's
' first argument and adds no validation of its own. The result types chain the methods together:
' DivideJudgement and ShohizeiDenpyoShukei produce the data sets that the JigyoBunruiCalc, Divide,
' Kanni, Honsoku and ShohizeiCalc methods accept. ShohizeiDenpyoUchiwakeShukei output feeds
' KazeiUriageWariaiCalc and the CreateShohizeiUchiwake methods.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
'''     消費税計算に関するロジッククラスのサービスゲートウェイ
''' </summary>
Public Class ZaiShShohizeiCalcLogicGW
	Inherits ServiceGatewayBase

	''' <summary>
	''' The second CreateShohizeiUchiwake overload below sends the same operation name string with a
	''' different argument list. This one sends judgement data, the period, two output options and
	''' an error serial number array, seven arguments after the context. Only the shape of the
	''' arguments distinguishes the two calls.
	''' </summary>
	Public Function CreateShohizeiUchiwake(userContext As UserContextData, zaiDivideJudgementData As CZaiDivideJudgementData, kiKbn As Integer,
													 fromMonth As Integer, toMonth As Integer, zeigaiPLKamokuOutputKbn As Boolean, hojoMeisaiKbn As String, errorSerialNumberList As Integer()) As ZaiShShohizeiUchiwakeShukeiData
		' CType yields Nothing when Invoke returns Nothing. It throws InvalidCastException when
		' the returned object is not a ZaiShShohizeiUchiwakeShukeiData, so a mismatched reply
		' fails here rather than later in the caller.
		Return CType(Invoke(userContext, "CreateShohizeiUchiwake", zaiDivideJudgementData, kiKbn, fromMonth, toMonth, zeigaiPLKamokuOutputKbn, hojoMeisaiKbn, errorSerialNumberList), ZaiShShohizeiUchiwakeShukeiData)
	End Function

	''' <summary>
	''' Here serialNumber is a single Integer. The Integer() overload further down sends the same
	''' operation name with the same argument order, so only the runtime type of the fifth argument
	''' differs between them. Arguments go to Invoke positionally, so reordering them changes what
	''' the operation receives.
	''' </summary>
	Public Function ShohizeiDenpyoUchiwakeShukei(userContext As UserContextData, kiKbn As Integer, fromMonth As Integer, toMonth As Integer, jigyoKbnFlg As Boolean, serialNumber As Integer, kessanShiwakeKbn As Boolean, hojoMeisaiKbn As String) As CZaiShohizeiUchiwakeShukeiInfoData
		Return CType(Invoke(userContext, "ShohizeiDenpyoUchiwakeShukei", kiKbn, fromMonth, toMonth, jigyoKbnFlg, serialNumber, kessanShiwakeKbn, hojoMeisaiKbn), CZaiShohizeiUchiwakeShukeiInfoData)
	End Function

	''' <summary>
	''' Unlike the month-based methods, this takes a fromDate/toDate range, a String kessanKbn and
	''' isNenIkkatsu. It returns the same CZaiShohizeiUchiwakeShukeiInfoData type as
	''' ShohizeiDenpyoUchiwakeShukei, so either result fits CreateShohizeiUchiwakeDivide and
	''' KazeiUriageWariaiCalc.
	''' </summary>
	Public Function ShohizeiDenpyoUchiwakeShukeiBase(userContext As UserContextData, kiKbn As Integer, fromDate As Date, toDate As Date, kessanKbn As String, jigyoKbnFlg As Boolean, hojoMeisaiKbn As String, isNenIkkatsu As Boolean, serialNumber As Integer()) As CZaiShohizeiUchiwakeShukeiInfoData
		Return CType(Invoke(userContext, "ShohizeiDenpyoUchiwakeShukeiBase", kiKbn, fromDate, toDate, kessanKbn, jigyoKbnFlg, hojoMeisaiKbn, isNenIkkatsu, serialNumber), CZaiShohizeiUchiwakeShukeiInfoData)
	End Function

	''' <summary>
	''' Several inputs are produced by other methods here: an uchiwake data set from
	''' ShohizeiDenpyoUchiwakeShukei or its Base variant, and a single C_ZaiDivideJudgementRow taken
	''' from a DivideJudgement result. kazeiWariai has the Decimal type that KazeiUriageWariaiCalc
	''' returns. nenIkkatsuDs is a second data set of the same type as shohizeiUchiwakeShukeiInfoDs.
	''' </summary>
	Public Function CreateShohizeiUchiwakeDivide(userContext As UserContextData, cmmKomonsakiInfoData As CmmKomonsakiInfoData, zaiBasicInfoData As ZaiBasicInfoData, shohizeiUchiwakeShukeiInfoDs As CZaiShohizeiUchiwakeShukeiInfoData, zaiDivideJudgementDataRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow,
			DivideKbn As [Boolean], zeigaiPLKamokuOutputKbn As [Boolean], kazeiWariai As Decimal, nenIkkatsuDs As CZaiShohizeiUchiwakeShukeiInfoData) As ZaiShShohizeiUchiwakeShukeiData
		Return CType(Invoke(userContext, "CreateShohizeiUchiwakeDivide", cmmKomonsakiInfoData, zaiBasicInfoData, shohizeiUchiwakeShukeiInfoDs, zaiDivideJudgementDataRow, DivideKbn, zeigaiPLKamokuOutputKbn, kazeiWariai, nenIkkatsuDs), ZaiShShohizeiUchiwakeShukeiData)
	End Function

	''' <summary>
	''' isKazeiKbnHyojunCheck defaults to False and is always forwarded. A caller that omits it
	''' therefore still sends an explicit False as the fourth argument.
	''' </summary>
	Public Function CheckShohizeiError(userContext As UserContextData, kiKbn As Integer, fromMonth As Integer, toMonth As Integer, Optional isKazeiKbnHyojunCheck As [Boolean] = False) As CZaiShohizeiErrorListOutputMeisaiData
		Return CType(Invoke(userContext, "CheckShohizeiError", kiKbn, fromMonth, toMonth, isKazeiKbnHyojunCheck), CZaiShohizeiErrorListOutputMeisaiData)
	End Function

	Public Function IsUnknownZeiritsu(userContext As UserContextData, kiKbn As Integer, fromMonth As Integer, toMonth As Integer) As [Boolean]
		' CBool turns a Nothing result into False, so a missing reply cannot be told apart from a
		' False answer. A returned object that cannot convert to Boolean throws
		' InvalidCastException.
		Return CBool(Invoke(userContext, "IsUnknownZeiritsu", kiKbn, fromMonth, toMonth))
	End Function

	''' <summary>
	''' This overload starts from an already aggregated uchiwake data set instead of judgement data.
	''' It sends five arguments after the context, against seven in the first overload.
	''' </summary>
	Public Function CreateShohizeiUchiwake(userContext As UserContextData, shohizeiUchiwakeShukeiInfoDs As CZaiShohizeiUchiwakeShukeiInfoData, kiKbn As Integer, fromMonth As Integer, toMonth As Integer, zeigaiPLKamokuOutputKbn As [Boolean]) As ZaiShShohizeiUchiwakeShukeiData
		Return CType(Invoke(userContext, "CreateShohizeiUchiwake", shohizeiUchiwakeShukeiInfoDs, kiKbn, fromMonth, toMonth, zeigaiPLKamokuOutputKbn), ZaiShShohizeiUchiwakeShukeiData)
	End Function

	''' <summary>
	''' Returns the CZaiTotalShohizeiDenpyoKekkaInfoData consumed by the JigyoBunruiCalc, Divide,
	''' Kanni, Honsoku, ShohizeiCalc and CheckKeikaSochi methods. fromMonth and toMonth are not
	''' checked here, so a range such as 4 to 3 is forwarded as given.
	''' </summary>
	Public Function ShohizeiDenpyoShukei(userContext As UserContextData, fromMonth As Integer, toMonth As Integer, serialNumber As Integer()) As CZaiTotalShohizeiDenpyoKekkaInfoData
		Return CType(Invoke(userContext, "ShohizeiDenpyoShukei", fromMonth, toMonth, serialNumber), CZaiTotalShohizeiDenpyoKekkaInfoData)
	End Function

	''' <summary>
	''' Takes the same arguments as ShohizeiDenpyoShukei but uses a different operation name. Its
	''' CZaiYosokuTotalShohizeiInfoData result is taken by no other method in this gateway.
	''' </summary>
	Public Function ShohizeiDenpyoShukeiYosoku(userContext As UserContextData, fromMonth As Integer, toMonth As Integer, serialNumber As Integer()) As CZaiYosokuTotalShohizeiInfoData
		Return CType(Invoke(userContext, "ShohizeiDenpyoShukeiYosoku", fromMonth, toMonth, serialNumber), CZaiYosokuTotalShohizeiInfoData)
	End Function

	''' <summary>
	''' Apart from serialNumber being an array, this Invoke call is identical to the single-Integer
	''' overload. Edits to one should be mirrored in the other, or the two paths diverge.
	''' </summary>
	Public Function ShohizeiDenpyoUchiwakeShukei(userContext As UserContextData, kiKbn As Integer, fromMonth As Integer, toMonth As Integer, jigyoKbnFlg As Boolean, serialNumber As Integer(), kessanShiwakeKbn As Boolean, hojoMeisaiKbn As String) As CZaiShohizeiUchiwakeShukeiInfoData
		Return CType(Invoke(userContext, "ShohizeiDenpyoUchiwakeShukei", kiKbn, fromMonth, toMonth, jigyoKbnFlg, serialNumber, kessanShiwakeKbn, hojoMeisaiKbn), CZaiShohizeiUchiwakeShukeiInfoData)
	End Function

	''' <summary>
	''' JigyoBunruiCalc and JigyoBunruiCalc1 return CZaiJigyoBunruiCalcKekkaInfoData, the type taken
	''' by ShohizeiCalc, KanniCalc and Kanni8PerCalc. The 2, 10Per and VR051 variants return the
	''' Info2 type taken by Kanni6ShuCalc, Kanni10PerCalc, KanniVR030Calc and both ShohizeiCalc
	''' methods. Choosing the wrong variant shows up as a parameter type mismatch at compile time.
	''' </summary>
	Public Function JigyoBunruiCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfoData
		Return CType(Invoke(userContext, "JigyoBunruiCalc", totalShohizeiDenpyoKekkaInfoData), CZaiJigyoBunruiCalcKekkaInfoData)
	End Function

	Public Function JigyoBunruiCalc1(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfoData
		Return CType(Invoke(userContext, "JigyoBunruiCalc1", totalShohizeiDenpyoKekkaInfoData), CZaiJigyoBunruiCalcKekkaInfoData)
	End Function

	''' <summary>
	''' Same totals input as JigyoBunruiCalc, but the result is the Info2 type.
	''' </summary>
	Public Function JigyoBunruiCalc2(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfo2Data
		Return CType(Invoke(userContext, "JigyoBunruiCalc2", totalShohizeiDenpyoKekkaInfoData), CZaiJigyoBunruiCalcKekkaInfo2Data)
	End Function

	Public Function JigyoBunruiCalc10Per(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfo2Data
		Return CType(Invoke(userContext, "JigyoBunruiCalc10Per", totalShohizeiDenpyoKekkaInfoData), CZaiJigyoBunruiCalcKekkaInfo2Data)
	End Function

	''' <summary>
	''' The second argument is the CZaiDivideJigyoBunruiCalcVR051Data returned by
	''' DivideJigyoBunruiCalcVR051 or DivideJigyoBunruiCalcControlVR051, so one of those is called
	''' first.
	''' </summary>
	Public Function JigyoBunruiCalcVR051(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, zaiDivideJigyoBunruiCalcVR051Data As CZaiDivideJigyoBunruiCalcVR051Data) As CZaiJigyoBunruiCalcKekkaInfo2Data
		Return CType(Invoke(userContext, "JigyoBunruiCalcVR051", totalShohizeiDenpyoKekkaInfoData, zaiDivideJigyoBunruiCalcVR051Data), CZaiJigyoBunruiCalcKekkaInfo2Data)
	End Function

	''' <summary>
	''' Takes both JigyoBunrui result types plus the DivideJudgement and DivideVR051Calc results.
	''' Its inputs therefore come from ShohizeiDenpyoShukei and up to four other earlier calls. Ten
	''' arguments follow the context, in parameter order.
	''' </summary>
	Public Function ShohizeiCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data As CZaiJigyoBunruiCalcKekkaInfo2Data,
															 zaiDivideJudgementData As CZaiDivideJudgementData, zaiDivideVR051CalcData As CZaiDivideVR051CalcData, fromMonth As Integer, toMonth As Integer, shohizeiSystemUpdateKbn As [Boolean], shinkokushoKbn As Integer, isZeigakuOutput As Boolean) As ZaiShShohizeiCalcInfoData
		Return CType(Invoke(userContext, "ShohizeiCalc", totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data, zaiDivideJudgementData, zaiDivideVR051CalcData, fromMonth, toMonth, shohizeiSystemUpdateKbn, shinkokushoKbn, isZeigakuOutput), ZaiShShohizeiCalcInfoData)
	End Function

	''' <summary>
	''' Sends the same ten arguments as ShohizeiCalc in the same order, plus isKeisanHohoBetsu as an
	''' eleventh, under its own operation name.
	''' </summary>
	Public Function ShohizeiCalc2(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data As CZaiJigyoBunruiCalcKekkaInfo2Data,
																zaiDivideJudgementData As CZaiDivideJudgementData, zaiDivideVR051CalcData As CZaiDivideVR051CalcData, fromMonth As Integer, toMonth As Integer, shohizeiSystemUpdateKbn As [Boolean], shinkokushoKbn As Integer, isZeigakuOutput As Boolean, isKeisanHohoBetsu As Boolean) As ZaiShShohizeiCalcInfoData
		Return CType(Invoke(userContext, "ShohizeiCalc2", totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, jigyoBunruiCalcKekkaInfo2Data, zaiDivideJudgementData, zaiDivideVR051CalcData, fromMonth, toMonth, shohizeiSystemUpdateKbn, shinkokushoKbn, isZeigakuOutput,
				isKeisanHohoBetsu), ZaiShShohizeiCalcInfoData)
	End Function

	''' <summary>
	''' KanniCalc takes the first JigyoBunrui result type and no base table. Kanni8PerCalc adds a
	''' DataTable, and the 6Shu, 10Per and VR030 variants switch to the Info2 type. In all of them
	''' shinkokushoKbn comes before fromMonth, unlike ShohizeiCalc, where it comes after toMonth.
	''' </summary>
	Public Function KanniCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer) As ZaiShKanniCalcData
		Return CType(Invoke(userContext, "KanniCalc", totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, shinkokushoKbn, fromMonth, toMonth), ZaiShKanniCalcData)
	End Function

	Public Function Kanni8PerCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, shohizeiBaseTable As DataTable) As ZaiShKanniCalcData
		Return CType(Invoke(userContext, "Kanni8PerCalc", totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, shohizeiBaseTable), ZaiShKanniCalcData)
	End Function

	Public Function Kanni6ShuCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfo2Data, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, shohizeiBaseTable As DataTable) As ZaiShKanniCalcData
		Return CType(Invoke(userContext, "Kanni6ShuCalc", totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, shohizeiBaseTable), ZaiShKanniCalcData)
	End Function

	Public Function Kanni10PerCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfo2Data, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, shohizeiBaseTable As DataTable) As ZaiShKanniCalcData
		Return CType(Invoke(userContext, "Kanni10PerCalc", totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, shohizeiBaseTable), ZaiShKanniCalcData)
	End Function

	Public Function KanniVR030Calc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfo2Data, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, shohizeiBaseTable As DataTable) As ZaiShKanniCalcData
		Return CType(Invoke(userContext, "KanniVR030Calc", totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, shohizeiBaseTable), ZaiShKanniCalcData)
	End Function

	''' <summary>
	''' HonsokuCalc needs only the totals data set and no JigyoBunrui result. isZeigakuOutput
	''' follows toMonth, and the table-taking variants append shohizeiBaseTable after it.
	''' </summary>
	Public Function HonsokuCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, isZeigakuOutput As Boolean) As ZaiShHonsokuCalcData
		Return CType(Invoke(userContext, "HonsokuCalc", totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput), ZaiShHonsokuCalcData)
	End Function

	Public Function Honsoku8PerCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, isZeigakuOutput As Boolean, shohizeiBaseTable As DataTable) As ZaiShHonsokuCalcData
		Return CType(Invoke(userContext, "Honsoku8PerCalc", totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiBaseTable), ZaiShHonsokuCalcData)
	End Function

	''' <summary>
	''' Two contexts are involved: userContext is what Invoke receives as its context parameter,
	''' while shzUserContext travels as an ordinary last argument. Swapping them changes which one
	''' Invoke treats as the context.
	''' </summary>
	Public Function HonsokuV272Calc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, isZeigakuOutput As Boolean, shohizeiBaseTable As DataTable, shzUserContext As UserContextData) _
	 As ZaiShHonsokuCalcData
		Return CType(Invoke(userContext, "HonsokuV272Calc", totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiBaseTable, shzUserContext), ZaiShHonsokuCalcData)
	End Function

	''' <summary>
	''' Same argument layout as HonsokuV272Calc, including the second context, under a different
	''' operation name.
	''' </summary>
	Public Function Honsoku10PerCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, isZeigakuOutput As Boolean, shohizeiBaseTable As DataTable, shzUserContext As UserContextData) _
	 As ZaiShHonsokuCalcData
		Return CType(Invoke(userContext, "Honsoku10PerCalc", totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiBaseTable, shzUserContext), ZaiShHonsokuCalcData)
	End Function

	''' <summary>
	''' Unlike the two variants above, this sends no second context, so shohizeiBaseTable is its
	''' last argument.
	''' </summary>
	Public Function HonsokuVR030Calc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, isZeigakuOutput As Boolean, shohizeiBaseTable As DataTable) As ZaiShHonsokuCalcData
		Return CType(Invoke(userContext, "HonsokuVR030Calc", totalShohizeiDenpyoKekkaInfoData, shinkokushoKbn, fromMonth, toMonth, isZeigakuOutput, shohizeiBaseTable), ZaiShHonsokuCalcData)
	End Function

	''' <summary>
	''' The only operation here sent with no arguments beyond the context.
	''' </summary>
	Public Function ShohizeiKentoInfoInyo(userContext As UserContextData) As CZaiShohizeiKentoInyoInfoData
		Return CType(Invoke(userContext, "ShohizeiKentoInfoInyo"), CZaiShohizeiKentoInyoInfoData)
	End Function

	''' <summary>
	''' isFromShiwakeInput is this operation's only argument after the context.
	''' </summary>
	Public Function KamikiKazeiUriageKyuyoShiharaiShukei(userContext As UserContextData, isFromShiwakeInput As Boolean) As CZaiShohizeiKentoTokuteiKikanData
		Return CType(Invoke(userContext, "KamikiKazeiUriageKyuyoShiharaiShukei", isFromShiwakeInput), CZaiShohizeiKentoTokuteiKikanData)
	End Function

	''' <summary>
	''' CDec turns a Nothing result into 0, so a missing reply reads as a zero ratio. The returned
	''' Decimal is the type CreateShohizeiUchiwakeDivide expects for kazeiWariai.
	''' </summary>
	Public Function KazeiUriageWariaiCalc(userContext As UserContextData, shohizeiUchiwakeShukeiInfoDs As CZaiShohizeiUchiwakeShukeiInfoData) As [Decimal]
		Return CDec(Invoke(userContext, "KazeiUriageWariaiCalc", shohizeiUchiwakeShukeiInfoDs))
	End Function

	''' <summary>
	''' The parameters mirror ShohizeiDenpyoUchiwakeShukei without serialNumber, with
	''' errorSerialNumber sent last. The result is a CZaiShKamokuShukeiMeisaiData.
	''' </summary>
	Public Function GetShohizeiKamokuShukei(userContext As UserContextData, kiKbn As Integer, fromMonth As Integer, toMonth As Integer, jigyoKbnFlg As Boolean, kessanShiwakeKbn As Boolean, hojoMeisaiKbn As String,
																			 errorSerialNumber As Integer()) As CZaiShKamokuShukeiMeisaiData
		Return CType(Invoke(userContext, "GetShohizeiKamokuShukei", kiKbn, fromMonth, toMonth, jigyoKbnFlg, kessanShiwakeKbn, hojoMeisaiKbn, errorSerialNumber), CZaiShKamokuShukeiMeisaiData)
	End Function

	''' <summary>
	''' CInt turns a Nothing result into 0 and rounds a non-integral numeric reply to the nearest
	''' even integer, so 2.5 becomes 2 and 3.5 becomes 4.
	''' </summary>
	Public Function CheckKeikaSochi(userContext As UserContextData, kazeiKbn As String, totalShohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, dai4Shu5ShuMinashiShiireCheckExecKbn As [Boolean], dai5Shu6ShuMinashiShiireCheckExecKbn As [Boolean]) As Integer
		Return CInt(Invoke(userContext, "CheckKeikaSochi", kazeiKbn, totalShohizeiDenpyoKeKKaInfoData, dai4Shu5ShuMinashiShiireCheckExecKbn, dai5Shu6ShuMinashiShiireCheckExecKbn))
	End Function

#Region "パターン計算"

	''' <summary>
	''' The returned CZaiDivideJudgementData feeds the first CreateShohizeiUchiwake overload, both
	''' ShohizeiCalc methods and the Divide VR051 methods. One of its typed rows is what
	''' CreateShohizeiUchiwakeDivide takes.
	''' </summary>
	Public Function DivideJudgement(userContext As UserContextData, kiKbn As Integer, fromMonth As Integer, toMonth As Integer) As CZaiDivideJudgementData
		Return CType(Invoke(userContext, "DivideJudgement", kiKbn, fromMonth, toMonth), CZaiDivideJudgementData)
	End Function

	''' <summary>
	''' Works from a totals data set plus judgement data. Its CZaiDivideVR051CalcData result is the
	''' type both ShohizeiCalc methods accept.
	''' </summary>
	Public Function DivideVR051Calc(userContext As UserContextData, totalShohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, zaiDivideJudgementData As CZaiDivideJudgementData) As CZaiDivideVR051CalcData
		Return CType(Invoke(userContext, "DivideVR051Calc", totalShohizeiDenpyoKeKKaInfoData, zaiDivideJudgementData), CZaiDivideVR051CalcData)
	End Function

	''' <summary>
	''' Returns the same type as DivideVR051Calc, but takes judgement data and error serial numbers
	''' instead of a totals data set.
	''' </summary>
	Public Function DivideVR051CalcControl(userContext As UserContextData, zaiDivideJudgementData As CZaiDivideJudgementData, errorSerialNumber As Integer()) As CZaiDivideVR051CalcData
		Return CType(Invoke(userContext, "DivideVR051CalcControl", zaiDivideJudgementData, errorSerialNumber), CZaiDivideVR051CalcData)
	End Function

	''' <summary>
	''' Its result is what JigyoBunruiCalcVR051 needs as its second argument.
	''' </summary>
	Public Function DivideJigyoBunruiCalcVR051(userContext As UserContextData, totalShohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, zaiDivideJudgementData As CZaiDivideJudgementData) As CZaiDivideJigyoBunruiCalcVR051Data
		Return CType(Invoke(userContext, "DivideJigyoBunruiCalcVR051", totalShohizeiDenpyoKeKKaInfoData, zaiDivideJudgementData), CZaiDivideJigyoBunruiCalcVR051Data)
	End Function

	''' <summary>
	''' The Control variant swaps the totals input for an error serial number array and keeps the
	''' same result type as DivideJigyoBunruiCalcVR051.
	''' </summary>
	Public Function DivideJigyoBunruiCalcControlVR051(userContext As UserContextData, zaiDivideJudgementData As CZaiDivideJudgementData, errorSerialNumber As Integer()) As CZaiDivideJigyoBunruiCalcVR051Data
		Return CType(Invoke(userContext, "DivideJigyoBunruiCalcControlVR051", zaiDivideJudgementData, errorSerialNumber), CZaiDivideJigyoBunruiCalcVR051Data)
	End Function

#End Region

End Class
