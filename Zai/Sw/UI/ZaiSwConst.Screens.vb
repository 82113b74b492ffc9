' Values the journal entry's other screens name and no file gives: each is read off the code that consumes it,
' or, where only the screen itself reads it, is a value of its own (DESIGN.md, "Values, methods and layouts").

Partial Public Class ZaiSwConst

    ''' <summary>The state of a voucher row of the inventory calculation (frmZaiSwJidoTanaoroshiKeisan).</summary>
    Public Enum DispState As Integer
        ''' <summary>
        ''' No voucher: ZaiSwJidoTanaoroshiKeisanLogic sets 0 (new), 1 (one voucher) and 2 (several); only the
        ''' screen reads this state, so it is a value of its own.
        ''' </summary>
        DenpyoNothing = -1
    End Enum

End Class

''' <summary>Constants of the function-select screen (frmZaiSwKinoSelect).</summary>
Public NotInheritable Class ConstParam

    ''' <summary>
    ''' The screens that open the function select. The input screens pass 0 (single), 1 (cash book) and 2 (transfer
    ''' slip); the initial-settings wizard and the new-client setup that these two name are in no part, so each is
    ''' a value of its own.
    ''' </summary>
    Public Enum InputWindowKbn As Integer
        InitialSetting = 3
        CrateKaishu = 4
    End Enum

    Private Sub New()
    End Sub

End Class

''' <summary>Result codes of ZaiSwShiwakeDenpyoErrCheckLogic.CheckHiduke (0, 1, 2) and of the tax-rate lookup (Code 0 or 1).</summary>
Public Enum EnumResultCode As Integer
    NormalEnd = 0
    ''' <summary>1: outside the months open for input (CheckHiduke); not found (ZaiFwShohizeiKbnLogic).</summary>
    NotExist = 1
    ''' <summary>2: a date that does not exist (CheckHiduke).</summary>
    ModuleError = 2
End Enum

''' <summary>The partner's major category (M_CmmTorihikisaki.BunruiDaibunruiID); only the cash book reads it, so a value of its own.</summary>
Public Enum C_DaibunruiID As Integer
    IB = 1
End Enum

''' <summary>The account kind (M_ZaiKanjoKamoku.KanjoKamokuKbn); only the ledger input reads it, so a value of its own.</summary>
Public Enum KanjoKamokuKbn As Integer
    ''' <summary>The stand-in account of related entries; the seeded accounts hold none (0).</summary>
    Dummy = 9
End Enum

''' <summary>
''' Values the continuous search stores in its search pattern (M_ZaiNikkiChoRenzokuSearchPattern): a disabled
''' combo stores the value of its first item, as the day-book display does (frmZaiSwNikkichoHyojiShiji.8:
''' Items(0).Value, "0" in the items of the same columns in 017 and 089); the amount thresholds are those
''' of 017 frmZaiKcShiwakeErrorSearchPatternSettei.4 and 019 frmZaiSpShiwakeSearchShiji.
''' </summary>
Public NotInheritable Class ZaiNikkiChoRenzokuSearch
    Public Const BumonKariKashiKbnAll As String = "0"
    Public Const InputKariKashiKbnAll As String = "0"
    Public Const InputMatchKbnAll As String = "0"
    Public Const ZeiritsuKariKashiKbnAll As String = "0"
    Public Const ZeiritsuMatchKbnAll As String = "0"
    Public Const KazeiKariKashiKbnAll As String = "0"
    Public Const KazeiMatchKbnAll As String = "0"
    Public Const SeikyuKariKashiKbnAll As String = "0"
    Public Const SeikyuMatchKbnAll As String = "0"
    Public Const ZeikomiSanmanKbnAll As Integer = 0
    Public Const ZeikomiSanmanKbn1man_up As Integer = 1
    Public Const ZeikomiSanmanKbn2man_up As Integer = 2
    Public Const ZeikomiSanmanKbn3man_up As Integer = 3
    Public Const ZeikomiSanmanKbn5man_up As Integer = 4

    Private Sub New()
    End Sub
End Class

''' <summary>The search kind of the continuous search's patterns: it lists only the rows of SearchKbn "1" (frmZaiSwRenzokuSearchShiji.4).</summary>
Public NotInheritable Class ZaiNikkiChoRenzokuSearchShiji
    Public Const SearchKbnNormal As String = "1"

    Private Sub New()
    End Sub
End Class

''' <summary>The input kinds the search filters on: its options 0, 1 and 2 filter "KariInputKbn = '0'", '1', '2' (frmZaiSwRenzokuSearchShiji.7).</summary>
Public NotInheritable Class ZaiIkkatsuShusei
    Public Const InputKbnChuki1 As String = "0"
    Public Const InputKbnChuki2 As String = "1"
    Public Const InputKbnDenpyoRen As String = "2"

    Private Sub New()
    End Sub
End Class

Namespace Global.Jalnorex.Ixvorio.Zai.Fw.Util

    ''' <summary>Helpers the search screens import from Zai.Fw.Util.</summary>
    Public NotInheritable Class ZaiFwUtilLogic

        ''' <summary>
        ''' The value of the chosen item (Nothing when none is chosen) of a combo or of a control that holds one
        ''' (both give SelectedItem As ComboItem), as the search pattern stores it (a String column).
        ''' </summary>
        Public Shared Function ConvertComboValue(combo As Object) As String
            Dim item As GrapeCity.Win.Input.ComboItem = combo.SelectedItem
            Return If(item Is Nothing, Nothing, CStr(item.Value))
        End Function

        Private Sub New()
        End Sub
    End Class

    ''' <summary>The shared functions' helper (共通機能) for a combo whose items carry numbers (the imported-entry kinds).</summary>
    Public NotInheritable Class CommonLogic

        ''' <summary>The number the chosen item carries (0 when none is chosen).</summary>
        Public Shared Function ConvertComboValue(combo As GrapeCity.Win.Input.Combo) As Integer
            Return If(combo.SelectedItem Is Nothing, 0, CInt(combo.SelectedItem.Value))
        End Function

        Private Sub New()
        End Sub
    End Class

End Namespace
