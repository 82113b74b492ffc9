' Supports input of adjustment amounts for the cash-flow statement. GetKeisanKiKan reads the
' calculation period settings and raises Pap05Exception when none exist. GetChoseiKamokuInyo
' returns the adjustment factor settings unchanged. SetCfChoseiKamoku writes each edited row's
' amount back through the data access layer.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient

<ClassVersion("1.2.0")> _
Public Class ZaiCfChoseiInputLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 計算期間情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>基本情報データセット</returns>
    ''' <remarks></remarks>
    Public Function GetKeisanKiKan(ByVal userContext As UserContextData) As ZaiBasicInfoData

        Dim dac As New ZaiCfBasicInfoDac

        ' 計算期間情報を取得
        Dim basicData As ZaiBasicInfoData = CType(dac.SelectInfoJikkoKikanSettei(userContext.JimushoID, _
            userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        ' An empty result raises an error instead of returning an empty dataset, so callers can
        ' rely on at least one row.
        If basicData.M_ZaiBasicInfo.Rows.Count > 0 Then
            ' 計算期間情報を返す
            Return basicData
        Else
            Throw New Pap05Exception("財務会計基本情報が取得できませんでした。")
        End If
    End Function

    ''' <summary>
    ''' 資金調整計算書　因数情報を取得する。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>因数情報を取得する</returns>
    ''' <remarks></remarks>
    Public Function GetChoseiKamokuInyo(ByVal userContext As UserContextData) As ZaiCFChoseiKamokuInyoSetteiData

        Dim cfChoseiKamokuInyoSetteiDac As New ZaiCfCfChoseiKamokuInyoSetteiDac
        Dim cfChoseiKamokuInyoSetteiData As ZaiCFChoseiKamokuInyoSetteiData = _
            CType(cfChoseiKamokuInyoSetteiDac.SelectInfoRenban(userContext.JimushoID, _
            userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFChoseiKamokuInyoSetteiData)

        Return cfChoseiKamokuInyoSetteiData

    End Function

    ''' <summary>
    ''' 資金調整確認書　調整科目情報を登録する。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param> 
    ''' <remarks></remarks>
    Public Sub SetCfChoseiKamoku(ByVal userContext As UserContextData, _
             ByVal choseiKamokuData As ZaiCFChoseiKamokuData)

        Dim choseiKamokuDAC As ZaiCfCfChoseiKamokuDac
        '資金調整計算書　調整科目情報　因数設定情報を取得する。
        '資金調整計算書　因数情報を、自画面のデータセットに設定する。
        For Each choseiKamokuRow As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow In choseiKamokuData.M_ZaiCFChoseiKamoku.Select()
            '　会計処理ロジックのデータアクセスを呼びだし、登録・更新を行う。
            choseiKamokuDAC = New ZaiCfCfChoseiKamokuDac
            choseiKamokuDAC.UpdateInfoChoseiInputKingaku(choseiKamokuRow.Kingaku, _
                userContext.JimushoID, userContext.Komonsaki.NaibuID, choseiKamokuRow.ChoseiInputKbn, choseiKamokuRow.ChoseiKamokuNaibuID, Nothing, Nothing, 0)
        Next
    End Sub

End Class
