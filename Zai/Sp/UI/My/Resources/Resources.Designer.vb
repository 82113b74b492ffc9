' The string resources the Sp forms read through My.Resources (written for this build).
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Jalnorex.Ixvorio.Zai.Sp.UI.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpHonshiten_NoCodeForUnusedKamoku() As String
            Get
                Return ResourceManager.GetString("frmZaiSpHonshiten_NoCodeForUnusedKamoku")
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpHonshiten_UnConvert() As String
            Get
                Return ResourceManager.GetString("frmZaiSpHonshiten_UnConvert")
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpIkkatsuChikanList_IllegalShiwake() As String
            Get
                Return ResourceManager.GetString("frmZaiSpIkkatsuChikanList_IllegalShiwake")
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpIkkatsuChikan_OutsideShiwake() As String
            Get
                Return ResourceManager.GetString("frmZaiSpIkkatsuChikan_OutsideShiwake")
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpShiwakeDataChushutsu_NotEnoughItems() As String
            Get
                Return ResourceManager.GetString("frmZaiSpShiwakeDataChushutsu_NotEnoughItems")
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpShiwakeErase_ShiwakeErase() As String
            Get
                Return ResourceManager.GetString("frmZaiSpShiwakeErase_ShiwakeErase")
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpTekiyoInyoInfo_UseKeikasochiKimatsu() As String
            Get
                Return ResourceManager.GetString("frmZaiSpTekiyoInyoInfo_UseKeikasochiKimatsu")
            End Get
        End Property

        Friend ReadOnly Property frmZaiSpTekiyoInyoInfo_UseKeikasochiOutSide() As String
            Get
                Return ResourceManager.GetString("frmZaiSpTekiyoInyoInfo_UseKeikasochiOutSide")
            End Get
        End Property

    End Module

End Namespace
