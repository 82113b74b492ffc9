' Gives each row of the ZaiGokeiKamokuZandaka table typed access to its amount columns, usually
' through two properties per column. The N-prefixed property reads and writes the raw cell as
' Object, so DBNull passes through unchanged. The Decimal property passes the raw cell through
' NullReplace.NDec and rethrows any InvalidCastException as a StrongTypingException, keeping the
' original as the inner exception. Both members of a pair find their DataColumn through the row's
' tableC_ZaiGokeiKamokuZandaka field and index the row by that column's ColumnName, so they share
' one stored value and keep no state of their own. The columns come in Karikata, Kashikata,
' HasseiGaku and Zandaka groups, numbered 10 to 13 with a KessanNashi suffix and then 1 to 3
' without it.
Partial Public Class CZaiGokeiKamokuZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiGokeiKamokuZandakaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Decimal view of HasseiGaku10KessanNashiColumn. Its setter takes a Decimal, so it can
        ''' never store DBNull; clearing this cell needs an Object-typed write to the same column.
        ''' </summary>
        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                ' The Try covers both the cell read and the NDec call. An InvalidCastException
                ' from either one becomes a StrongTypingException. Any other exception passes
                ' through unchanged, such as the ArgumentException the DataRow indexer raises for
                ' a column name it cannot find.
                Try 
                    ' The column name is read from the column object on every call rather than
                    ' cached, so the lookup always uses the table's current name. The cell is
                    ' handed to NDec as Object, and whatever Decimal NDec produces is returned.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Wrapping keeps the original InvalidCastException as the inner exception, so
                    ' a caller that catches StrongTypingException can still see which conversion
                    ' failed.
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, which raises the table's
                ' column-change events and updates RowState under the usual DataSet rules. It
                ' bypasses NDec, so a written value is stored as given and is only converted
                ' later, when it is read.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of Zandaka10KessanNashiColumn. An empty cell comes back as DBNull.Value,
        ''' so callers can test for it before reading Zandaka10KessanNashi, which uses the same
        ''' cell.
        ''' </summary>
        Public Property NZandaka10KessanNashi() As Object
            Get
                ' Nothing is converted here and no exception is translated; the boxed cell value
                ' is returned exactly as the DataRow holds it.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName)
            End Get
            Set
                ' Accepts any Object, including DBNull.Value to empty the cell. The DataRow
                ' converts the value to the column's data type or throws if it cannot, so a bad
                ' value fails at assignment and not at a later read.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of NZandaka10KessanNashi. Both properties index the same cell, so a
        ''' write through either one is seen by the other at once.
        ''' </summary>
        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try 
                    ' Unlike NZandaka10KessanNashi, this read always goes through NDec. What an
                    ' empty cell yields here therefore depends on NDec and not on this class.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' For example, setting 1500 here stores a boxed 1500 in
                ' Zandaka10KessanNashiColumn, and NZandaka10KessanNashi then returns that boxed
                ' 1500 with no NDec step.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KarikataHasseiGaku11KessanNashiColumn. It opens the 11 group, whose four
        ''' columns (Karikata, Kashikata, HasseiGaku, Zandaka) each get their own Object and Decimal
        ''' pair.
        ''' </summary>
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                ' Returns DBNull.Value unchanged for an empty cell; the Decimal property on this
                ' column is the one that calls NDec.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                ' Writing here changes what KarikataHasseiGaku11KessanNashi returns next, because
                ' both properties index this column's cell.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This getter throws StrongTypingException only when an InvalidCastException occurs while
        ''' the cell is read or inside NDec. Which values NDec rejects is decided by that library,
        ''' not by this class.
        ''' </summary>
        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    ' Nothing checks the cell's type before NDec is called. If the column's data
                    ' type on the table changes, the value reaching NDec changes too.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' To empty this cell, assign DBNull.Value through
                ' NKarikataHasseiGaku11KessanNashi; this setter only accepts Decimal.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Both accessors look up the column by its ColumnName on each call. A column renamed after
        ''' the table is built is still found, because the name is read from the column object every
        ''' time.
        ''' </summary>
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the Kashikata amount in the 11 group. It shares its cell with
        ''' NKashikataHasseiGaku11KessanNashi, so the two must be kept on the same column reference
        ''' if either one is changed.
        ''' </summary>
        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    ' Only InvalidCastException is translated. An exception of any other type
                    ' raised by NDec reaches the caller unwrapped.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to HasseiGaku11KessanNashiColumn, the third column of the 11 group.
        ''' </summary>
        Public Property NHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to HasseiGaku11KessanNashiColumn. Neither accessor computes anything, so
        ''' the stored amount comes from whatever code last wrote the cell.
        ''' </summary>
        Public Property HasseiGaku11KessanNashi() As Decimal
            Get
                Try 
                    ' The cell is read and converted in a single expression, so the getter does
                    ' not see a partly converted value; the DataRow returns its current cell
                    ' content.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of Zandaka11KessanNashiColumn. Callers that must tell an empty cell
        ''' apart from a stored value read this property instead of Zandaka11KessanNashi.
        ''' </summary>
        Public Property NZandaka11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka11KessanNashiColumn, the last column of the 11 group.
        ''' </summary>
        Public Property Zandaka11KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' The setter stores the value directly and performs no range or sign check; any
                ' Decimal the column type accepts is kept as given.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Opens the 12 group with the same four columns and the same Object and Decimal pairing as
        ''' the 11 group, each pair bound to a column with 12 in its name.
        ''' </summary>
        Public Property NKarikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku12KessanNashiColumn; the getter's conversion and
        ''' exception rules match the other Decimal properties in this class.
        ''' </summary>
        Public Property KarikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku12KessanNashiColumn; DBNull passes through this pair
        ''' member both when reading and when writing.
        ''' </summary>
        Public Property NKashikataHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku12KessanNashiColumn. The getter can throw, so a
        ''' caller that expects empty cells should check NKashikataHasseiGaku12KessanNashi first.
        ''' </summary>
        Public Property KashikataHasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku12KessanNashiColumn; the value returned is the boxed cell value,
        ''' not a copy converted to Decimal.
        ''' </summary>
        Public Property NHasseiGaku12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku12KessanNashiColumn, sharing its cell with
        ''' NHasseiGaku12KessanNashi.
        ''' </summary>
        Public Property HasseiGaku12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Zandaka12KessanNashiColumn; writing DBNull.Value here empties the cell
        ''' that Zandaka12KessanNashi reads.
        ''' </summary>
        Public Property NZandaka12KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka12KessanNashiColumn. Reads go through NDec and writes store the
        ''' Decimal directly, so a value written here and read back is the value NDec produces from
        ''' it.
        ''' </summary>
        Public Property Zandaka12KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Opens the 13 group, the last one with the KessanNashi suffix, built from the same four
        ''' column kinds.
        ''' </summary>
        Public Property NKarikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku13KessanNashiColumn with the same NDec conversion and
        ''' StrongTypingException wrapping as the other Decimal properties.
        ''' </summary>
        Public Property KarikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku13KessanNashiColumn; no exception handling is needed
        ''' here because the value is never cast.
        ''' </summary>
        Public Property NKashikataHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku13KessanNashiColumn; its setter cannot empty the
        ''' cell.
        ''' </summary>
        Public Property KashikataHasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku13KessanNashiColumn in the 13 group.
        ''' </summary>
        Public Property NHasseiGaku13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku13KessanNashiColumn; writing through either member of this
        ''' pair changes what the other one reads.
        ''' </summary>
        Public Property HasseiGaku13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Zandaka13KessanNashiColumn, returning DBNull.Value unchanged for an empty
        ''' cell.
        ''' </summary>
        Public Property NZandaka13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka13KessanNashiColumn, the last column of the 13 group.
        ''' </summary>
        Public Property Zandaka13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' From here on the columns drop the KessanNashi suffix and are numbered 1 to 3. The access
        ''' pattern is unchanged: the raw Object member comes first and the Decimal member second.
        ''' </summary>
        Public Property NKarikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku1Column. This is a separate column from
        ''' KarikataHasseiGaku11KessanNashiColumn, so writing one never changes the other.
        ''' </summary>
        Public Property KarikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku1Column in the 1 group.
        ''' </summary>
        Public Property NKashikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku1Column, converted through NDec on every read.
        ''' </summary>
        Public Property KashikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku1Column; assigning DBNull.Value here is how the cell is emptied.
        ''' </summary>
        Public Property NHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku1Column. If NDec raises an InvalidCastException, the caller
        ''' receives a StrongTypingException instead.
        ''' </summary>
        Public Property HasseiGaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Zandaka1Column, closing the 1 group.
        ''' </summary>
        Public Property NZandaka1() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka1Column. For example, after NZandaka1 is set to a boxed 250, this
        ''' getter returns the Decimal that NDec produces from that value.
        ''' </summary>
        Public Property Zandaka1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Opens the 2 group, whose Karikata, Kashikata, HasseiGaku and Zandaka columns follow the
        ''' same pairing.
        ''' </summary>
        Public Property NKarikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku2Column, sharing its cell with NKarikataHasseiGaku2.
        ''' </summary>
        Public Property KarikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku2Column; reads never throw StrongTypingException.
        ''' </summary>
        Public Property NKashikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku2Column; a Decimal setter cannot store DBNull.
        ''' </summary>
        Public Property KashikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku2Column in the 2 group.
        ''' </summary>
        Public Property NHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku2Column, converted through NDec on each read.
        ''' </summary>
        Public Property HasseiGaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Zandaka2Column; DBNull passes through in both directions.
        ''' </summary>
        Public Property NZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka2Column, closing the 2 group.
        ''' </summary>
        Public Property Zandaka2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Opens the 3 group with KarikataHasseiGaku3Column.
        ''' </summary>
        Public Property NKarikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku3Column; an InvalidCastException is wrapped as a
        ''' StrongTypingException.
        ''' </summary>
        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KashikataHasseiGaku3Column.
        ''' </summary>
        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku3Column, sharing its cell with NKashikataHasseiGaku3.
        ''' </summary>
        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku3Column; this member can store DBNull.Value, which HasseiGaku3's
        ''' Decimal setter cannot.
        ''' </summary>
        Public Property NHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of HasseiGaku3Column, converted through NDec on every read.
        ''' </summary>
        Public Property HasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Zandaka3Column. It returns and accepts DBNull.Value without
        ''' conversion, like every N-prefixed property in this class.
        ''' </summary>
        Public Property NZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
