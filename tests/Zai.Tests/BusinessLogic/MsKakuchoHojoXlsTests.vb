' Builds the workbook logic's input by hand, then calls CreateReportData once and checks the rows
' it returns. Every input data set is empty except the account master, which is read from the
' database for office 0001 and client 1, and one statement setting row. So the output can only
' come from the seeded accounts and that setting.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The extended sub-account workbook's data (ZaiMsKakuchoHojoXlsOutputCreateLogic, 061): an account the statement's
    ''' settings name and that uses no sub-accounts gets its line, whether or not its extension details were entered.
    ''' </summary>
    <Collection("Database")>
    Public Class MsKakuchoHojoXlsTests

        <Fact>
        Public Sub AccountWithoutExtensionDetailsIsListed()
            Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            context.Komonsaki.NaibuID = 1
            ' Both ends of the code range are left empty, and the extension and sub-account data
            ' sets have no rows. ChohyoKbn and ChohyoID here match the setting row added below.
            Dim input As New ZaiMsKakuchoHojoXlsInputData() With {.ChohyoKbn = "1", .ChohyoID = 1, .FromKamokuCodeChar = String.Empty, .ToKamokuCodeChar = String.Empty,
                .ZaiFukaInfoKamokuSetteiDs = New ZaiFukaInfoKamokuSetteiData(), .ZaiKakuchoKanjoKusDs = New ZaiKakuchoKanjoKusData(),
                .ZaiKakuchoHojoKusDs = New ZaiKakuchoHojoKusData(), .ZaiHojoKamokuDs = New ZaiHojoKamokuData(),
                .ZaiKanjoKamokuDs = CType(New ZaiKanjoKamokuDac().SelectInfo("0001", 1), ZaiKanjoKamokuData)}
            ' 普通預金 (131, seeded without sub-accounts) set on the 預貯金 statement
            Dim settei = input.ZaiFukaInfoKamokuSetteiDs.M_ZaiFukaInfoKamokuSettei.NewM_ZaiFukaInfoKamokuSetteiRow()
            ' KamokuNaibuID 2 picks an account from the loaded master. JimushoID, NaibuID,
            ' ChohyoKbn and ChohyoID repeat the values of the context and the input.
            settei.JimushoID = "0001" : settei.NaibuID = 1 : settei.ChohyoKbn = "1" : settei.ChohyoID = 1 : settei.KamokuNaibuID = 2
            input.ZaiFukaInfoKamokuSetteiDs.M_ZaiFukaInfoKamokuSettei.AddM_ZaiFukaInfoKamokuSetteiRow(settei)

            Dim result = New ZaiMsKakuchoHojoXlsOutputCreateLogic().CreateReportData(context, input)

            Assert.True(result.OutputDataFlg)
            ' Each output row becomes code|name and the rows are joined with |, so the expected
            ' string also fixes the count. It must be a single row with KamokuCode 【131 and
            ' HojoName 普通預金; a second row would add more parts.
            Assert.Equal("【131|普通預金", String.Join("|", result.ZaiKakuchoOutputDs.C_ZaiKakuchoHojoKamokuOutput.Rows.Cast(Of CZaiKakuchoHojoKamokuOutputData.C_ZaiKakuchoHojoKamokuOutputRow)().Select(Function(r) r.KamokuCode & "|" & r.HojoName)))
        End Sub

    End Class

End Namespace
