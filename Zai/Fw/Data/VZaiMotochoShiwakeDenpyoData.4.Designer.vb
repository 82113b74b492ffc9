Option Strict Off
Option Explicit On

Partial Public Class VZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KakuninMarkNaibuID' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputStyleKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'InputStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ModeKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'ModeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiHojoNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiHojoHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiHojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiInputKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiInputKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
