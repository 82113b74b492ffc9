Partial Public Class ZaiBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property MishiyoKamokuHyojiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.MishiyoKamokuHyojiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'MishiyoKamokuHyojiKbn' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.MishiyoKamokuHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'KazeiGyoshaCheckExecKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiGyoshaCheckExecKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KazeiGyoshaCheckExecKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KazeiGyoshaCheckExecKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiGyoshaCheckExecKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.KazeiGyoshaCheckExecKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KazeiGyoshaCheckExecKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KazeiGyoshaCheckExecKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'KamikiKazeiUriageShukeiKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamikiKazeiUriageShukeiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KamikiKazeiUriageShukeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamikiKazeiUriageShukeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamikiKazeiUriageShukeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.KamikiKazeiUriageShukeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KamikiKazeiUriageShukeiKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamikiKazeiUriageShukeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'KamikiKyuyoShiharaiGakuShukeiKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamikiKyuyoShiharaiGakuShukeiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KamikiKyuyoShiharaiGakuShukeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamikiKyuyoShiharaiGakuShukeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamikiKyuyoShiharaiGakuShukeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.KamikiKyuyoShiharaiGakuShukeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KamikiKyuyoShiharaiGakuShukeiKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamikiKyuyoShiharaiGakuShukeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ChohyoFontBoldKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoFontBoldKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ChohyoFontBoldKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ChohyoFontBoldKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoFontBoldKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ChohyoFontBoldKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ChohyoFontBoldKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ChohyoFontBoldKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ChohyoFontOriginalActionKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoFontOriginalActionKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoFontOriginalActionKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalActionKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ChohyoFontOriginalActionKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ChohyoFontOriginalKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChohyoFontOriginalKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChohyoFontOriginalKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ChohyoFontOriginalKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ChohyoFontOriginalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'Dai4Shu5ShuMinashiShiireCheckExecKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai4Shu5ShuMinashiShiireCheckExecKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Dai4Shu5ShuMinashiShiireCheckExecKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Dai4Shu5ShuMinashiShiireCheckExecKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dai4Shu5ShuMinashiShiireCheckExecKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.Dai4Shu5ShuMinashiShiireCheckExecKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Dai4Shu5ShuMinashiShiireCheckExecKbn"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Dai4Shu5ShuMinashiShiireCheckExecKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'Dai5Shu6ShuMinashiShiireCheckExecKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai5Shu6ShuMinashiShiireCheckExecKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Dai5Shu6ShuMinashiShiireCheckExecKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Dai5Shu6ShuMinashiShiireCheckExecKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Dai5Shu6ShuMinashiShiireCheckExecKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.Dai5Shu6ShuMinashiShiireCheckExecKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Dai5Shu6ShuMinashiShiireCheckExecKbn"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Dai5Shu6ShuMinashiShiireCheckExecKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ZandakaDispPosition' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaDispPosition() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaDispPositionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaDispPositionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaDispPosition() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ZandakaDispPositionColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaDispPosition' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaDispPositionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ZandakaDispEmbedPosition' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaDispEmbedPosition() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaDispEmbedPositionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaDispEmbedPositionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaDispEmbedPosition() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ZandakaDispEmbedPositionColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaDispEmbedPosition' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaDispEmbedPositionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'UseBeforeTermNewTax' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUseBeforeTermNewTax() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.UseBeforeTermNewTaxColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UseBeforeTermNewTaxColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UseBeforeTermNewTax() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.UseBeforeTermNewTaxColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'UseBeforeTermNewTax' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UseBeforeTermNewTaxColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'FintechShiyoKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFintechShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.FintechShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.FintechShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FintechShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.FintechShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'FintechShiyoKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.FintechShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ImageDispPotision' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NImageDispPotision() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ImageDispPotisionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ImageDispPotisionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ImageDispPotision() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ImageDispPotisionColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ImageDispPotision' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ImageDispPotisionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'DenshiChoboShiyoKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenshiChoboShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.DenshiChoboShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DenshiChoboShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenshiChoboShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.DenshiChoboShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'DenshiChoboShiyoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DenshiChoboShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'HistoryNonOutputPeriodKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHistoryNonOutputPeriodKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.HistoryNonOutputPeriodKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HistoryNonOutputPeriodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HistoryNonOutputPeriodKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.HistoryNonOutputPeriodKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'HistoryNonOutputPeriodKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HistoryNonOutputPeriodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ShiwakeFirstInputKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeFirstInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiwakeFirstInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeFirstInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeFirstInputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ShiwakeFirstInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiwakeFirstInputKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeFirstInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'RowVersion' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'LastUpdateUserID' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'LastUpdateUserID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'LastUpdateTime' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiBasicInfo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'NenIkkatsuKeisanType' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNenIkkatsuKeisanType() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTypeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTypeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NenIkkatsuKeisanType() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTypeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'NenIkkatsuKeisanType' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenIkkatsuKeisanTypeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Gets or sets the value the 'ZeinukiOmitZeiShiwakeKbn' column value.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiOmitZeiShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZeinukiOmitZeiShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZeinukiOmitZeiShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiOmitZeiShiwakeKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ZeinukiOmitZeiShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZeinukiOmitZeiShiwakeKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZeinukiOmitZeiShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
