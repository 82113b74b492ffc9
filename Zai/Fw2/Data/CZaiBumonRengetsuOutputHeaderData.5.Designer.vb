Partial Public Class CZaiBumonRengetsuOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonRengetsuOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Public Property Era12() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki10' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki11' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinzuTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NinzuTsuki12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'NinzuTsuki12' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.NinzuTsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShoTitleNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.ShoTitleColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShoTitleNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ShoTitleColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNameNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoGGGNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoYYColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoYYNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoMMColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoMMNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromJigyoNendoDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoDDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromJigyoNendoDDNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuGengoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuGengoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuGengoNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuGengoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuNenNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuNenNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuTsukiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuTsukiNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJissekiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.JissekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJissekiNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.JissekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHaifuGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.HaifuGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHaifuGakuKbnNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.HaifuGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoGGGNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoGGGColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToJigyoNendoGGGNull()
            Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToJigyoNendoYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoYYColumn.ColumnName)
        End Function
        
    End Class
    
End Class
