Imports System.Reflection
Imports System.Threading
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway

''' <summary>
''' The mapping job of the fintech menu (068 frmZaiFtSharedMappingJiKamoku, here mnuFtBillOneFileMapping):
''' the account typed into the default row (Renban 0) of the mapping sheet is what the screen stores for
''' the service, and what the import then reads back. Opened by the menu button on the shared UI thread;
''' the account goes in through the sheet's own edit (code typed, edit ended), the store is the screen's
''' own check and save (what its closing question's Yes runs); the stored mapping is read back through
''' the gateway and removed at the end.
''' </summary>
<Collection("Database")>
Public Class M1FtMappingJobTests

    <Fact>
    Public Sub TheAccountTypedIntoTheDefaultRowIsStoredForTheService()
        Dim serviceType As String = ZaiFwConst.SharedImport.ServiceType.BillOne.Value
        Dim stored As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow() = Nothing
        Dim valid As Object = Nothing
        Dim errors As New List(Of String)()
        UiThread.Run(Sub()
                         Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                         AddHandler Application.ThreadException, onError
                         Dim menu As frmZaiFwMenu = Program.CreateMenu()
                         Dim opened As Form = Nothing
                         Try
                             menu.Show()
                             Application.DoEvents()
                             Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                             menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuFtBillOneFileMapping"}, EventArgs.Empty)
                             Application.DoEvents()
                             opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiFtSharedMappingJiKamoku")

                             ' 現金 (code 111) typed into the account cell of the default row
                             Dim sheet As GrapeCity.Win.ElTabelle.MultiRowSheet = DirectCast(opened.Controls.Find("dgdMapping", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                             Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                             sheet.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                             sheet.ActiveCellKey = "KamokuCode"
                             sheet.EditState = True
                             view.EditingControl.Text = "111"
                             sheet.EditState = False
                             Application.DoEvents()

                             valid = Invoke(opened, "IsValid")
                             If CBool(valid) Then Invoke(opened, "DataSave")
                             stored = New ZaiFtSharedImportBusinessLogicGW().GetSharedImportMappingData(menu.UserContext, serviceType).MappingData.M_ZaiSharedImportMapping.ToArray()
                         Finally
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                             Application.DoEvents()
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                             Call New ZaiFtSharedImportBusinessLogicGW().SetSharedMappingData(menu.UserContext, New ZaiSharedImportMappingData(), serviceType)
                             menu.Close()
                             Application.DoEvents()
                             If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                             RemoveHandler Application.ThreadException, onError
                         End Try
                     End Sub)
        Assert.Empty(errors)
        Assert.True(CBool(valid), "the screen refused the default row with the account 111")
        Dim row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Assert.Single(stored)
        Assert.Equal(0, row.Renban)
        Assert.Equal(ZaiFwConst.SharedImport.DataClass.Invoice.Value, row.DataClass)
        Assert.Equal(1, row.KamokuNaibuID)
    End Sub

    ''' <summary>A check or save of the screen (Friend members, run as its closing question's Yes runs them).</summary>
    Private Shared Function Invoke(f As Form, name As String) As Object
        Return f.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, Nothing)
    End Function

End Class
