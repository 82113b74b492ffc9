Partial Public Class ZaiKessanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKessanshoRow
        Inherits Global.System.Data.DataRow
        
        Public Property HyodaiHikakuShihanki3 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiHikakuShihanki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiHikakuShihanki4 As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiHikakuShihanki4 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiHikakuShihanki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoZenkiKingaku1Kbn As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyakuchuKanjoZenkiKingaku1Kbn As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoZenkiKingaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoZenkiKingaku1 As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyakuchuKanjoZenkiKingaku1 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoZenkiKingaku1' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoZenkiKingaku2Kbn As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyakuchuKanjoZenkiKingaku2Kbn As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoZenkiKingaku2Kbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoZenkiKingaku2 As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyakuchuKanjoZenkiKingaku2 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoZenkiKingaku2' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoZenkiKingaku3 As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyakuchuKanjoZenkiKingaku3 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoZenkiKingaku3' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoZenkiKingaku4 As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyakuchuKanjoZenkiKingaku4 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoZenkiKingaku4' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoZenkiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiTitleKbn As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.RiekiTitleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.RiekiTitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiTitleKbn As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiKessansho.RiekiTitleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'RiekiTitleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.RiekiTitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiTitle As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.RiekiTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.RiekiTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiTitle As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.RiekiTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'RiekiTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.RiekiTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuRiekiTitleKbn As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuRiekiTitleKbn As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HikakuRiekiTitleKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuRiekiTitle As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikakuRiekiTitle As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HikakuRiekiTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HikakuRiekiTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbn As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKessansho.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromOutputTsukisu As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.FromOutputTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.FromOutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromOutputTsukisu As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKessansho.FromOutputTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'FromOutputTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.FromOutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToOutputTsukisu As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.ToOutputTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.ToOutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToOutputTsukisu As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKessansho.ToOutputTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'ToOutputTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.ToOutputTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NQuarterKbn As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.QuarterKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.QuarterKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property QuarterKbn As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKessansho.QuarterKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'QuarterKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.QuarterKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiKessansho.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKessansho.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_ZaiKessansho.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsBillNotOffset As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.IsBillNotOffsetColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.IsBillNotOffsetColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsBillNotOffset As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiKessansho.IsBillNotOffsetColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'IsBillNotOffset' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.IsBillNotOffsetColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsDeferredAssetsNotOffset As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.IsDeferredAssetsNotOffsetColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.IsDeferredAssetsNotOffsetColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsDeferredAssetsNotOffset As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiKessansho.IsDeferredAssetsNotOffsetColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'IsDeferredAssetsNotOffset' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.IsDeferredAssetsNotOffsetColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoshiKisuOutputKbn As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyoshiKisuOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiKisuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoshiKisuOutputKbn As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiKessansho.HyoshiKisuOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyoshiKisuOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyoshiKisuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyodaiKessanNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKessansho.HyodaiKessanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyodaiKessanNull()
            Me(Me.tableM_ZaiKessansho.HyodaiKessanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHyodaiChukanNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiKessansho.HyodaiChukanColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHyodaiChukanNull()
            Me(Me.tableM_ZaiKessansho.HyodaiChukanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
