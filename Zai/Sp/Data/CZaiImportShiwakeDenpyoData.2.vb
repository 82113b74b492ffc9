' Extends the typed row of the C_ZaiImportShiwakeDenpyo table with accessors over its columns. An
' N-prefixed property reads and writes the raw column object, DBNull included. A typed property
' sends each read through the framework's NullReplace helpers (NInt, NStr or NDec, matching its
' type). Every accessor gets its column from the row's table reference and then indexes the row by
' that column's name, so the raw and typed accessors of a column share one stored value and a
' write through either shows in both. Typed reads turn an InvalidCastException into a
' StrongTypingException, and Option Strict Off lets the setters and returns convert implicitly
' between property types and stored objects.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class CZaiImportShiwakeDenpyoData
    Inherits DataSet
    
    Partial Public Class C_ZaiImportShiwakeDenpyoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Integer view of the KashiHojoNaibuID column: the getter hands the stored object to
        ''' NullReplace.NInt and returns the result as Integer, and the setter stores the Integer it
        ''' receives.
        ''' </summary>
        Public Property KashiHojoNaibuID() As Integer
            Get
                ' Only InvalidCastException is translated; any other failure from the indexer
                ' reaches the caller unchanged, such as DeletedRowInaccessibleException when this
                ' row has been deleted.
                Try 
                    ' The table reference supplies the column object, and its ColumnName goes back
                    ' into the row indexer, so each read pays for a lookup by name in the column
                    ' collection.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The Japanese message names the table and the column, and the original cast
                    ' failure is kept as the inner exception so its detail stays available.
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' With Option Strict Off, a caller assigning the String "12" has it converted to
                ' 12 before this setter runs, while "abc" fails with InvalidCastException at the
                ' caller's assignment rather than inside this block.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' These attributes make the debugger step over the raw N-prefixed accessors; the typed
        ''' accessors carry none, so stepping with the debugger enters them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                ' Returns the stored object as it is, so an empty column comes back as
                ' DBNull.Value and the caller must test for that itself; read this member when the
                ' raw value, DBNull included, is needed.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Accepts any object, so DBNull.Value can be written here to empty the column,
                ' which the String-typed KashiHojoCode setter cannot accept because DBNull does
                ' not convert to String.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the same column that NKashiHojoCode exposes, so a value written through
        ''' either one is read back by both.
        ''' </summary>
        Public Property KashiHojoCode() As String
            Get
                Try 
                    ' The read passes through NullReplace.NStr, so a caller that must know whether
                    ' the column is empty should read NKashiHojoCode and compare it with
                    ' DBNull.Value instead.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The String is stored as given; the column's DataType decides whether it is
                ' accepted, and ADO.NET throws when it cannot convert the text to that type.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                ' A write here also changes what KashiHojoName returns, since both properties
                ' index the same column by name.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try 
                    ' The raw value is passed to NullReplace.NStr; whatever that helper returns
                    ' for DBNull is what callers of this property see.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer raises the table's ColumnChanging and
                ' ColumnChanged events, and outside a BeginEdit block it moves an Unchanged row
                ' that belongs to a table to Modified.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                ' Writing DBNull.Value here clears KashiBumonNaibuID, something the Integer-typed
                ' setter below cannot do.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of KashiBumonNaibuID; NKashiBumonNaibuID above reads the same stored value
        ''' without conversion.
        ''' </summary>
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    ' An InvalidCastException raised either inside NullReplace.NInt or while
                    ' converting its result to Integer lands in the Catch below.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCode() As String
            Get
                Try 
                    ' Same pattern as KashiHojoCode: the raw object goes through NullReplace.NStr
                    ' and a cast failure becomes StrongTypingException.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNameAndBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameAndBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameAndBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of KashiKamokuNameAndBumonCode; the setter stores the text as one value, and
        ''' nothing here splits or checks it.
        ''' </summary>
        Public Property KashiKamokuNameAndBumonCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameAndBumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The literal is broken with & only to keep the line short; joined, the
                    ' message has the same form as those for the other columns.
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiKamokuNameAndBumonCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameAndBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Kbn columns in this row, KashiInputKbn is typed String, so the getter
        ''' uses NullReplace.NStr rather than NInt and comparisons on it are text comparisons.
        ''' </summary>
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiInputKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbn() As String
            Get
                Try 
                    ' The same translation applies: an InvalidCastException from reading or
                    ' converting KashiZeiritsuKbn becomes StrongTypingException naming this
                    ' column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the String unchanged; any check of allowed KashiKazeiKbn values is left
                ' to the column definition or to the calling code.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuCode() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of KashiSeikyuCode; under Option Strict Off, assigning the Integer 7 stores
        ''' the text "7".
        ''' </summary>
        Public Property KashiSeikyuCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiSeikyuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiSeikyuKbn follows the same String pattern as the other Kbn columns, sharing its
        ''' stored value with NKashiSeikyuKbn.
        ''' </summary>
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiShohizeiKbnNameJodan() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameJodanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiShohizeiKbnNameJodan and KashiShohizeiKbnNameGedan below are separate columns with
        ''' their own accessors; writing one never changes the other.
        ''' </summary>
        Public Property KashiShohizeiKbnNameJodan() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameJodanColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The split literal joins into the same message form; the inner exception
                    ' still carries the actual cast failure.
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiShohizeiKbnNameJodan' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameJodanColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiShohizeiKbnNameGedan() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameGedanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiShohizeiKbnNameGedan() As String
            Get
                Try 
                    ' The Gedan read goes through NullReplace.NStr exactly as the Jodan read above
                    ' does.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameGedanColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiShohizeiKbnNameGedan' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiShohizeiKbnNameGedanColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kingaku is typed String while KariKingaku below is Decimal; under Option Strict Off,
        ''' assigning the Integer 100 stores the String "100", and the column's DataType then
        ''' decides whether that text is accepted.
        ''' </summary>
        Public Property Kingaku() As String
            Get
                Try 
                    ' Callers that need a number must convert the returned String themselves; for
                    ' example, CDec("1500") gives 1500.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                ' Returns the raw Tekiyo object, DBNull included, for callers that must tell an
                ' empty column apart from stored text.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.TekiyoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The text is stored as given; whether long text fits is decided by the column
                ' definition, not by this setter.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of KakuninMarkNaibuID, read through NullReplace.NInt like the other NaibuID
        ''' columns.
        ''' </summary>
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The trailing & "" only closes the split literal and adds nothing to the
                    ' message.
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KakuninMarkNaibuID' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkName() As String
            Get
                Try 
                    ' The KakuninMarkName text is independent of KakuninMarkNaibuID; writing one
                    ' does not update the other.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KakuninMarkName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.InputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputStyleKbn() As String
            Get
                Try 
                    ' InputStyleKbn is a String view read through NullReplace.NStr, sharing its
                    ' stored value with NInputStyleKbn.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.InputStyleKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'InputStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KariKingaku: setting 1500.5D stores a boxed Decimal, NKariKingaku then
        ''' returns that boxed object, and this getter returns it through NullReplace.NDec.
        ''' </summary>
        Public Property KariKingaku() As Decimal
            Get
                Try 
                    ' A stored value that cannot become Decimal raises InvalidCastException, which
                    ' the Catch below rethrows as StrongTypingException naming KariKingaku.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHasseigaku() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KariHasseigaku, built like KariKingaku: read through NullReplace.NDec,
        ''' written straight to the column.
        ''' </summary>
        Public Property KariHasseigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHasseigakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariUkeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String, unlike the Decimal KariKingaku and KariHasseigaku, so any arithmetic on it
        ''' needs a conversion by the caller; for example, CDec("80") gives 80.
        ''' </summary>
        Public Property KariKariUkeShohizei() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariUkeShohizeiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' As with KakuninMarkNaibuID, the & "" only closes the split literal.
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKariUkeShohizei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKariBaraiShohizei() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariBaraiShohizeiColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The split falls just before the final full stop; joined, the message matches
                    ' the others.
                    Throw New StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKariBaraiShohizei' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' The last setter follows the same rule as the rest: the value is written through
                ' the row indexer, so the row's change events and RowState update apply here too.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
