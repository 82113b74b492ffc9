Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiHojoNaibuID' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiBumonNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiKingaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiInputKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiZeiritsuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiKazeiKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiSeikyuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'Kingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'Tekiyo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KakuninMarkNaibuID' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputStyleKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'InputStyleKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ModeKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'ModeKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'RowVersion' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'LastUpdateTime' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'TokureiName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'IsZeigakuOverWrite' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'IsZeigakuDenpyoOmit' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeinukiSeparation() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeinukiSeparation() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'IsZeinukiSeparation' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKamokuNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKamokuCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKamokuCode' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiHyojiName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
