Option Strict Off
Option Explicit On

Partial Public Class CZaiJigyoBunruiCalcKekkaInfo2Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfo2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTaikaHenkan() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageTaikaHenkanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageTaikaHenkanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTaikaHenkan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageTaikaHenkanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'UriageTaikaHenkan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageTaikaHenkanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishouShiireZeigakuShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoTaishouShiireZeigakuShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KojoTaishouShiireZeigakuShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KojoTaishouShiireZeigakuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGensokuKeisanZeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GensokuKeisanZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GensokuKeisanZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GensokuKeisanZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GensokuKeisanZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'GensokuKeisanZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GensokuKeisanZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoMinashiShiireRate() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.TekiyoMinashiShiireRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.TekiyoMinashiShiireRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoMinashiShiireRate() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.TekiyoMinashiShiireRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'TekiyoMinashiShiireRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.TekiyoMinashiShiireRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu21() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu21Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu22() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu22Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu23() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu23Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu24() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu24Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu25() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu25Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu26() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu26Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu27() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu27Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu28() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu28Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu28() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu29() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu29Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu29() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu30() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu30Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu30() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu31() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu31Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu31() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu32() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu32Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu32() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu32Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu32Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu33() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu33Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu33() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu33Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu34() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu34Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu34Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu34() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu34Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu34' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu34Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu35() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu35Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu35Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu35() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu35Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu35' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu35Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsu36() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu36Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu36Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Sanshutsu36() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu36Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Sanshutsu36' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Sanshutsu36Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Jigyo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Jigyo1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
