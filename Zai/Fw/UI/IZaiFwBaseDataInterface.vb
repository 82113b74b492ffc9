' Requires implementers to expose a read-write ZaiFwBaseInterfaceData property.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Interface IZaiFwBaseDataInterface
    Property IZaiFwBaseData() As ZaiFwBaseInterfaceData

End Interface
