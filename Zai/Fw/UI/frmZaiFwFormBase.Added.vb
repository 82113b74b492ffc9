' Adds to the form base a protected holder for the journal-input base data that derived forms use,
' and two ShowMessage overloads that forward to UIUtil.ShowMessage. One returns a DialogResult;
' the checkbox variant returns a MessageInfoResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiFwFormBase

    ''' <summary>仕訳入力の基本データ(派生画面がデータホルダーから受け取ります)</summary>
    Protected m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder

    ''' <summary>メッセージID のメッセージを表示します(UIUtil.ShowMessage)</summary>
    Protected Function ShowMessage(ByVal userContext As UserContextData, ByVal messageID As String, ByVal ParamArray args() As Object) As DialogResult
        ' The ParamArray values are passed on to UIUtil as a single array.
        Return UIUtil.ShowMessage(userContext, messageID, args)
    End Function

    ''' <summary>メッセージID のメッセージを「今後表示しない」のチェック付きで表示します(UIUtil.ShowMessage)</summary>
    Protected Function ShowMessage(ByVal userContext As UserContextData, ByVal messageID As String, ByVal parameters As Object(), ByVal showCheckBox As Boolean) As MessageInfoResultData
        Return UIUtil.ShowMessage(userContext, messageID, parameters, showCheckBox)
    End Function

End Class
