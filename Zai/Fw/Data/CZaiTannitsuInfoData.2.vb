' Gives a C_ZaiTannitsuInfo row paired accessors per column. An N-prefixed Object property reads
' and writes the raw cell. A typed String, Integer or Decimal property hands the raw cell to
' NullReplace.NStr, NInt or NDec before returning it. Both members of each pair index the row by
' the ColumnName of the same DataColumn taken from tableC_ZaiTannitsuInfo, so they share one cell
' and a write through either is seen by the other. Typed getters turn an InvalidCastException into
' a StrongTypingException, while no setter catches anything. With Option Strict Off, any narrowing
' from a helper's return type to a property's declared type compiles and is checked only at run
' time.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiTannitsuInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiTannitsuInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed String view of the KariKamokuName cell. The getter passes the raw cell, which is
        ''' DBNull.Value when the column is null, to NullReplace.NStr and returns that result. How a
        ''' null cell reads here is therefore decided by the helper, not by this row class.
        ''' </summary>
        Public Property KariKamokuName() As String
            Get
                Try 
                    ' The cell is found by name: KariKamokuNameColumn supplies the DataColumn, and
                    ' its ColumnName is fed back into the row's string indexer, which resolves the
                    ' name on every call. Because the name is read from the column object at run
                    ' time, renaming the column keeps this accessor and its N-prefixed partner
                    ' pointing at the same cell.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught, whatever raised it inside NStr or the
                    ' indexer, and the original is kept as InnerException. The message text is
                    ' fixed and says the value is DBNull, so the real cause must be read from
                    ' InnerException. Other exceptions, such as the ArgumentException DataRow
                    ' throws for a column name the table lacks, pass through unwrapped.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The value goes straight to the row indexer with no conversion here. DataRow
                ' itself converts it to the column's DataType and records the edit like any cell
                ' change, so a value the column cannot accept fails at this assignment with an
                ' ArgumentException.
                Me(Me.tableC_ZaiTannitsuInfo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the untouched cell as Object: DBNull.Value for a null column, otherwise the
        ''' stored value boxed. DebuggerNonUserCode makes the debugger step over it under Just My
        ''' Code. The typed counterparts carry no such attribute and are stepped into.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                ' DataRow does not turn DBNull into Nothing, so callers testing this result for a
                ' missing value must compare it with DBNull.Value or use IsDBNull rather than
                ' checking for Nothing.
                Return Me(Me.tableC_ZaiTannitsuInfo.KariHojoNameColumn.ColumnName)
            End Get
            Set
                ' This Object setter is the direct way to clear KariHojoName. Assigning
                ' DBNull.Value stores a null cell, which the String-typed setter below cannot be
                ' handed.
                Me(Me.tableC_ZaiTannitsuInfo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its cell with NKariHojoName. Use this form where a String is required, because
        ''' the read is filtered through NStr instead of exposing DBNull.
        ''' </summary>
        Public Property KariHojoName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName() As String
            Get
                Try 
                    ' NStr receives the value exactly as the indexer produced it, whatever the
                    ' column's DataType. Any string shaping is done by that helper, not here.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the KariZeiritsuKbnName cell, useful when copying values between rows so
        ''' that nulls carry across as DBNull.Value instead of being replaced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String-typed reader for the same cell as NKariZeiritsuKbnName. A failed conversion
        ''' surfaces as StrongTypingException, so callers catching that type cover this property and
        ''' every other typed getter alike.
        ''' </summary>
        Public Property KariZeiritsuKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The boxed object returned here has whatever type the column stores, and no conversion
        ''' happens in this property. A caller using DirectCast to Integer fails unless the stored
        ''' object is exactly an Integer, while CInt applies VB conversion rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer-typed, so the read goes through NInt instead of NStr. Unlike the surrounding
        ''' Name properties, this Code column is numeric, and comparisons with it should use
        ''' numbers.
        ''' </summary>
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' An Integer setter can only write a number. To return this column to null, assign
                ' DBNull.Value through NKariSeikyuKbnCode.
                Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell for the Decimal-typed KariHasseigaku. Reading it this way skips NDec entirely,
        ''' which matters when a null amount must stay distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHasseigaku() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As a worked trace, assigning 1500D here stores 1500, subject to the column's DataType
        ''' conversion by DataRow. NKariHasseigaku then returns that value boxed, and this getter
        ''' returns NDec's reading of the same cell.
        ''' </summary>
        Public Property KariHasseigaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTannitsuInfo.KariHasseigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Setters have no Try block, so a conversion failure on write arrives as DataRow's
                ' own exception. The StrongTypingException wrapping in the getter never covers
                ' writes.
                Me(Me.tableC_ZaiTannitsuInfo.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KariKariUkeShohizei, stored in its own cell beside KariHasseigaku and
        ''' KariKariBaraiShohizei.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariUkeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written independently of KariHasseigaku and KariKariBaraiShohizei. Nothing in
        ''' this class keeps these amounts consistent with one another, so any relation between them
        ''' must be kept by the code that sets them.
        ''' </summary>
        Public Property KariKariUkeShohizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTannitsuInfo.KariKariUkeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariKariUkeShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KariKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also goes through NDec. Each Decimal property here uses the same helper, so all three
        ''' amounts see identical null handling.
        ''' </summary>
        Public Property KariKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiTannitsuInfo.KariKariBaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KariKariBaraiShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell for KashiKamokuNaibuID. It starts the Kashi group of columns, which mirrors the
        ''' Kari columns above but is read and written through its own properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The numeric ID columns sit alongside separate code and name columns. Nothing here
        ''' derives one from another, so changing an ID leaves KashiKamokuCode and KashiKamokuName
        ''' as they were.
        ''' </summary>
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer through NInt, like KashiKamokuNaibuID and KashiBumonNaibuID. Storing a number
        ''' the column's DataType cannot hold fails in DataRow at write time.
        ''' </summary>
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each read performs a fresh lookup by column name. Reading this property repeatedly in a
        ''' loop repeats that lookup rather than caching the value.
        ''' </summary>
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiKamokuCode is typed Integer, while KashiHojoCode and KashiBumonCode below are
        ''' String. The three are therefore read through NInt, NStr and NStr, and code that combines
        ''' them must allow for the differing types.
        ''' </summary>
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String code, so leading characters in the stored text are kept as stored rather than
        ''' passed through numeric conversion.
        ''' </summary>
        Public Property KashiHojoCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NStr path as KashiHojoCode. Its N-prefixed partner NKashiBumonCode is the one to
        ''' use when a null code must remain DBNull.
        ''' </summary>
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiInputKbn is String-typed, while the later KashiKazeiKbn is Integer-typed. Flags in
        ''' the Kashi group do not share one type and must each be read through their own property.
        ''' </summary>
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String reader for KashiZeiritsuKbn. Writes through this property or NKashiZeiritsuKbn
        ''' land in the same cell.
        ''' </summary>
        Public Property KashiZeiritsuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell for the Integer-typed KashiKazeiKbn. DBNull.Value here is the only way to
        ''' observe a null before NInt replaces it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NInt. The Kari side exposes a KariKazeiKbnName string in this part of the
        ''' class, but no property here converts between the Kashi flag and a name.
        ''' </summary>
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiSeikyuKbn is String, whereas the Kari-side KariSeikyuKbnCode is Integer. Code
        ''' moving values between the two sides must convert explicitly rather than assign one
        ''' property to the other.
        ''' </summary>
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored name text for the Kashi account column. It is a plain cell, set independently of
        ''' KashiKamokuCode and KashiKamokuNaibuID.
        ''' </summary>
        Public Property KashiKamokuName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try 
                    ' NStr receives the cell exactly as the indexer returns it, so a null
                    ' KashiHojoName is handled by the helper, and any InvalidCastException from it
                    ' is rewrapped below.
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiInputKbnName sits beside KashiInputKbn, but the class never looks one up from the
        ''' other. Both must be set by the caller to stay in step.
        ''' </summary>
        Public Property KashiInputKbnName() As String
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Last setter in the row class. Like every other setter here, it writes by column
                ' name with no validation of its own, leaving type checks to DataRow.
                Me(Me.tableC_ZaiTannitsuInfo.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
