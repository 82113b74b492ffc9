Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShohizeiErrorListOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShohizeiErrorListOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property ModeKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ModeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'ModeKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'RowVersion' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'LastUpdateUserID' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'LastUpdateTime' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'TokureiName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'IsZeigakuOverWrite' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'IsZeigakuDenpyoOmit' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeinukiSeparation() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeinukiSeparationColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeinukiSeparation() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeinukiSeparationColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'IsZeinukiSeparation' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSerchCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSerchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSerchCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSerchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariSerchCode' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSerchCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSerchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSerchCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSerchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiSerchCode' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKamokuCode' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKamokuName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariHyojiName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariHojoShiyoKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariHojoCode' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariHojoName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariHojoHyojiName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariBumonCode' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariBumonName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariInputKbnName1' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariInputKbnName2' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
