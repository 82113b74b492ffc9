' The finance department master DAC of the shared Common2 module (which this project does not
' ship), as the year-end transfer calls it: InsertInfoFw2BumonInfo copies the finance
' departments into the common department master. The Zai.Fw2 DAC already holds that insert.
Namespace Global.Jalnorex.Ixvorio.Common2.DataAccess

    Public Class CmmZaiKomonsakiBumonInfoDac
        Inherits Jalnorex.Ixvorio.Zai.Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac

    End Class

End Namespace
