' Gives typed access to the amount columns of one result row, mostly as pairs of properties over
' the same cell. The N-prefixed property of a pair reads and writes the stored value as a plain
' Object, while the Decimal property passes that value through NullReplace.NDec on the way out.
' Both properties of a pair find their cell by the column's ColumnName on the row's table field,
' so a write through one is seen at once through the other. Columns are grouped by a numeric
' suffix and hold amounts such as KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka,
' HaifuHasseiGaku and HaifuRuikeiGaku. An InvalidCastException raised while reading a Decimal
' property comes back as a StrongTypingException, and other exceptions pass through unchanged.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits DataRow
        
        ''' <summary>
        ''' Decimal view of the suffix 2 KashikataHasseiGaku column. This is the pattern every
        ''' Decimal property in this row repeats: the getter converts the stored cell, and the
        ''' setter writes straight into it.
        ''' </summary>
        Public Property KashikataHasseiGaku2() As Decimal
            Get
                ' The Try wraps only the read and the conversion. The setter below has no handler,
                ' so an error from a bad write reaches the caller as the DataRow raised it.
                Try 
                    ' Each call looks up the cell by column name through the row's indexer and
                    ' hands the raw value to NullReplace.NDec. Option Strict Off lets the result
                    ' narrow to Decimal implicitly, and a conversion that fails at run time raises
                    ' InvalidCastException, which the Catch below handles.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2Column.ColumnName))
                Catch e As System.InvalidCastException
                    ' The original exception becomes the InnerException, so the cause survives the
                    ' rethrow. Other errors from the indexer, such as reading a deleted row, are
                    ' not InvalidCastException and are not converted here.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and stored through the DataRow indexer. The indexer
                ' converts it to the column's DataType and raises the table's column-change
                ' events. Outside a BeginEdit block the change goes straight into the row's
                ' current version.
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 2 HasseiGaku cell. It returns whatever the cell holds,
        ''' including DBNull.Value, without conversion, so a caller can test for an empty cell
        ''' before relying on HasseiGaku2.
        ''' </summary>
        Public Property NHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2Column.ColumnName)
            End Get
            Set
                ' This setter accepts any object, so it is the one that can put DBNull.Value back
                ' into the cell. The DataRow indexer throws ArgumentException if the value cannot
                ' be converted to the column's DataType.
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the same cell as NHasseiGaku2. With a Decimal column, setting
        ''' HasseiGaku2 = 1500 stores 1500D, and NHasseiGaku2 then returns that value boxed as an
        ''' Object.
        ''' </summary>
        Public Property HasseiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2Column.ColumnName))
                Catch e As System.InvalidCastException
                    ' The message text is the same for every property in this row, so the property
                    ' that failed shows only in the stack trace, not in the message.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 2 Zandaka cell, which is the same storage that Zandaka2 reads
        ''' through NDec.
        ''' </summary>
        Public Property NZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2Column.ColumnName)
            End Get
            Set
                ' The value is stored as given, after the DataRow's conversion to the column type.
                ' No rounding or range check happens in this row.
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 2 Zandaka cell. Because the lookup goes by ColumnName,
        ''' renaming the column on the table keeps this property and NZandaka2 pointed at the same
        ''' cell.
        ''' </summary>
        Public Property Zandaka2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 2 HaifuHasseiGaku cell, paired with HaifuHasseiGaku2.
        ''' </summary>
        Public Property NHaifuHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 2 HaifuHasseiGaku cell. Nothing here links it to the
        ''' HaifuRuikeiGaku2 total, so callers that keep the two consistent must set both
        ''' themselves.
        ''' </summary>
        Public Property HaifuHasseiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 2 HaifuRuikeiGaku cell.
        ''' </summary>
        Public Property NHaifuRuikeiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 2 HaifuRuikeiGaku cell. Like every Decimal getter here, it
        ''' reads the cell afresh on each call and caches nothing.
        ''' </summary>
        Public Property HaifuRuikeiGaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 3 group starts here with KarikataHasseiGaku. Its Object view leaves the
        ''' stored value, empty or not, unconverted.
        ''' </summary>
        Public Property NKarikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 3 KarikataHasseiGaku cell, following the same
        ''' read-convert-wrap pattern as the suffix 2 properties.
        ''' </summary>
        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Writing 0 here stores a zero amount. Clearing the cell instead requires
                ' assigning DBNull.Value through NKarikataHasseiGaku3.
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 3 KashikataHasseiGaku cell.
        ''' </summary>
        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 3 KashikataHasseiGaku cell. No code in this row relates it to
        ''' the Karikata amount of the same group.
        ''' </summary>
        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 3 HasseiGaku cell.
        ''' </summary>
        Public Property NHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 3 HasseiGaku cell. The row computes nothing itself: if this
        ''' value should derive from the Karikata and Kashikata amounts, that arithmetic happens
        ''' wherever the row is filled.
        ''' </summary>
        Public Property HasseiGaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 3 Zandaka cell.
        ''' </summary>
        Public Property NZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 3 Zandaka cell.
        ''' </summary>
        Public Property Zandaka3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 3 HaifuHasseiGaku cell.
        ''' </summary>
        Public Property NHaifuHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 3 HaifuHasseiGaku cell.
        ''' </summary>
        Public Property HaifuHasseiGaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 3 HaifuRuikeiGaku cell.
        ''' </summary>
        Public Property NHaifuRuikeiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 3 HaifuRuikeiGaku cell.
        ''' </summary>
        Public Property HaifuRuikeiGaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 4 group starts here with the Object view of its KarikataHasseiGaku cell.
        ''' </summary>
        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 4 KarikataHasseiGaku cell. A wrong column reference in any
        ''' getter or setter would silently read or write another group's cell, because every
        ''' property resolves its cell by name at run time.
        ''' </summary>
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 4 KashikataHasseiGaku cell.
        ''' </summary>
        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 4 KashikataHasseiGaku cell.
        ''' </summary>
        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 4 HasseiGaku cell.
        ''' </summary>
        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 4 HasseiGaku cell.
        ''' </summary>
        Public Property HasseiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 4 Zandaka cell.
        ''' </summary>
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 4 Zandaka cell.
        ''' </summary>
        Public Property Zandaka4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 4 HaifuHasseiGaku cell.
        ''' </summary>
        Public Property NHaifuHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 4 HaifuHasseiGaku cell.
        ''' </summary>
        Public Property HaifuHasseiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 4 HaifuRuikeiGaku cell.
        ''' </summary>
        Public Property NHaifuRuikeiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 4 HaifuRuikeiGaku cell.
        ''' </summary>
        Public Property HaifuRuikeiGaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 5 group starts here with the Object view of its KarikataHasseiGaku cell.
        ''' </summary>
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 5 KarikataHasseiGaku cell.
        ''' </summary>
        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 5 KashikataHasseiGaku cell.
        ''' </summary>
        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 5 KashikataHasseiGaku cell.
        ''' </summary>
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 5 HasseiGaku cell.
        ''' </summary>
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 5 HasseiGaku cell.
        ''' </summary>
        Public Property HasseiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 5 Zandaka cell.
        ''' </summary>
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 5 Zandaka cell.
        ''' </summary>
        Public Property Zandaka5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 5 HaifuHasseiGaku cell.
        ''' </summary>
        Public Property NHaifuHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 5 HaifuHasseiGaku cell.
        ''' </summary>
        Public Property HaifuHasseiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 5 HaifuRuikeiGaku cell.
        ''' </summary>
        Public Property NHaifuRuikeiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 5 HaifuRuikeiGaku cell.
        ''' </summary>
        Public Property HaifuRuikeiGaku5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The suffix 6 group starts here with the Object view of its KarikataHasseiGaku cell.
        ''' </summary>
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 6 KarikataHasseiGaku cell.
        ''' </summary>
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 6 KashikataHasseiGaku cell.
        ''' </summary>
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 6 KashikataHasseiGaku cell.
        ''' </summary>
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 6 HasseiGaku cell.
        ''' </summary>
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the suffix 6 HasseiGaku cell.
        ''' </summary>
        Public Property HasseiGaku6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6Column.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object view of the suffix 6 Zandaka cell. It returns the stored value as is, so an empty
        ''' cell comes back as DBNull.Value rather than as a number.
        ''' </summary>
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6Column.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here empties the suffix 6 Zandaka cell. Any other value
                ' must convert to the column's DataType, or the DataRow indexer throws.
                Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
