' Declares two ErrorProvider fields on the frmZaiSwVerify form class, both Public and WithEvents;
' neither is created here, so each stays Nothing until some code assigns an instance, and only
' then can errors be set on it or its events handled.
#Region "Option"
Option Strict Off
Option Explicit On
#End Region

#Region "Imports"
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.CallControlIF
Imports Jalnorex.Ixvorio.Framework.Common


Imports GrapeCity.Win.ElTabelle

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ks.UI
Imports Jalnorex.Ixvorio.Zai.Hj.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data.DA
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Ixvorio.Zai.Fw.Report.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
#End Region

Partial Public Class frmZaiSwVerify
    Inherits frmZaiFwFormBase

#Region "メンバー変数"

    ''' <summary>
    ''' Public rather than Friend, so code in other assemblies can set or clear errors on it, as
    ''' with epdPreShohizeigaku.
    ''' </summary>
    Public WithEvents epdShohizeigaku As ErrorProvider

    ''' <summary>
    ''' A separate provider from epdShohizeigaku. Because it is WithEvents, assigning a new instance
    ''' to this field moves any Handles-clause handlers from the old instance to the new one.
    ''' </summary>
    Public WithEvents epdPreShohizeigaku As ErrorProvider

#End Region

End Class
