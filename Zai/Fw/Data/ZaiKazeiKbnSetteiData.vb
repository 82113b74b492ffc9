' Extends a typed DataSet row for the M_ZaiKazeiKbnSettei table with paired accessors over its
' numbered KariKazeiKbn columns. Each pair has an N-prefixed property typed Object that reads and
' writes the raw cell, and a same-numbered String property that passes the cell through
' NullReplace.NStr on read. Every accessor finds its cell by handing the column's ColumnName,
' taken from the row's tableM_ZaiKazeiKbnSettei field, to the DataRow string indexer. So both
' members of a pair share one stored value, and a write through either is seen by the other.
' Option Strict Off lets implicit narrowing conversions and late-bound calls compile without
' explicit casts throughout this partial class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiKazeiKbnSetteiData
    Inherits DataSet
    
    Partial Public Class M_ZaiKazeiKbnSetteiRow
        Inherits DataRow
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn24() As String
            Get
                ' Only InvalidCastException is caught here. Any other exception raised by the
                ' indexer or by NStr reaches the caller unchanged, for example the
                ' DeletedRowInaccessibleException that DataRow throws when a deleted row's current
                ' value is read.
                Try 
                    ' The string indexer looks up the column by name on every call. The name comes
                    ' from the table's column object rather than a literal, so the lookup always
                    ' targets the column that the table field holds.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn24Column.ColumnName))
                Catch e As InvalidCastException
                    ' The caught exception becomes the inner exception, so its stack trace still
                    ' shows where the cast failed. The message text is fixed and names the table
                    ' and column KariKazeiKbn24.
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. A row in Unchanged state moves to Modified, so a later adapter update
                ' includes the change, while an Added row stays Added.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn24Column.ColumnName) = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the String accessor paired with it, this Object accessor carries
        ''' DebuggerNonUserCode, so the debugger steps over it. GeneratedCode tags it as typed
        ''' DataSet generator output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn25() As Object
            Get
                ' Returns the cell exactly as stored, DBNull.Value included, with no exception
                ' handling around the read. Callers must test for DBNull themselves before
                ' converting the result.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn25Column.ColumnName)
            End Get
            Set
                ' Accepts any object, including DBNull.Value to clear the cell. The DataRow raises
                ' an exception, instead of storing the value, when it cannot convert the value to
                ' the column's data type.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn25Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn25() As String
            Get
                ' Same read-and-wrap pattern as KariKazeiKbn24, applied to column KariKazeiKbn25.
                ' The value passed to NStr is the same object that NKariKazeiKbn25 returns.
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn25Column.ColumnName))
                Catch e As InvalidCastException
                    ' The wrapped exception names column KariKazeiKbn25, so a caller's catch on
                    ' StrongTypingException can learn from the message which accessor failed.
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Because the property is typed String, this setter cannot write DBNull.Value.
                ' Clearing the cell to DBNull goes through NKariKazeiKbn25 instead.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn25Column.ColumnName) = Value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the raw-object half of the KariKazeiKbn26 pair, and both halves address one cell
        ''' by the same column name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn26() As Object
            Get
                ' For example, after NKariKazeiKbn26 = DBNull.Value, this getter returns
                ' DBNull.Value. KariKazeiKbn26 then hands that DBNull to NStr, and either returns
                ' NStr's result or, on an InvalidCastException, throws the wrapped error.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn26Column.ColumnName)
            End Get
            Set
                ' Unlike the String setter, this one does no conversion of its own before the
                ' DataRow receives the value. Any conversion to the column's type happens inside
                ' the DataRow, which raises an exception if that conversion fails.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn26Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn26() As String
            Get
                ' The try block encloses both the indexer read and the NStr call, so a cast
                ' failure inside NStr is also reported as a StrongTypingException.
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn26Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler on the table may throw to reject the value. In that
                ' case the exception propagates from this setter and the cell keeps its previous
                ' value.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn26Column.ColumnName) = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Object accessor for KariKazeiKbn30, the first of the thirties group. It follows the same
        ''' raw read and write pattern as the twenties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn30() As Object
            Get
                ' The getter neither converts nor catches, so whatever the DataRow holds for
                ' KariKazeiKbn30 comes back unchanged.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn30Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn30() As String
            Get
                Try 
                    ' NStr receives an Object, so DataRow's typing is bypassed here. What the
                    ' String getter returns for an empty or DBNull cell depends only on NStr.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn30Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigns the String straight to the cell. A Nothing argument reaches the DataRow
                ' as is, and the DataRow decides how to store it.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn30Column.ColumnName) = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Carries the same debugger and generator attributes as every other N-prefixed accessor in
        ''' this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn31() As Object
            Get
                ' Reads the current version of the cell. An edited row returns the edited value,
                ' not the original, until changes are accepted or rejected.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn31Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn31() As String
            Get
                Try 
                    ' Follows the same NStr read pattern as the other String getters, for column
                    ' KariKazeiKbn31.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn31Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Editing inside BeginEdit and EndEdit defers the row's change events until
                ' EndEdit. Outside an edit block, each assignment raises them at once.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn31Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn32() As Object
            Get
                ' Returns DBNull.Value for a cell that has never been set in a new row, unless the
                ' column defines a default value.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn32Column.ColumnName)
            End Get
            Set
                ' Passing DBNull.Value here is how a caller empties KariKazeiKbn32.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn32Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn32() As String
            Get
                Try 
                    ' A column named KariKazeiKbn32 must exist in the table, or the column field
                    ' that supplies its name cannot resolve it.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn32Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The value goes straight to the indexer. Any length or format rule for
                ' KariKazeiKbn32 would have to be enforced by the column or a table event.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn32Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn33() As Object
            Get
                ' Raw read for KariKazeiKbn33, usable where the caller needs to tell DBNull apart
                ' from any string value.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn33Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn33Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn33() As String
            Get
                Try 
                    ' The String getter for KariKazeiKbn33 reads the same cell as NKariKazeiKbn33
                    ' just above it.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn33Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Each String setter writes only its own column. Changing KariKazeiKbn33 leaves
                ' the neighbouring numbered columns untouched.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn33Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn34() As Object
            Get
                ' Raw read of KariKazeiKbn34, the same shape as the other N getters.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn34Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn34Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn34() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn34Column.ColumnName))
                Catch e As InvalidCastException
                    ' The StrongTypingException message is built from literal text, not from
                    ' ColumnName. If the column is renamed, the message still names
                    ' KariKazeiKbn34.
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn34' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' After this write, RowState reports a change until AcceptChanges or RejectChanges
                ' runs, whichever comes first.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn34Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn35() As Object
            Get
                ' Raw access for KariKazeiKbn35. Callers comparing against DBNull should use this
                ' property, not the String one.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn35Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn35Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn35() As String
            Get
                Try 
                    ' Like the others, this getter converts each time it is read. No value is
                    ' cached, so changes made through the N property show up on the next read.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn35Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn35' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn35Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn36() As Object
            Get
                ' The getter for KariKazeiKbn36 returns the boxed cell value. Callers cast it
                ' themselves, under Option Strict Off if they rely on implicit conversion.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn36Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn36Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn36() As String
            Get
                Try 
                    ' NStr's return value is what the String property returns. Under Option Strict
                    ' Off, any narrowing it needs to become a String happens implicitly here.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn36Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn36' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn36Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn37() As Object
            Get
                ' Raw read for KariKazeiKbn37, the last column of the thirties group.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn37Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn37Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn37() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn37Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn37' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The String setter for KariKazeiKbn37 and NKariKazeiKbn37's setter both end in
                ' the same indexer assignment. The only difference is the declared parameter type.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn37Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn40() As Object
            Get
                ' Opens the forties group with the same raw pattern, here for KariKazeiKbn40.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn40Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn40Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn40() As String
            Get
                Try 
                    ' The wrapping that turns an InvalidCastException into a StrongTypingException
                    ' is the same for KariKazeiKbn40 as for every other String getter above.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn40Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn40' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn40Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn41() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn41Column.ColumnName)
            End Get
            Set
                ' Clearing KariKazeiKbn41 to DBNull.Value through this setter makes the String
                ' getter hand DBNull to NStr on its next read.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn41Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn41() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn41Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn41' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn41Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn42() As Object
            Get
                ' Raw read for KariKazeiKbn42 with no wrapping, so any indexer exception surfaces
                ' directly.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn42Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn42Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn42() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn42Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn42' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn42Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn43() As Object
            Get
                ' NKariKazeiKbn43 returns the cell without conversion, as every N getter does.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn43Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn43Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn43() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn43Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn43' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes the KariKazeiKbn43 cell. A failed conversion inside the DataRow leaves
                ' the old value in place.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn43Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn44() As Object
            Get
                ' Raw access for KariKazeiKbn44, in the same form as its neighbours.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn44Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn44Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn44() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn44Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn44' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn44Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn45() As Object
            Get
                ' Object-typed read of KariKazeiKbn45.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn45Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn45Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn45() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn45Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn45' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn45Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn46() As Object
            Get
                ' Object-typed read of KariKazeiKbn46, returning DBNull.Value when the cell is
                ' empty.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn46Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn46Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn46() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn46Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn46' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn46Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn47() As Object
            Get
                ' Object-typed read of KariKazeiKbn47, the last of the forties group.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn47Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn47Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn47() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn47Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn47' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn47Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn50() As Object
            Get
                ' Opens the fifties group. NKariKazeiKbn50 follows the same raw-cell access as the
                ' earlier groups.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn50Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn50Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn50() As String
            Get
                Try 
                    ' Converts KariKazeiKbn50 through NStr, and reports a cast failure as a
                    ' StrongTypingException naming that column.
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn50Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn50' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn50Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn51() As Object
            Get
                ' Raw read for KariKazeiKbn51.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn51Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn51Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn51() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn51Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn51' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the String into KariKazeiKbn51, which fires the row's change events as
                ' described for the other setters.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn51Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn52() As Object
            Get
                ' Raw read for KariKazeiKbn52.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn52Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn52Column.ColumnName) = value
            End Set
        End Property
        
        '''<returns>値を取得または設定します</returns>
        Public Property KariKazeiKbn52() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn52Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn52' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn52Column.ColumnName) = Value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn53() As Object
            Get
                ' NKariKazeiKbn53 reads and writes its cell exactly as the other N-prefixed
                ' properties do, using the column name taken from the table field.
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn53Column.ColumnName)
            End Get
            Set
                ' Any object, including DBNull.Value, can be assigned to KariKazeiKbn53 here,
                ' subject to the DataRow's conversion to the column type.
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn53Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
