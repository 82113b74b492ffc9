Partial Public Class CZaiShohizeiErrorListOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShohizeiErrorListOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KariKariUkeShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKariUkeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKariUkeShohizei' の値は D"& _ 
"BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKariBaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKariBaraiShohizei' の"& _ 
"値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariInputKbn' の値は DB"& _ 
"Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariZeiritsuKbn' の値は "& _ 
"DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKazeiKbn' の値は DB"& _ 
"Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariSeikyuKbn' の値は D"& _ 
"BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKamokuNaibuID' の"& _ 
"値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiHojoNaibuID' の値"& _ 
"は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiBumonNaibuID' の値"& _ 
"は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKingaku' の値は DB"& _ 
"Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHasseigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHasseigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHasseigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiHasseigaku' の値は "& _ 
"DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariUkeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKariUkeShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariUkeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKariUkeShohizei' の"& _ 
"値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariBaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKariBaraiShohizei' "& _ 
"の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiInputKbn' の値は D"& _ 
"BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiZeiritsuKbn' の値は"& _ 
" DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKazeiKbn' の値は D"& _ 
"BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiSeikyuKbn' の値は "& _ 
"DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'Kingaku' の値は DBNull "& _ 
"です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'Tekiyo' の値は DBNull "& _ 
"です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KakuninMarkNaibuID' の"& _ 
"値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputStyleKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'InputStyleKbn' の値は "& _ 
"DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ModeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
