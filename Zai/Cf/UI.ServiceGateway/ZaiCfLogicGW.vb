' Each class here inherits ServiceGatewayBase and exposes typed methods for one area of CF
' processing. Every method works the same way: it passes the user context, a fixed operation-name
' string and its own parameters, in declaration order, to the inherited Invoke. Functions then
' cast the returned object to their declared type, and Subs discard it. No class declares fields,
' so this file shares no state between calls or classes and enforces no call order. Several
' operation names repeat across classes, such as "CreateReportData", "GetKeisanKiKan" and
' "DeleteInsertCfChosei", so the string alone does not tell those operations apart; anything that
' does must come from the gateway instance on which Invoke runs.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway


#Region "計算ロジック"
''' <summary>
''' Declares no fields of its own, so GetCFData and CheckCFChosei are single independent forwarding
''' calls that take only the user context.
''' </summary>
Public Class ZaiCfCalcLogicGW
    Inherits ServiceGatewayBase

    Public Function GetCFData( _
        ByVal userContext As UserContextData _
    ) As Integer
        ' CType to Integer unboxes a boxed Integer and also converts other convertible replies, so
        ' a boxed Long 7 or the string "7" both become 7. A Nothing reply becomes 0, so an empty
        ' reply cannot be told apart from a returned 0.
        Return CType(Invoke(userContext, "GetCFData"), Integer)

    End Function


    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' CF調整項目が登録されているかチェック
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' CF調整項目が登録されている場合　True
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Function CheckCFChosei( _
         ByVal userContext As UserContextData _
     ) As Boolean
        ' CType to Boolean turns a Nothing reply into False, so an empty reply reads the same as
        ' "not registered". A string reply such as "True" is converted, not rejected.
        Return CType(Invoke(userContext, "CheckCFChosei"), Boolean)
    End Function

End Class
#End Region

#Region "CF調整項目"
''' <summary>
''' Combines two reads, the calculation period and the adjustment-item print settings, with one
''' write of adjustment-item data. Each is a separate Invoke call, and the class keeps nothing
''' between them.
''' </summary>
Public Class ZaiCfChoseiInputLogicGW
    Inherits ServiceGatewayBase

    Public Function GetKeisanKiKan(ByVal userContext As UserContextData) As Zai.Fw.Data.ZaiBasicInfoData
        ' DirectCast requires the reply to be a ZaiBasicInfoData or a type derived from it; any
        ' other type throws InvalidCastException, and Nothing comes back as Nothing.
        ' ZaiCfKeisanKikanSetteiLogicGW.GetKeisanKiKan sends the same operation name and casts to
        ' the same type.
        Return DirectCast(Invoke(userContext, "GetKeisanKiKan"), Zai.Fw.Data.ZaiBasicInfoData)

    End Function

    ''' <summary>
    ''' CF調整項目20データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <remarks></remarks>
    Public Function GetChoseiKamokuInyo(ByVal userContext As Framework.Data.UserContextData) As Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData
        ' Returns the same type as GetDataChoseiKamokuInyoSettei and GetChoseiKamokuInyoSetteiData
        ' in other classes here, but under a different operation name.
        Return DirectCast(Invoke(userContext, "GetChoseiKamokuInyo"), Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData)
    End Function

    ''' <summary>
    ''' CF調整項目にセットする
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <param name="choseiKamokuData">CF調整項目データ</param>
    ''' <remarks></remarks>
    Public Sub SetCfChoseiKamoku(ByVal userContext As Framework.Data.UserContextData, ByVal choseiKamokuData As Zai.Fw.Data.ZaiCFChoseiKamokuData)
        ' The data object is the only argument after the context. The Invoke result is discarded,
        ' so the caller gets no status value from this method.
        Invoke(userContext, "SetCfChoseiKamoku", choseiKamokuData)
    End Sub
End Class
#End Region


#Region "CF調整項目入力"
''' <summary>
''' Pairs one write, SetData, with independent reads of adjustment-item, CF account, CF sub-account,
''' total-account, print-setting and name data. No read depends on another within this class.
''' </summary>
Public Class ZaiCfChoseiKamokuInputLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' CF調整項目データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal choseiKamokuData As Zai.Fw.Data.ZaiCFChoseiKamokuData)
        ' Sends the same ZaiCFChoseiKamokuData type as SetCfChoseiKamoku in
        ' ZaiCfChoseiInputLogicGW, but under the operation name "SetData". The Invoke result is
        ' discarded.
        Invoke(userContext, "SetData", choseiKamokuData)
    End Sub

    ''' <summary>
    ''' CF調整項目データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <remarks></remarks>
    Public Function GetDataChoseiKamoku(ByVal userContext As Framework.Data.UserContextData) As Zai.Fw.Data.ZaiCFChoseiKamokuData
        ' CType to a class type acts as a reference cast unless a user-defined conversion exists.
        ' A reply of the wrong runtime type therefore throws InvalidCastException, and a Nothing
        ' reply reaches the caller as Nothing.
        Return CType(Invoke(userContext, "GetDataChoseiKamoku"), Zai.Fw.Data.ZaiCFChoseiKamokuData)
    End Function

    ''' <summary>
    ''' CF科目データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <remarks></remarks>
    Public Function GetDataCFKanjoKamoku(ByVal userContext As Framework.Data.UserContextData) As Zai.Fw.Data.ZaiCFKanjoKamokuData

        ' Cast the same way as GetDataChoseiKamoku, so callers must handle a Nothing result.
        Return CType(Invoke(userContext, "GetDataCFKanjoKamoku"), Zai.Fw.Data.ZaiCFKanjoKamokuData)

    End Function

    ''' <summary>
    ''' CF補助科目データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <remarks></remarks>
    Public Function GetDataCFHojoKamoku(ByVal userContext As Framework.Data.UserContextData) As Zai.Fw.Data.ZaiCFHojoKamokuData

        Return CType(Invoke(userContext, "GetDataCFHojoKamoku"), Zai.Fw.Data.ZaiCFHojoKamokuData)

    End Function

    ''' <summary>
    ''' 合計科目データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <remarks></remarks>
    Public Function GetDataGokeiKamoku(ByVal userContext As Framework.Data.UserContextData) As Zai.Fw.Data.ZaiGokeiKamokuData

        Return CType(Invoke(userContext, "GetDataGokeiKamoku"), Zai.Fw.Data.ZaiGokeiKamokuData)

    End Function

    ''' <summary>
    ''' 勘定科目印字設定テーブルデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <returns>勘定科目印字設定データ</returns>
    ''' <remarks></remarks>
    Public Function GetDataKamokuInyoSettei( _
            ByVal userContext As Framework.Data.UserContextData _
        ) As Zai.Fw.Data.ZaiCFKamokuInyoSetteiData

        ' ZaiCFKamokuInyoSetteiData is also what ZaiCfKamokuInputLogicGW.GetCFKamokuInyoSettei
        ' returns, under a different operation name.
        Return CType(Invoke(userContext, "GetDataKamokuInyoSettei"), _
                Zai.Fw.Data.ZaiCFKamokuInyoSetteiData)

    End Function

    ''' <summary>
    ''' CF調整項目印字設定テーブルデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <returns>CF調整項目印字設定データ</returns>
    ''' <remarks></remarks>
    Public Function GetDataChoseiKamokuInyoSettei( _
            ByVal userContext As Framework.Data.UserContextData _
        ) As Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData

        Return CType(Invoke(userContext, "GetDataChoseiKamokuInyoSettei"), _
                Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData)

    End Function
    ''' <summary>
    ''' CF調整項目区分名称を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData(ユーザコンテクストデータ)</param>
    ''' <returns>CFChoseiInputKbnNameData</returns>
    ''' <remarks></remarks>
    Public Function GetDataChoseiInputKbnNameData( _
        ByVal userContext As UserContextData _
    ) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFChoseiInputKbnNameData

        Return DirectCast(Invoke(userContext, "GetDataChoseiInputKbnNameData"), _
            Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFChoseiInputKbnNameData)

    End Function

    ''' <summary>
    ''' 区分名称情報を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData(ユーザコンテクストデータ)</param>
    ''' <returns>区分名称のデータテーブル</returns>
    ''' <remarks></remarks>
    Public Function GetkbnNameInfo( _
        ByVal userContext As UserContextData _
    ) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData

        ' The operation name is sent as "GetkbnNameInfo" with a lowercase k, while
        ' ZaiCfChoseiKamokuShukeiCheckLogicGW and ZaiCfKamokuInputLogicGW send "GetKbnNameInfo".
        ' The string reaches Invoke exactly as written, so a case-sensitive lookup sees two
        ' different names.
        Return DirectCast(Invoke(userContext, "GetkbnNameInfo"), _
             Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData)

    End Function
End Class
#End Region

#Region "CF調整項目印字設定"
''' <summary>
''' Works on one adjustment item at a time, keyed by choseiInputKbn and choseiKamokuNaibuID.
''' GetCfChoseiKamokuShosaiSettei, DeleteInsertCfChosei and GetMaxRenban all take that key in the
''' same order.
''' </summary>
Public Class ZaiCfChoseiKamokuInyoLogicGW
    Inherits ServiceGatewayBase

    Public Function GetCfChoseiKamokuShosaiSettei( _
        ByVal userContext As UserContextData, _
        ByVal choseiInputKbn As String, _
        ByVal choseiKamokuNaibuID As Integer _
    ) As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData

        ' The key goes after the context as choseiInputKbn, then choseiKamokuNaibuID. Reordering
        ' them here would change what the operation receives in each position.
        Return DirectCast(Invoke(userContext, "GetCfChoseiKamokuShosaiSettei", choseiInputKbn, choseiKamokuNaibuID), _
            Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData)

    End Function

    ''' <summary>
    ''' 区分名称情報を取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetkbnNameInfo( _
        ByVal userContext As UserContextData _
    ) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData

        Return DirectCast(Invoke(userContext, "GetkbnNameInfo"), _
             Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData)

    End Function

    ''' <summary>
    ''' Sends the key and the whole print-item data object in a single Invoke call and returns
    ''' nothing to the caller.
    ''' </summary>
    Public Sub DeleteInsertCfChosei( _
           ByVal userContext As Framework.Data.UserContextData, _
           ByVal choseiInputKbn As String, _
           ByVal choseiKamokuNaibuID As Integer, _
           ByVal inyoKomokuData As Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData)

        Invoke(userContext, "DeleteInsertCfChosei", choseiInputKbn, choseiKamokuNaibuID, inyoKomokuData)

    End Sub

    Public Function GetMaxRenban( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal choseiInputKbn As String, _
        ByVal choseiKamokuNaibuID As Integer _
      ) As Integer
        ' A Nothing reply becomes 0 through CType, so an empty reply and a returned 0 look the
        ' same to the caller.
        Return CType(Invoke(userContext, "GetMaxRenban", choseiInputKbn, choseiKamokuNaibuID), Integer)
    End Function
End Class
#End Region

#Region "CF調整項目出力"
''' <summary>
''' ChoseiKamokuCalc returns the same type that GetShukeiCheckKomokuZandaka takes as its first data
''' argument and returns, so one result can be passed into the other. Nothing in this class enforces
''' that order.
''' </summary>
Public Class ZaiCfChoseiKamokuLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' CF調整項目計算
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <remarks></remarks>
    Public Function ChoseiKamokuCalc( _
        ByVal userContext As Framework.Data.UserContextData) _
      As Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInfoData

        Return DirectCast(Invoke(userContext, "ChoseiKamokuCalc"), _
                          Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInfoData)
    End Function

    ''' <summary> 集計チェックの残高を取得する </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <returns>集計チェック項目情報</returns>
    ''' <remarks></remarks>
    Public Function GetShukeiCheckKomokuZandaka( _
         ByVal userContext As Framework.Data.UserContextData, _
         ByVal zaiCfChoseiKamokuInfoData As Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInfoData, _
         ByVal zaiCFChoseiKamokuInyoSetteiData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData _
     ) As Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInfoData
        ' The arguments follow the context as info data, then print settings. The reply must be a
        ' CZaiCfChoseiKamokuInfoData or a derived type, or DirectCast throws.
        Return DirectCast(Invoke(userContext, "GetShukeiCheckKomokuZandaka", zaiCfChoseiKamokuInfoData, zaiCFChoseiKamokuInyoSetteiData), _
                          Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInfoData)
    End Function

End Class

#End Region


#Region "CF調整項目集計チェック"
''' <summary>
''' Mirrors ZaiCfChoseiKamokuInyoLogicGW: a read and a write keyed by choseiInputKbn and
''' choseiKamokuNaibuID. The difference is that it uses
''' CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData in place of the print-item type.
''' </summary>
Public Class ZaiCfChoseiKamokuShukeiCheckLogicGW
    Inherits ServiceGatewayBase

    Public Function GetChoseiKamokuInyoSettei( _
        ByVal userContext As UserContextData, _
        ByVal choseiInputKbn As String, _
        ByVal choseiKamokuNaibuID As Integer _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData

        Return DirectCast(Invoke(userContext, "GetChoseiKamokuInyoSettei", choseiInputKbn, choseiKamokuNaibuID), _
            Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData)

    End Function

    ''' <summary>
    ''' 調整項目印字設定(ヘッダー)を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData (ユーザコンテキストデータ)</param>
    ''' <returns>調整項目印字設定データ</returns>
    ''' <remarks></remarks>
    Public Function GetChoseiKamokuInyoSetteiData(ByVal userContext As UserContextData) As Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData

        ' Acts as a reference cast, so a Nothing reply passes through unchanged. It returns the
        ' same type as the other print-setting getters in this file.
        Return CType(Invoke(userContext, "GetChoseiKamokuInyoSetteiData"), Zai.Fw.Data.ZaiCFChoseiKamokuInyoSetteiData)

    End Function

    ''' <summary>
    ''' 区分名称の取得
    ''' </summary>
    ''' <param name="userContext">UserContextData (ユーザコンテキストデータ)</param>
    ''' <returns>区分名称情報</returns>
    ''' <remarks></remarks>
    Public Function GetKbnNameInfo( _
           ByVal userContext As UserContextData _
        ) As Zai.Fw.Data.ZaiKbnNameInfoData

        Return CType(Invoke(userContext, "GetKbnNameInfo"), _
            Zai.Fw.Data.ZaiKbnNameInfoData)

    End Function
    Public Sub DeleteInsertCfChosei( _
          ByVal userContext As Framework.Data.UserContextData, _
          ByVal choseiInputKbn As String, _
          ByVal choseiKamokuNaibuID As Integer, _
          ByVal shukeiCheck As Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData _
    )

        ' Both the operation string and the key arguments match DeleteInsertCfChosei in
        ' ZaiCfChoseiKamokuInyoLogicGW. Only the type of the third argument differs.
        Invoke(userContext, "DeleteInsertCfChosei", choseiInputKbn, choseiKamokuNaibuID, shukeiCheck)

    End Sub
End Class
#End Region


#Region "CF調整項目出力"
''' <summary>
''' A single report-building call that needs nothing beyond the user context.
''' </summary>
Public Class ZaiCfChoseiKamokuOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfChoseiKamokuOutputResultData

        Return DirectCast(Invoke(userContext, "CreateReportData"), Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfChoseiKamokuOutputResultData)

    End Function

End Class
#End Region

#Region "CF期間情報のロジック"
''' <summary>
''' Groups reading the calculation period, clearing amounts and updating the period setting. Each is
''' one forwarding call, and the class enforces no order among them.
''' </summary>
Public Class ZaiCfKeisanKikanSetteiLogicGW
    Inherits ServiceGatewayBase

    Public Function GetKeisanKiKan(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
        Return DirectCast(Invoke(userContext, "GetKeisanKiKan"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData)

    End Function

    ''' <summary>
    ''' CF調整項目金額クリアを行う。
    ''' </summary>
    ''' <param name="userContext">ＵＳＥＲ情報</param>
    ''' <returns></returns>
    Public Function ClearChoseiKamokuKingaku( _
        ByVal userContext As UserContextData _
    ) As Integer
        ' An Integer reply passes through unchanged. Nothing becomes 0, and another convertible
        ' type is converted by CType rather than rejected.
        Return CType(Invoke(userContext, "ClearChoseiKamokuKingaku"), _
          Integer)
    End Function


    Public Function UpdateJikkoKikanSettei( _
        ByVal userContext As UserContextData, _
        ByVal keisanKikanKbn As String, _
        ByVal shihanKiKbn As String, _
        ByVal keisanTsukiFrom As Integer, _
        ByVal keisanTsukiTo As Integer _
    ) As Integer
        ' The four values go in the order keisanKikanKbn, shihanKiKbn, keisanTsukiFrom,
        ' keisanTsukiTo. The two month values are not compared or range-checked here, so a From
        ' larger than To reaches Invoke as given.
        Return CType( _
            Invoke(userContext, "UpdateJikkoKikanSettei", _
                keisanKikanKbn, shihanKiKbn, _
                keisanTsukiFrom, keisanTsukiTo), _
            Integer _
        )
    End Function
End Class
#End Region

#Region "CFデータの作成(CF計算処理)"
''' <summary>
''' Both Subs discard the Invoke result, so neither reports an outcome value to its caller.
''' </summary>
Public Class ZaiCfZaimuInyoLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 財務データの作成：財務計算処理の呼び出し
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <param name="fromTsukisu">月数FROM</param>
    ''' <param name="toTsukisu">月数TO</param>
    ''' <remarks></remarks>
    Public Sub ZaiDataInyo( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal fromTsukisu As Integer, _
        ByVal toTsukisu As Integer)

        ' The range values are passed unchecked and in this order, so a call with 1 and 12 sends 1
        ' and then 12 after the context.
        Invoke(userContext, "ZaiDataInyo", fromTsukisu, toTsukisu)

    End Sub

    ''' <summary>
    ''' CFデータの作成：CFテーブルの作成
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクストデータ</param>
    ''' <remarks></remarks>
    Public Sub CreateCfTable( _
        ByVal userContext As Framework.Data.UserContextData)

        ' Needs no data beyond the user context.
        Invoke(userContext, "CreateCfTable")

    End Sub
End Class
#End Region

#Region "CF科目印字設定"
''' <summary>
''' The setters take the same types that the getters return, ZaiCFKamokuData and
''' CZaiCfKamokuInyoSetteiInfoData, so data read through this class can be changed and sent back
''' through it.
''' </summary>
Public Class ZaiCfKamokuInputLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 印字設定データを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCFKamokuInyoSetteiInfo( _
        ByVal userContext As Framework.Data.UserContextData _
        ) As Zai.Cf.Data.CZaiCfKamokuInyoSetteiInfoData

        Return DirectCast(Invoke(userContext, "GetCFKamokuInyoSetteiInfo"), _
        Zai.Cf.Data.CZaiCfKamokuInyoSetteiInfoData)

    End Function

    ''' <summary>
    ''' CF科目データを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCFKamoku( _
        ByVal userContext As Framework.Data.UserContextData) _
        As Zai.Fw.Data.ZaiCFKamokuData

        Return DirectCast( _
                Invoke(userContext, "GetCFKamoku"), _
                Zai.Fw.Data.ZaiCFKamokuData _
        )

    End Function

    ''' <summary>
    ''' 区分名称情報を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKbnNameInfo( _
        ByVal userContext As Framework.Data.UserContextData) _
        As Zai.Fw.Data.ZaiKbnNameInfoData

        Return DirectCast( _
                Invoke(userContext, "GetKbnNameInfo"), _
                Zai.Fw.Data.ZaiKbnNameInfoData _
        )

    End Function

    ''' <summary>
    ''' CF科目データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <remarks></remarks>
    Public Sub SetCfKamokuData( _
    ByVal userContext As Framework.Data.UserContextData, _
    ByVal cfKamokuData As Zai.Fw.Data.ZaiCFKamokuData _
)

        ' Sends the same ZaiCFKamokuData type that GetCFKamoku returns. The Invoke result is
        ' discarded.
        Invoke(userContext, "SetCfKamokuData", cfKamokuData)

    End Sub

    ''' <summary>
    ''' CF科目印字設定データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="cfKamokuInyoSetteiData">印字設定データ</param>
    ''' <remarks></remarks>
    Public Sub SetCfKamokuInyoSetteiData( _
        ByVal userContext As Framework.Data.UserContextData, _
       ByVal cfKamokuInyoSetteiData _
            As Zai.Cf.Data.CZaiCfKamokuInyoSetteiInfoData _
   )
        Invoke(userContext, "SetCfKamokuInyoSetteiData", cfKamokuInyoSetteiData)
    End Sub

    Public Function GetCFKamokuInyoSettei(ByVal userContext As UserContextData) As Zai.Fw.Data.ZaiCFKamokuInyoSetteiData
        ' Returns ZaiCFKamokuInyoSetteiData, which is a different type from the
        ' CZaiCfKamokuInyoSetteiInfoData returned by GetCFKamokuInyoSetteiInfo.
        Return CType(Invoke(userContext, "GetCFKamokuInyoSettei"), Zai.Fw.Data.ZaiCFKamokuInyoSetteiData)
    End Function

    ''' <summary>
    ''' 子科目を含む残高を９９９にいくつ設定されているか取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>子科目を含む残高を９９９にいくつ設定されているか</returns>
    ''' <remarks></remarks>
    Public Function GetZandakaCountByCFKamokuNaibuID( _
       ByVal userContext As Framework.Data.UserContextData, ByVal cfKamokuNaibuID As Integer) As Int32

        ' DirectCast to Integer accepts only a boxed Integer. A reply boxed as another numeric
        ' type, such as Long, throws InvalidCastException, unlike the CType-to-Integer calls
        ' elsewhere in this file. Int32 and Integer are the same type.
        Return DirectCast(Invoke(userContext, "GetZandakaCountByCFKamokuNaibuID", cfKamokuNaibuID), Integer)

    End Function

End Class
#End Region

#Region "C/F調整項目出力延伸処理"
''' <summary>
''' Same shape as ZaiCfChoseiKamokuOutputCreateLogicGW, but it returns ZaiCfKamokuOutputResultData.
''' </summary>
Public Class ZaiCfKamokuOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfKamokuOutputResultData

        Return DirectCast(Invoke(userContext, "CreateReportData"), Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfKamokuOutputResultData)

    End Function
End Class
#End Region

#Region "50_ZaiCfBunsekiHyoXlsOutput"
''' <summary>
''' キャッシュフロー分析表の出力(Excel)用のGWクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiCfBunsekiHyoXlsOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' キャッシュフロー分析表の作成処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData( _
        ByVal userContext As UserContextData _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfBunsekiHyoXlsOutputResultData

        ' Sends the same "CreateReportData" string as the other report gateways; only the cast
        ' target differs.
        Return DirectCast(Invoke(userContext, "CreateReportData"), Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfBunsekiHyoXlsOutputResultData)

    End Function

End Class
#End Region


#Region "CF計算書(財産性)出力延伸処理"
''' <summary>
''' This class and the report gateways after it take tanni and send it right after the context. It
''' passes through unchanged, with no validation here.
''' </summary>
Public Class ZaiCf3kiHikakuCFKeisanshoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData, _
        ByVal tanni As Integer _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCf3kiHikakuCFKeisanshoOutputResultData

        Return DirectCast(Invoke(userContext, "CreateReportData", tanni), _
            Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCf3kiHikakuCFKeisanshoOutputResultData)

    End Function

End Class
#End Region

#Region "CF計算書(損益)出力延伸処理"
Public Class ZaiCfKeisanshoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData, _
        ByVal tanni As Integer _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfKeisanshoOutputResultData

        ' tanni is the only argument after the context, and the reply must be a
        ' ZaiCfKeisanshoOutputResultData.
        Return DirectCast(Invoke(userContext, "CreateReportData", tanni), _
            Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfKeisanshoOutputResultData)

    End Function

End Class
#End Region


#Region "CF内訳表(財産性)出力延伸処理"
Public Class ZaiCfUchiwakehyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData, _
        ByVal tanni As Integer _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfUchiwakehyoOutputResultData

        ' Same pattern as the two classes above; only the result type differs.
        Return DirectCast(Invoke(userContext, "CreateReportData", tanni), _
            Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfUchiwakehyoOutputResultData)

    End Function

End Class
#End Region

#Region "CF調整項目確認表出力延伸処理"
Public Class ZaiCfChoseiKakuninHyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData, _
        ByVal tanni As Integer, _
        ByVal shutsuChohyo As Integer _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfChoseiKakuninHyoOutputResultData

        ' tanni goes first and shutsuChohyo second. Both are Integer, so swapping them at a call
        ' site still compiles and would send the values in the wrong positions.
        Return DirectCast(Invoke(userContext, "CreateReportData", tanni, shutsuChohyo), _
            Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfChoseiKakuninHyoOutputResultData)

    End Function

End Class
#End Region

#Region "ZaiCfChoseiKakuninHyoZaiOutput"
Public Class ZaiCfChoseiKakuninHyoZaiOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData, _
        ByVal tanni As Integer _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfChoseiKakuninHyoZaiOutputResultData

        ' Takes only tanni, unlike ZaiCfChoseiKakuninHyoOutputCreateLogicGW, which also sends
        ' shutsuChohyo.
        Return DirectCast(Invoke(userContext, "CreateReportData", tanni), _
            Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfChoseiKakuninHyoZaiOutputResultData)

    End Function

End Class
#End Region

#Region "CF現金同等物の内容出力"
Public Class ZaiCfGenkinDotobutsuNaiyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData( _
        ByVal userContext As UserContextData, _
        ByVal tanni As Integer _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfGenkinDotobutsuNaiyoOutputResultData

        ' tanni is sent as the single extra argument, and DirectCast rejects any reply that is not
        ' a ZaiCfGenkinDotobutsuNaiyoOutputResultData.
        Return DirectCast(Invoke(userContext, "CreateReportData", tanni), _
            Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfGenkinDotobutsuNaiyoOutputResultData)

    End Function

End Class
#End Region

#Region "CF財務項目確認表出力"
''' <summary>
''' CF財務項目の確認表出力
''' </summary>
''' <remarks></remarks>
Public Class ZaiCfZaimuKamokuInyoKakuninHyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' CF財務項目の確認表出力
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData( _
        ByVal userContext As UserContextData _
    ) As Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfZaimuKamokuInyoKakuninHyoOutputResultData

        ' Unlike the report classes just above it, this call sends no tanni. The reply must be a
        ' ZaiCfZaimuKamokuInyoKakuninHyoOutputResultData or a derived type.
        Return DirectCast(Invoke(userContext, "CreateReportData"), Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCfZaimuKamokuInyoKakuninHyoOutputResultData)

    End Function

End Class
#End Region
