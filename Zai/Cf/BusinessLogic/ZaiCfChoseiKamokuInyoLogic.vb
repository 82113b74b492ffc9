' Reads and rewrites the InyoSettei entries attached to one ChoseiKamoku row, identified by
' ChoseiInputKbn and ChoseiKamokuNaibuID, and reads the KbnName master.
' GetCfChoseiKamokuShosaiSettei loads those entries as CZaiCfChoseiKamokuInyoKomokuData,
' DeleteInsertCfChosei writes an edited copy back, and GetMaxRenban returns the highest serial
' number stored for the key. Each method creates its own DAC, and no connection or transaction is
' opened in this class.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 調整科目インデックス処理ロジッククラス
''' </summary>
''' <remarks>調整科目インデックス処理を行う
''' <para>作成情報：2015/07/15
''' </para></remarks>
<ClassVersionAttribute("1.2.1")> _
Public Class ZaiCfChoseiKamokuInyoLogic
  Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "調整科目引当 詳細設定 データの取得"
  ''' <summary>
  ''' 調整科目引当 詳細設定 データの取得
  ''' </summary>
  ''' <param name="userContext">ログインユーザー情報</param>
  ''' <param name="choseiInputKbn">一覧リストにて選択された、調整科目. 調整入力区分</param>
  ''' <param name="choseiKamokuNaibuID">一覧リストにて選択された、調整科目. 調整科目内部ID</param>
  ''' <remarks>
  ''' <para>作成情報：2013/09/06
  ''' </para></remarks>
  Public Function GetCfChoseiKamokuShosaiSettei(ByVal userContext As UserContextData _
                                                , ByVal choseiInputKbn As String _
                                                , ByVal choseiKamokuNaibuID As Integer) As CZaiCfChoseiKamokuInyoKomokuData
    Const W_METHOD_NAME As String = "GetCfChoseiKamokuShosaiSettei"

    Dim W_Dac As New ZaiCfCfChoseiKamokuInyoSetteiDac
    Dim W_data As CZaiCfChoseiKamokuInyoKomokuData = _
      W_Dac.SelectCfChoseiKamokuInyoKomoku(userContext, choseiInputKbn, choseiKamokuNaibuID)

    Return W_data

  End Function

#End Region

#Region "勘定区分名称マスタ情報取得"
  ''' <summary>
  ''' 勘定区分名称マスタ情報取得
  ''' </summary>
  ''' <param name="userContext">ログインユーザー情報</param>
  ''' <remarks>
  ''' <para>作成情報：2012/08/06
  ''' </para></remarks>
  Public Function GetkbnNameInfo(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
    Const W_METHOD_NAME As String = "GetkbnNameInfo"

    Dim W_Dac As New ZaiKbnNameInfoDac
    ' Both JimushoID and Komonsaki.NaibuID are passed here.
    Dim W_data As ZaiKbnNameInfoData = _
      W_Dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

    Return W_data

  End Function
#End Region

#Region "調整科目 引当を行う内容 の登録"
  ''' <summary>
  ''' 調整科目 引当を行う内容 の登録
  ''' </summary>
  ''' <param name="usercontext"></param>
  ''' <param name="choseiInputKbn">主キー：調整科目.調整入力区分</param>
  ''' <param name="choseiKamokuNaibuID">主キー：調整科目.調整科目内部ID</param>
  ''' <param name="inyoKomokuData">内容</param>
  ''' <remarks>
  ''' <para>作成情報：2015/07/15 引当勘定科目対応
  ''' </para></remarks>
  Public Sub DeleteInsertCfChosei(ByVal usercontext As UserContextData, ByVal choseiInputKbn As String _
                                  , ByVal choseiKamokuNaibuID As Integer, ByVal inyoKomokuData As CZaiCfChoseiKamokuInyoKomokuData)

    Dim W_Dac As New ZaiCfCfChoseiKamokuInyoSetteiDac

    ' The three calls run in this order, and each receives the full dataset and the same key pair.
    ' No connection or transaction is passed from here, so this method does not itself group them
    ' into one unit.
    W_Dac.DeleteInfoInyo(usercontext, choseiInputKbn, choseiKamokuNaibuID, inyoKomokuData)
    W_Dac.InsertInfoInyo(usercontext, choseiInputKbn, choseiKamokuNaibuID, inyoKomokuData)
    W_Dac.UpdateInfoInyo(usercontext, choseiInputKbn, choseiKamokuNaibuID, inyoKomokuData)

  End Sub

#End Region

#Region "調整科目 引当を行う内容 の最大連番の取得"
  ''' <summary>
  ''' 調整科目 引当を行う内容 の最大連番の取得
  ''' </summary>
  ''' <param name="usercontext"></param>
  ''' <param name="choseiInputKbn">主キー：調整科目.調整入力区分</param>
  ''' <param name="choseiKamokuNaibuID">主キー：調整科目.調整科目内部ID</param>
  ''' <remarks>
  ''' <para>作成情報：2016/03/14 引当勘定科目対応
  ''' </para></remarks>
  Public Function GetMaxRenban(ByVal usercontext As UserContextData, ByVal choseiInputKbn As String _
                               , ByVal choseiKamokuNaibuID As Integer) As Integer
    Const W_METHOD_NAME As String = "GetMaxRenban"

    Dim W_Dac As New ZaiCfCfChoseiKamokuInyoSetteiDac

    Dim W_ret As Integer

    ' The office, client and ChoseiKamoku key are passed as separate values. The DAC's integer is
    ' returned unchanged.
    W_ret = W_Dac.SelectInfoMaxRenban(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, choseiInputKbn, choseiKamokuNaibuID)

    Return W_ret
  End Function
#End Region

End Class
