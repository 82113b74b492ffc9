Namespace Global.Jalnorex.Ixvorio.Zai.Fw

    ''' <summary>
    ''' Shared numeric constants of the Zai module that the screens read as Zai.Fw.ConstantsData
    ''' (083 frmZaiSwRenzokuSearchShiji.7.vb: the start value of its match counters).
    ''' </summary>
    Public NotInheritable Class ConstantsData

        Public Const ZERO As Integer = 0

        Private Sub New()
        End Sub

    End Class

End Namespace
