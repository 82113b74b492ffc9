Partial Class frmZaiShKentoInput
	Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

	Friend WithEvents JalnorexLabel5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLabel6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLabel7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLabel8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLabel9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents JalnorexLabel10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents txtKamikiKyuyoShiharaiGaku4 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtKamikiKyuyoShiharaiGaku3 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtKamikiKyuyoShiharaiGaku2 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtKamikiKyuyoShiharaiGaku1 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents lblKamikiJunUriage As Framework.UI.JalnorexLabel
	Friend WithEvents lblKamikiKyuyoShiharaiGaku As Framework.UI.JalnorexLabel
	Friend WithEvents txtKamikiKazeiUriage4 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtKamikiKazeiUriage3 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtKamikiKazeiUriage2 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtKamikiKazeiUriage1 As Framework.UI.JalnorexNumericEditor
	Friend WithEvents shtHonnendoInfo As Framework.UI.JalnorexSheet
	Friend WithEvents chkDai6shu4 As Framework.UI.JalnorexCheckEditor
	Friend WithEvents chkDai6shu3 As Framework.UI.JalnorexCheckEditor
	Friend WithEvents chkDai6shu2 As Framework.UI.JalnorexCheckEditor
	Friend WithEvents chkDai6shu1 As Framework.UI.JalnorexCheckEditor
	Friend WithEvents pnlHanteiInfo As Framework.UI.JalnorexPanel
End Class
