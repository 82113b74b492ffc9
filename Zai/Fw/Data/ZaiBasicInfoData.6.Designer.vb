Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihankiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShihankiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShihankiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShihankiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ShihankiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShihankiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShihankiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeisanKikanFrom() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KeisanKikanFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KeisanKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeisanKikanFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.KeisanKikanFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KeisanKikanFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KeisanKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeisanKikanTo() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KeisanKikanToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KeisanKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeisanKikanTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.KeisanKikanToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KeisanKikanTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KeisanKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanTsukiShiteiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KessanTsukiShiteiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KessanTsukiShiteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanTsukiShiteiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.KessanTsukiShiteiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KessanTsukiShiteiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KessanTsukiShiteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromCFJigyoNendo() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.FromCFJigyoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.FromCFJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromCFJigyoNendo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.FromCFJigyoNendoColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'FromCFJigyoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.FromCFJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToCFJigyoNendo() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ToCFJigyoNendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ToCFJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToCFJigyoNendo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.ToCFJigyoNendoColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ToCFJigyoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ToCFJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKeisanKikanFrom() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKeisanKikanFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZenkiKeisanKikanFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKeisanKikanTo() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKeisanKikanTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZenkiKeisanKikanTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenkiKeisanKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiKeisanKikanFrom() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiKeisanKikanFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZenzenkiKeisanKikanFrom' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenzenkiKeisanKikanTo() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenzenkiKeisanKikanTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZenzenkiKeisanKikanTo' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZenzenkiKeisanKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCFKamokuTaikeiID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CFKamokuTaikeiID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'CFKamokuTaikeiID' の値は DBNull です。" &
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCFKamokuTaikeiSubID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiSubIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiSubIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CFKamokuTaikeiSubID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiSubIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'CFKamokuTaikeiSubID' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.CFKamokuTaikeiSubIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUpdateVersion() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.UpdateVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UpdateVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UpdateVersion() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.UpdateVersionColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'UpdateVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UpdateVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNenIkkatsuKeisanTime() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NenIkkatsuKeisanTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'NenIkkatsuKeisanTime' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNenIkkatsuKeisanHoho() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanHohoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanHohoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NenIkkatsuKeisanHoho() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanHohoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'NenIkkatsuKeisanHoho' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanHohoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikinGuriKeisanKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShikinGuriKeisanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShikinGuriKeisanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikinGuriKeisanKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ShikinGuriKeisanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShikinGuriKeisanKbn' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShikinGuriKeisanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuKeisanTokiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuKeisanTokiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'HaifuKeisanTokiKbn' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuKeisanTokiKessanNashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKessanNashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKessanNashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuKeisanTokiKessanNashiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKessanNashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'HaifuKeisanTokiKessanNashiKbn' の値は D" &
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanTokiKessanNashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuKeisanYokukiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuKeisanYokukiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'HaifuKeisanYokukiKbn' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuKeisanYokukiKessanNashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKessanNashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKessanNashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuKeisanYokukiKessanNashiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKessanNashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'HaifuKeisanYokukiKessanNashiKbn' の値は" &
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HaifuKeisanYokukiKessanNashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NProjectCalcKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ProjectCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ProjectCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ProjectCalcKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.ProjectCalcKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ProjectCalcKbn' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ProjectCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NProjectCalcHoho() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ProjectCalcHohoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ProjectCalcHohoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ProjectCalcHoho() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ProjectCalcHohoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ProjectCalcHoho' の値は DBNull です。" &
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ProjectCalcHohoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMishiyoKamokuHyojiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.MishiyoKamokuHyojiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.MishiyoKamokuHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
