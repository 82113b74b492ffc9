Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports SharedImport = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.SharedImport

Namespace Data

    ''' <summary>
    ''' ZaiFwConst.StringConstBaseType (042 ZaiFwConst.vb): a code turns back into its declared
    ''' constant by exact text, and constants are equal by code within one type only.
    ''' </summary>
    Public Class StringConstTests

        <Fact>
        Public Sub CodeFindsItsConstantByExactText()
            Assert.Same(SharedImport.Payment.Seikyu_Overpayment, SharedImport.Payment.FromString("C27"))
            Assert.Same(SharedImport.Payment.Other, SharedImport.Payment.FromString(" "))
            Assert.Null(SharedImport.Payment.FromString("01"))
            Assert.Same(SharedImport.DataClass.Receivable, SharedImport.DataClass.FromString("100"))
        End Sub

        <Fact>
        Public Sub ConstantsAreEqualByCodeWithinOneType()
            Assert.True(SharedImport.ServiceType.FromString("001") = SharedImport.ServiceType.SmartStorage)
            Assert.False(SharedImport.ServiceType.SmartStorage.Equals(SharedImport.DataClass.Receipt))
            Assert.True(SharedImport.ServiceType.SmartStorage <> Nothing)
            Dim none As SharedImport.ServiceType = Nothing
            Assert.True(none = Nothing)
        End Sub

    End Class

End Namespace
