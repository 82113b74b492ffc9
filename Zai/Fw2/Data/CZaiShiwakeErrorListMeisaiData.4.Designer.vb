Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeErrorListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeErrorListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.ModeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ModeKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.ModeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'ModeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShiwakeErrorListMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'TokureiName' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'IsZeigakuOverWrite' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'IsZeigakuDenpyoOmit' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeinukiSeparation() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeinukiSeparationColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeinukiSeparation() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeinukiSeparationColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'IsZeinukiSeparation' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSerchCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSerchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSerchCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSerchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariSerchCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSerchCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSerchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSerchCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSerchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiSerchCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKamokuCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKamokuName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariHyojiName' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariHojoShiyoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariHojoCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariHojoName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariHojoHyojiName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariBumonCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariBumonName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariInputKbnName1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariInputKbnName2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariInputKbnName3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
