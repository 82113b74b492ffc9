' Exposes the KessanNashi amount columns numbered 6 to 11 of a C_ZaiKamokuZandaka row through two
' accessors per column. Each N-prefixed property reads and writes the raw Object in the row, so
' DBNull.Value passes through untouched. The unprefixed property of the same column returns a
' Decimal by handing the raw value to NullReplace.NDec and casting the result. Every accessor
' finds its column by looking up ColumnName on the tableC_ZaiKamokuZandaka field, so that field
' must be set before any property is used. A failed Decimal cast becomes a StrongTypingException
' that names the table and the column.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKamokuZandakaData
    Inherits DataSet
    
    Partial Public Class C_ZaiKamokuZandakaRow
        Inherits DataRow
        
        ''' <summary>
        ''' Raw accessor for KashikataHasseiGaku6KessanNashi. A caller that must tell an unset cell
        ''' from a zero amount should read this Object and compare it with DBNull.Value, rather than
        ''' use the Decimal property below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                ' The column is looked up by name on every call. If the table's column is renamed
                ' and ColumnName no longer matches, the DataRow indexer throws ArgumentException
                ' here.
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                ' Any Object is accepted, including DBNull.Value to clear the cell. The DataRow
                ' converts the value to the column's data type and throws if it cannot.
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the same cell as NKashikataHasseiGaku6KessanNashi. Both properties read
        ''' and write one storage slot, so a write through either one is seen by the other.
        ''' </summary>
        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                ' Only InvalidCastException is caught. Any other exception from the name lookup or
                ' from NullReplace.NDec propagates unchanged.
                Try 
                    ' The raw value is first passed to NullReplace.NDec, and only NDec's result is
                    ' cast. How a DBNull cell reads here is therefore decided by NDec, not by this
                    ' getter.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    ' The Japanese message states that the value of this column in table
                    ' C_ZaiKamokuZandaka is DBNull. The original cast failure is kept as the inner
                    ' exception.
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku6KessanNashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Decimal always goes in boxed, so this setter cannot store DBNull. Use the
                ' N-prefixed property to clear the cell.
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HasseiGaku6KessanNashi follows the same raw-and-typed pairing as the column before it.
        ''' Only the N-prefixed half carries the DebuggerNonUserCode and GeneratedCode attributes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku6KessanNashi() As Object
            Get
                ' Returns whatever the row currently holds for this column. The result may be
                ' DBNull.Value or a boxed value, so test it before casting.
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                ' Writing here marks an Unchanged row as Modified, as any DataRow assignment does.
                ' This matters when the dataset is later saved or merged.
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: writing 250D through the setter below stores a boxed 250 in the cell. A
        ''' later read hands that Object to NullReplace.NDec and returns CType of NDec's result as
        ''' Decimal.
        ''' </summary>
        Public Property HasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    ' The message literal is split over two lines with & and a line continuation.
                    ' The pieces form one constant string, so the split has no effect on the text.
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku6KessanNashi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object accessor for the Zandaka6KessanNashi column. It shares its storage with the
        ''' typed Zandaka6KessanNashi property that follows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka6KessanNashi() As Object
            Get
                ' No conversion happens on this read, so this getter never raises
                ' StrongTypingException; only the typed getter can.
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property on a row whose table lacks the column fails in the name lookup
        ''' with ArgumentException. The InvalidCastException handler below does not catch that.
        ''' </summary>
        Public Property Zandaka6KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    ' Same message template as the other typed getters, with only the column name
                    ' changed. Keep that name in step with ColumnName if the column is renamed.
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka6KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In the groups numbered 7 to 10, each number has four columns in the order Karikata,
        ''' Kashikata, Hassei, Zandaka. Each column gets an N-prefixed raw accessor followed by a
        ''' Decimal accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for KarikataHasseiGaku7KessanNashi. Callers that hold Nothing or DBNull
        ''' must write through NKarikataHasseiGaku7KessanNashi, because this setter only takes a
        ''' Decimal.
        ''' </summary>
        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    ' If NDec's result cannot be converted to Decimal, CType raises
                    ' InvalidCastException, and the catch turns it into a StrongTypingException
                    ' for this column.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku7KessanNashi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with NKarikataHasseiGaku7KessanNashi above. The two sides of group 7 live in
        ''' separate columns, and nothing in this row combines them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is read from the row on each access and never cached. Reads after a rejected
        ''' edit or a RejectChanges call therefore reflect the row's current version.
        ''' </summary>
        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku7KessanNashi' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NHasseiGaku7KessanNashi is independent of the Karikata and Kashikata columns of group 7.
        ''' No accessor here derives it from them, so callers must set it themselves.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of HasseiGaku7KessanNashi. With the cell holding 1200.50D, CType receives
        ''' NDec's result, and this getter applies no scale or rounding of its own.
        ''' </summary>
        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku7KessanNashi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Zandaka7KessanNashi, the last of the four group-7 columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try 
                    ' The cast sits inside the same try block as the lookup. Whichever of the two
                    ' raises InvalidCastException, the message names Zandaka7KessanNashi.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka7KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Assigning here goes through the DataRow indexer, so the table's ColumnChanging
                ' and ColumnChanged events fire around the store.
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 8 repeats the group-7 layout: four columns, each with a raw Object property and a
        ''' Decimal property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The try block wraps the whole expression. An InvalidCastException raised inside
        ''' NullReplace.NDec itself is also reported as a StrongTypingException for this column.
        ''' </summary>
        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku8KessanNashi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NKashikataHasseiGaku8KessanNashi returns the stored Object as is. Code that copies cells
        ''' between rows should use this form so that DBNull survives the copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed getter and setter here are not symmetric. The setter stores the Decimal
        ''' directly, while the getter routes the stored value through NDec before casting.
        ''' </summary>
        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku8KessanNashi' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A negative Decimal such as -300D is stored as given. Neither accessor of
        ''' HasseiGaku8KessanNashi checks sign or range.
        ''' </summary>
        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku8KessanNashi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Zandaka8KessanNashi. Writing Nothing here hands Nothing to the DataRow
        ''' indexer, and how it is stored is decided by DataRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code that sums the group-8 columns gets Decimal values from the typed properties. Values
        ''' from the N properties must be cast by the caller.
        ''' </summary>
        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka8KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 9 starts here with the same four-column, two-accessor layout as groups 7 and 8.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    ' The conversion result is the property's only output. No field of this class
                    ' holds a copy, so the DataRow cell stays the single source of the value.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku9KessanNashi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NKashikataHasseiGaku9KessanNashi is the form to use when a grid or binder must show an
        ''' empty cell, not a converted number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    ' Same lookup-then-NDec-then-CType order as every typed getter in this class.
                    ' The lookup must succeed before NDec sees any value.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku9KessanNashi' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HasseiGaku9KessanNashi, like the other Hassei columns, is stored apart from the Karikata
        ''' and Kashikata columns of its number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try 
                    ' Because the try block wraps the full expression, changing NDec's return type
                    ' to one CType cannot turn into Decimal would surface here as
                    ' StrongTypingException on every read.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku9KessanNashi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Zandaka9KessanNashi, closing group 9.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka9KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' The setter performs no validation, so a value outside what the column's data
                ' type can hold is rejected only by DataRow's own conversion.
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group 10 follows with the same four columns, from KarikataHasseiGaku10KessanNashi to
        ''' Zandaka10KessanNashi.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    ' The message literal is split at a different point from the other getters
                    ' only because the column name is longer; the joined text follows the same
                    ' template.
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku10KessanNashi' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both typed accessors of group 10 resolve their columns independently. A mistyped
        ''' ColumnName on one table column breaks only that property.
        ''' </summary>
        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku10KessanNashi' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: the N setter stores 75.5D, then this getter passes that Object to NDec and
        ''' returns the Decimal that CType produces from NDec's result.
        ''' </summary>
        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku10KessanNashi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NZandaka10KessanNashi allows DBNull.Value to be written back, which the typed
        ''' Zandaka10KessanNashi setter cannot do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka10KessanNashi' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The group numbered 11 holds the Karikata and Kashikata columns, each again with a raw
        ''' and a typed accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed read of KarikataHasseiGaku11KessanNashi. It raises StrongTypingException only when
        ''' the cast of NDec's result fails.
        ''' </summary>
        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku11KessanNashi' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KashikataHasseiGaku11KessanNashi, the final column handled in this
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for the last column. Like the others, it resolves the column by name
        ''' through tableC_ZaiKamokuZandaka on each call.
        ''' </summary>
        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku11KessanNashi' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the boxed Decimal into the same cell that
                ' NKashikataHasseiGaku11KessanNashi reads and writes.
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
