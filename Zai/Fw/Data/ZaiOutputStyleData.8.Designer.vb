Option Strict Off
Option Explicit On

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        Public Property NikiHikakuShisanhyoHojoMeisaiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoHojoMeisaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuShisanhyoHojoMeisaiKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoHojoMeisaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuShisanhyoZandakaNashiHojoKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiHojoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiHojoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NikiHikakuShisanhyoZandakaNashiHojoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiHojoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuShisanhyoZandakaNashiHojoKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiHojoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuShisanhyoKomonsakiNumberOutputKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoKomonsakiNumberOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoKomonsakiNumberOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NikiHikakuShisanhyoKomonsakiNumberOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoKomonsakiNumberOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuShisanhyoKomonsakiNumberOutputKbn"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoKomonsakiNumberOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuShisanhyoJimushoNameOutputKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoJimushoNameOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoJimushoNameOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NikiHikakuShisanhyoJimushoNameOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoJimushoNameOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuShisanhyoJimushoNameOutputKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoJimushoNameOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShKeisanUchiHojoMeisaiOutputKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiHojoMeisaiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiHojoMeisaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShKeisanUchiHojoMeisaiOutputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiHojoMeisaiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'ShKeisanUchiHojoMeisaiOutputKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiHojoMeisaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShKeisanUchiZeigaiPLKamokuOutputKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiZeigaiPLKamokuOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiZeigaiPLKamokuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShKeisanUchiZeigaiPLKamokuOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiZeigaiPLKamokuOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'ShKeisanUchiZeigaiPLKamokuOutputKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiZeigaiPLKamokuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShKeisanUchiAmikakeOutputKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiAmikakeOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiAmikakeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShKeisanUchiAmikakeOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiAmikakeOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'ShKeisanUchiAmikakeOutputKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiAmikakeOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShKamokuShukeiHojoMeisaiOutputKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.ShKamokuShukeiHojoMeisaiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKamokuShukeiHojoMeisaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShKamokuShukeiHojoMeisaiOutputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.ShKamokuShukeiHojoMeisaiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'ShKamokuShukeiHojoMeisaiOutputKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.ShKamokuShukeiHojoMeisaiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanYoshiShuruiKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanYoshiShuruiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanYoshiShuruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanYoshiShuruiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KessanYoshiShuruiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanYoshiShuruiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanYoshiShuruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanGenkinYokinKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanGenkinYokinKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanGenkinYokinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanGenkinYokinKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KessanGenkinYokinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanGenkinYokinKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanGenkinYokinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKashidaoreHikiatekinKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanKashidaoreHikiatekinKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKashidaoreHikiatekinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKashidaoreHikiatekinKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KessanKashidaoreHikiatekinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanKashidaoreHikiatekinKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKashidaoreHikiatekinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKoteiShisanKamokuKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanKoteiShisanKamokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKoteiShisanKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKoteiShisanKamokuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KessanKoteiShisanKamokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanKoteiShisanKamokuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKoteiShisanKamokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanGensonSonshitsuRuikeigakuKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanGensonSonshitsuRuikeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanGensonSonshitsuRuikeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanGensonSonshitsuRuikeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KessanGensonSonshitsuRuikeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanGensonSonshitsuRuikeigakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanGensonSonshitsuRuikeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKaikeiJimushoHyoshiNameKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoHyoshiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoHyoshiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKaikeiJimushoHyoshiNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoHyoshiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanKaikeiJimushoHyoshiNameKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoHyoshiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanHyoshiHyodaiPosKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanHyoshiHyodaiPosKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanHyoshiHyodaiPosKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanHyoshiHyodaiPosKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KessanHyoshiHyodaiPosKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanHyoshiHyodaiPosKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanHyoshiHyodaiPosKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanshoHyoshiDesignKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanshoHyoshiDesignKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanshoHyoshiDesignKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanshoHyoshiDesignKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KessanshoHyoshiDesignKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanshoHyoshiDesignKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanshoHyoshiDesignKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanOutPutTypeKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanOutPutTypeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanOutPutTypeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanOutPutTypeKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.KessanOutPutTypeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanOutPutTypeKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanOutPutTypeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanChukiBesshiKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanChukiBesshiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanChukiBesshiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanChukiBesshiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KessanChukiBesshiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanChukiBesshiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanChukiBesshiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKomonsakiNameKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanKomonsakiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKomonsakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKomonsakiNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KessanKomonsakiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanKomonsakiNameKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKomonsakiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanJigyoNendoKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanJigyoNendoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanJigyoNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanJigyoNendoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KessanJigyoNendoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanJigyoNendoKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanJigyoNendoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKaikeiJimushoNameKbn() As Global.System.Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKaikeiJimushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'KessanKaikeiJimushoNameKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
