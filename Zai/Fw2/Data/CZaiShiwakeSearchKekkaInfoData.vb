' Gives typed read and write access to the columns of one search-result row of the
' C_ZaiShiwakeSearchKekkaInfo table held in a DataSet. Most columns are exposed twice. An
' N-prefixed Object property reads and writes the raw stored value, including DBNull. A typed
' property (Integer, String, Decimal, Byte() or Date) passes that raw value through a NullReplace
' helper or a CType conversion. Every accessor gets the column name from a column object on the
' row's table field and indexes the row by that name, so both forms of a column share one cell and
' a write through either is seen by the other. A typed getter that hits an InvalidCastException
' rethrows it as StrongTypingException with a message naming the table and column.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShiwakeSearchKekkaInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeSearchKekkaInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Integer view of the KariKazeiKbn column. The getter hands the stored object, which may
        ''' be DBNull, to NullReplace.NInt and returns its result, so what a null column yields is
        ''' decided by that helper rather than here.
        ''' </summary>
        Public Property KariKazeiKbn() As Integer
            Get
                ' The Try covers only the read and the conversion. Any exception other than
                ' InvalidCastException passes through unwrapped, such as the ArgumentException
                ' DataRow raises when the name is not a column of the table.
                Try 
                    ' Indexing by ColumnName makes DataRow look the column up by name in its table
                    ' on every read. The name is read from the column object each time, so the
                    ' lookup follows a renamed column.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException is kept as InnerException, so a caller that
                    ' catches StrongTypingException can still inspect the underlying cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' DataRow converts the boxed Integer to the column's DataType and throws if it
                ' cannot. On an Unchanged row the write sets RowState to Modified once the edit
                ' ends.
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KariSeikyuKbn: it works on the untyped Object, so it is how a caller
        ''' reads or stores DBNull.Value directly. DebuggerNonUserCode makes the debugger step over
        ''' it by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                ' No conversion and no Try here. A null column comes back as DBNull.Value, not as
                ' Nothing or an empty string, so callers should compare against DBNull.Value or
                ' use IsDBNull.
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here clears the column. The typed KariSeikyuKbn setter
                ' takes a String and so has no way to pass DBNull.
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of the same cell as NKariSeikyuKbn. For example, after KariSeikyuKbn = "1",
        ''' NKariSeikyuKbn returns "1" boxed as Object.
        ''' </summary>
        Public Property KariSeikyuKbn() As System.String
            Get
                Try 
                    ' NullReplace.NStr receives DBNull as an Object when the column is null. The
                    ' caller then gets whatever string that helper returns for it, not an
                    ' exception from this getter.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw pair for KashiKamokuNaibuID. It is needed when a caller must tell an unset ID from a
        ''' stored one, because the Integer property has no way to express null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Because Option Strict is Off, NullReplace.NInt's result is converted to Integer at run
        ''' time if its type differs. A value outside the Integer range would raise
        ''' OverflowException, which this Catch does not rewrap.
        ''' </summary>
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split with & only to shorten the line; the two parts
                    ' join into one message.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKamokuNaibuID' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' Writing through the typed setter always stores a non-null Integer. For example,
                ' KashiKamokuNaibuID = 0 stores 0, and NKashiKamokuNaibuID then returns a boxed 0
                ' rather than DBNull.
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiHojoNaibuID. After NKashiHojoNaibuID = DBNull.Value it returns
        ''' DBNull.Value, while KashiHojoNaibuID returns whatever NullReplace.NInt gives for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Integer view of KashiHojoNaibuID, read through NullReplace.NInt like the other ID
        ''' columns in this row.
        ''' </summary>
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiHojoNaibuID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiBumonNaibuID. The get and set both go straight to the row's
        ''' indexer, so the value is stored exactly as given, subject only to DataRow's conversion
        ''' to the column type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Integer view of KashiBumonNaibuID. Only InvalidCastException is turned into
        ''' StrongTypingException; every other failure reaches the caller as thrown.
        ''' </summary>
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiBumonNaibuID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for the KashiKingaku amount. It returns the boxed stored value, so a caller
        ''' doing arithmetic on it must convert it or test for DBNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Decimal view of KashiKingaku through NullReplace.NDec. Decimal keeps base-ten amounts
        ''' exact; for example, 0.1D + 0.2D equals 0.3D, which Double would not give.
        ''' </summary>
        Public Property KashiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKingaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' DataRow converts the assigned Decimal to the column's DataType. If that type
                ' were narrower, a value it cannot hold would make DataRow throw on this write
                ' rather than truncate.
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiHasseigaku; use it when DBNull must be preserved or tested rather
        ''' than replaced by the helper's result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHasseigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Decimal view of KashiHasseigaku via NullReplace.NDec. Reading and writing do not touch
        ''' any other amount column, so keeping this consistent with KashiKingaku or Kingaku is left
        ''' to the caller.
        ''' </summary>
        Public Property KashiHasseigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHasseigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiHasseigaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiKariUkeShohizei, returning the cell unconverted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariUkeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Decimal view of KashiKariUkeShohizei. NDec is given the raw object, so the getter's
        ''' result for a null cell depends on that helper.
        ''' </summary>
        Public Property KashiKariUkeShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariUkeShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKariUkeShohizei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiKariBaraiShohizei; writing DBNull.Value through it is the only way
        ''' in this class to empty that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Decimal view of KashiKariBaraiShohizei, read through the same NDec path as the other
        ''' amount columns.
        ''' </summary>
        Public Property KashiKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariBaraiShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKariBaraiShohizei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiInputKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of KashiInputKbn via NullReplace.NStr. Callers compare the result as text,
        ''' so a code "1" and a code "01" are different values.
        ''' </summary>
        Public Property KashiInputKbn() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiInputKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiZeiritsuKbn, returning the stored object as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of KashiZeiritsuKbn. Unlike the Integer Kbn columns in this row, the code is
        ''' kept as text, so any numeric comparison needs an explicit parse by the caller.
        ''' </summary>
        Public Property KashiZeiritsuKbn() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiZeiritsuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiKazeiKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Integer view of KashiKazeiKbn, read with NullReplace.NInt in the same way as
        ''' KariKazeiKbn.
        ''' </summary>
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKazeiKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KashiSeikyuKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of KashiSeikyuKbn. It shares its cell with NKashiSeikyuKbn, so assigning ""
        ''' here stores an empty string, which the raw accessor returns instead of DBNull.
        ''' </summary>
        Public Property KashiSeikyuKbn() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiSeikyuKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for Kingaku, the row's amount column that has no Kari or Kashi prefix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KingakuColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Decimal view of Kingaku through NullReplace.NDec. For example, after Kingaku = 1200D,
        ''' NKingaku returns a boxed 1200D.
        ''' </summary>
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'Kingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KingakuColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for Tekiyo, the free-text column; DBNull and an empty string stay distinct
        ''' only through this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of Tekiyo via NullReplace.NStr. A null cell and an empty cell may come back
        ''' alike, depending on that helper.
        ''' </summary>
        Public Property Tekiyo() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for KakuninMarkNaibuID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Integer view of KakuninMarkNaibuID, read through NullReplace.NInt.
        ''' </summary>
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KakuninMarkNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for InputStyleKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.InputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of InputStyleKbn, read through NullReplace.NStr like the other text Kbn
        ''' columns.
        ''' </summary>
        Public Property InputStyleKbn() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.InputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'InputStyleKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for ModeKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ModeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of ModeKbn; writes go through the shared row indexer, so they also update
        ''' what NModeKbn returns.
        ''' </summary>
        Public Property ModeKbn() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ModeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'ModeKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for RowVersion. Check it against DBNull.Value before calling the typed
        ''' RowVersion getter, which has no null substitution.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Unlike most typed getters here, this one uses CType instead of a NullReplace helper. A
        ''' DBNull cell therefore raises InvalidCastException, which surfaces as
        ''' StrongTypingException.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' CType from Object to Byte() succeeds only when the stored object is a Byte
                    ' array; no element conversion is done.
                    Return CType(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'RowVersion' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' Assigning a Byte() replaces the whole stored value in one step; there is no
                ' per-byte update through this property.
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for LastUpdateUserID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of LastUpdateUserID via NullReplace.NStr, so a null cell does not throw from
        ''' this getter.
        ''' </summary>
        Public Property LastUpdateUserID() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'LastUpdateUserID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for LastUpdateTime. It is the way to read this column without an exception
        ''' when it is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Date view of LastUpdateTime. Like RowVersion, it converts with CType rather than a
        ''' NullReplace helper, so a null cell ends in StrongTypingException.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' CType unboxes a stored DateTime directly. DBNull has no conversion to Date
                    ' and raises InvalidCastException, which the Catch below rewraps.
                    Return CType(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'LastUpdateTime' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' Raw accessor for TokureiName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        
        ''' <summary>
        ''' String view of TokureiName via NullReplace.NStr, the last of the paired columns in this
        ''' row.
        ''' </summary>
        Public Property TokureiName() As System.String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'TokureiName' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        
    End Class
    
End Class
