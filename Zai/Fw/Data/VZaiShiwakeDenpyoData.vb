' Exposes each cell of a V_ZaiShiwakeDenpyo row through a pair of properties that read and write
' the same cell by column name. The N-prefixed member returns the stored Object untouched, DBNull
' included, and stores whatever it is given, so it is the way to test for DBNull or store it. Its
' typed partner passes the stored value through a NullReplace helper (NStr, NDec, NBool or NInt,
' matching its return type) and rethrows an InvalidCastException from that read as a
' StrongTypingException. Both setters write straight into the row, so a write through either
' member is seen by both getters.
Partial Public Class VZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns the cell as Object with no conversion, so a missing value comes back as
        ''' DBNull.Value. Callers can test that with IsDBNull or a comparison against DBNull.Value
        ''' before reading KashiHojoCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                ' The String indexer of DataRow looks the column up by name on every call.
                ' ColumnName is read at call time, so a renamed column is still found. There is no
                ' Try here, so errors such as reading a deleted row reach the caller unchanged.
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here empties the cell. The DataRow indexer converts the
                ' value to the column type, raises ColumnChanging and ColumnChanged, and moves an
                ' unchanged row that belongs to a table to Modified.
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell as NKashiHojoCode. It has no DebuggerNonUserCode attribute,
        ''' unlike the N-prefixed member, so the debugger steps into this getter and its conversion.
        ''' </summary>
        Public Property KashiHojoCode() As String
            Get
                ' The Try covers both the cell read and the helper call. Only an
                ' InvalidCastException from either one turns into the wrapped exception below.
                Try 
                    ' The result is whatever NStr makes of the raw cell. Nothing here checks for
                    ' DBNull first, so NStr alone decides what a missing value becomes.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated. Others, such as ArgumentException
                    ' for a column missing from the table, escape unchanged. The caught exception
                    ' is kept as InnerException, and the message text names the table and the
                    ' column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The string is boxed and stored as given. Unlike the getter, the write applies no
                ' NullReplace helper, and assigning Nothing passes a null reference to the DataRow
                ' indexer.
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw partner of KashiHojoName. Read this one when DBNull has to be told apart from the
        ''' string NStr maps it to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A write here is seen at once through NKashiHojoName, because both use the same indexer
        ''' slot.
        ''' </summary>
        Public Property KashiHojoName() As String
            Get
                Try 
                    ' Same route as KashiHojoCode: the cell is read by column name and handed to
                    ' NStr unchanged.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KashiHojoHyojiName. It has no Try, so it never raises
        ''' StrongTypingException; a missing value comes back as DBNull instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the return type is String, DBNull itself can never come back from this getter. A
        ''' missing value appears as whatever string NStr yields.
        ''' </summary>
        Public Property KashiHojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The two literals are joined with & into one continuous message, so the
                    ' caller sees a single unbroken text.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiHojoHyojiName' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns or stores the KashiBumonCode cell exactly as held, DBNull included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads KashiBumonCode through NStr. A cast failure inside that call surfaces as
        ''' StrongTypingException, with the original exception as its inner exception.
        ''' </summary>
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' No format check on the code happens on write. The value goes straight to the
                ' row, and only what the DataRow indexer itself checks applies.
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting DBNull.Value through this member blanks the name. The String setter of
        ''' KashiBumonName can only store a string or a null reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of the KashiBumonName cell; the Try and catch match the other String
        ''' properties.
        ''' </summary>
        Public Property KashiBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashiKyotsuhiBumon cell as Object, with no helper and no exception translation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKyotsuhiBumon() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKyotsuhiBumonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of KashiKyotsuhiBumon. Callers get the result of NStr, never the boxed cell.
        ''' </summary>
        Public Property KashiKyotsuhiBumon() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKyotsuhiBumonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKyotsuhiBumon' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKyotsuhiBumonColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NKashiInputKbnName1, 2 and 3 address three separate columns. Each setter changes only
        ''' its own cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiInputKbnName1.
        ''' </summary>
        Public Property KashiInputKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiInputKbnName1' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                ' Writing here leaves KashiInputKbnName2 and KashiInputKbnName3 untouched.
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the second of the three KashiInputKbnName columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiInputKbnName2, built like the first.
        ''' </summary>
        Public Property KashiInputKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiInputKbnName2' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the third KashiInputKbnName column; DBNull passes through both ways.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiInputKbnName3.
        ''' </summary>
        Public Property KashiInputKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiInputKbnName3' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns KashiZeiritsu boxed as whatever type the column stores, so callers cast it
        ''' themselves; DBNull is returned as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsu() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal is a value type, so this getter cannot report a missing value as Nothing. The
        ''' result is whatever NDec returns for the raw cell.
        ''' </summary>
        Public Property KashiZeiritsu() As Decimal
            Get
                Try 
                    ' Example: after KashiZeiritsu = 10.5D, the cell holds a boxed Decimal 10.5.
                    ' NKashiZeiritsu returns that box, and this line returns what NDec makes of
                    ' it.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and handed to the indexer, so this setter can only store a
                ' number. To make the cell DBNull, assign DBNull.Value through NKashiZeiritsu.
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiZeiritsuName and KashiZeiritsu are separate cells, so changing one through any
        ''' member does not update the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiZeiritsuName.
        ''' </summary>
        Public Property KashiZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiZeiritsuName' の値は DBNull です" &  _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KashiKazeiKbnName1, 2 and 3 are three distinct columns, each with its own raw and typed
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiKazeiKbnName1.
        ''' </summary>
        Public Property KashiKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKazeiKbnName1' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KashiKazeiKbnName2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiKazeiKbnName2; it is independent of the first and third names.
        ''' </summary>
        Public Property KashiKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKazeiKbnName2' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KashiKazeiKbnName3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiKazeiKbnName3.
        ''' </summary>
        Public Property KashiKazeiKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKazeiKbnName3' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For this column, only this member can store or return DBNull, because the Boolean pair
        ''' below works only with True and False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view through NBool. Like the Decimal and Integer properties, it cannot yield
        ''' Nothing, so telling a missing value apart from a real False needs NKashiKazeiYukoKbn.
        ''' </summary>
        Public Property KashiKazeiYukoKbn() As Boolean
            Get
                Try 
                    ' The raw cell goes to NBool unchanged. If the cell holds something NBool
                    ' cannot turn into a Boolean and it raises InvalidCastException, the catch
                    ' below wraps it.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiKazeiYukoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning True or False always stores a boxed Boolean. This setter cannot write
                ' DBNull.
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashiSeikyuYukoKbn cell; use it to clear the flag to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of KashiSeikyuYukoKbn through NBool.
        ''' </summary>
        Public Property KashiSeikyuYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSeikyuYukoKbn' の値は DBNull です" &  _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashiSeikyuKbnCode cell, returned in the column's own stored type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view through NInt. Example: KashiSeikyuKbnCode = 3 stores a boxed Integer 3, and
        ''' reading it back passes that box to NInt.
        ''' </summary>
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSeikyuKbnCode' の値は DBNull です" &  _
                            "。", e)
                End Try
            End Get
            Set
                ' If the column's data type is not Integer, the DataRow indexer converts the boxed
                ' Integer or raises ArgumentException.
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashiSeikyuKbnName cell; it is separate from the KashiSeikyuKbnCode cell, so the two
        ''' are not kept in step here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiSeikyuKbnName.
        ''' </summary>
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSeikyuKbnName' の値は DBNull です" &  _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KashiSeikyuKbnName2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiSeikyuKbnName2.
        ''' </summary>
        Public Property KashiSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSeikyuKbnName2' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to KashiSeikyuKbnName3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of KashiSeikyuKbnName3.
        ''' </summary>
        Public Property KashiSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'KashiSeikyuKbnName3' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw FusenTitle cell; DBNull passes through both ways.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.FusenTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of FusenTitle; a cast failure becomes StrongTypingException naming FusenTitle.
        ''' </summary>
        Public Property FusenTitle() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'FusenTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw FusenText cell, kept apart from FusenTitle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeDenpyo.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NStr view of FusenText.
        ''' </summary>
        Public Property FusenText() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeDenpyo.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeDenpyo' にある列 'FusenText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The text is stored as given. Any length limit set on the column is enforced by
                ' the DataRow indexer, not by this setter.
                Me(Me.tableV_ZaiShiwakeDenpyo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
