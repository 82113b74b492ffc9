' Gives each row of the C_ZaiGokeiKamokuZandaka table typed and untyped access to its columns, as
' part of the partial CZaiGokeiKamokuZandakaData DataSet. Every column is exposed as a pair: an
' N-prefixed Object property that reads and writes the raw cell, DBNull included, and a typed
' property that converts the cell through NInt, NStr or NDec from the imported NullReplace module.
' Both members of a pair reach the same cell by looking up the column's ColumnName on the row's
' table, so a write through one is seen by the other. Typed getters turn an InvalidCastException
' from conversion into a StrongTypingException, and setters write straight into the row without
' any conversion helper.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace


Partial Public Class CZaiGokeiKamokuZandakaData
    Inherits System.Data.DataSet
    
    Partial Public Class C_ZaiGokeiKamokuZandakaRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Raw accessor for GokeiCode. It returns whatever the cell holds, including DBNull.Value,
        ''' so a caller can test for a missing value before using the typed GokeiCode property.
        ''' </summary>
        Public Property NGokeiCode() As Object
            Get
                ' The column is found by name on every call through the DataRow string indexer.
                ' The name comes from the table's GokeiCodeColumn, so a change to that column's
                ' ColumnName is picked up here too.
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here is the way to clear the cell, because the typed
                ' Integer setter cannot store DBNull. The DataRow raises an error if the value
                ' cannot be stored in the column's data type.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell as NGokeiCode. For example, after GokeiCode = 7 the cell
        ''' holds a boxed Integer 7, and NGokeiCode returns that same value.
        ''' </summary>
        Public Property GokeiCode() As Integer
            Get
                ' The Try covers only the read-side conversion. Setters have no handler, so a bad
                ' assignment surfaces as the DataRow's own exception.
                Try 
                    ' The raw cell goes through NInt before it is returned. What a DBNull cell
                    ' yields depends on NInt, and only an InvalidCastException raised during this
                    ' call is caught.
                    Return NInt(Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The original exception is kept as InnerException. As a result, callers can
                    ' catch the single StrongTypingException type for every typed getter in this
                    ' row.
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writes the Integer boxed into the cell without passing it through NInt. The
                ' conversion helpers are used only when reading.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object accessor for GokeiCodeChar, which is a separate column from GokeiCode.
        ''' Nothing in this row keeps the two cells in step.
        ''' </summary>
        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of GokeiCodeChar, read through NStr. Writing Nothing here hands Nothing to
        ''' the DataRow indexer rather than DBNull.Value, so use NGokeiCodeChar with DBNull.Value to
        ''' clear the cell explicitly.
        ''' </summary>
        Public Property GokeiCodeChar() As String
            Get
                Try 
                    ' Same conversion pattern as GokeiCode, with NStr in place of NInt. The catch
                    ' below fires only if NStr itself raises an InvalidCastException.
                    Return NStr(Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeCharColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped GokeiHyojiName cell, returned as stored so a caller can tell DBNull apart from a
        ''' string value.
        ''' </summary>
        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of GokeiHyojiName, following the same pattern as GokeiCodeChar: read through
        ''' NStr, write directly.
        ''' </summary>
        Public Property GokeiHyojiName() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the YosoKbn cell. Like every N-prefixed member, it bypasses the
        ''' NullReplace helpers entirely.
        ''' </summary>
        Public Property NYosoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.YosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' YosoKbn is exposed as String, so its getter uses NStr. A cell of another type is left to
        ''' NStr to convert or reject.
        ''' </summary>
        Public Property YosoKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiGokeiKamokuZandaka.YosoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KariKashiKbn cell as Object, for DBNull checks or for clearing the value.
        ''' </summary>
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of KariKashiKbn, with the same shape as YosoKbn.
        ''' </summary>
        Public Property KariKashiKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiGokeiKamokuZandaka.KariKashiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw BSPLKbn cell, useful for a null check before reading the typed property.
        ''' </summary>
        Public Property NBSPLKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.BSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of BSPLKbn. A caller sees a conversion failure only as the getter's
        ''' StrongTypingException.
        ''' </summary>
        Public Property BSPLKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiGokeiKamokuZandaka.BSPLKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw HyoKbn cell as Object.
        ''' </summary>
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of HyoKbn, read through NStr and written directly.
        ''' </summary>
        Public Property HyoKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiGokeiKamokuZandaka.HyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw LevelKbn cell. Unlike the other Kbn columns in this row, its typed property is
        ''' Integer rather than String.
        ''' </summary>
        Public Property NLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.LevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of LevelKbn via NInt, so comparisons on it are numeric rather than textual.
        ''' For example, a cell holding 2 reads back as the Integer 2.
        ''' </summary>
        Public Property LevelKbn() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiGokeiKamokuZandaka.LevelKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw SeifuKbn cell as Object.
        ''' </summary>
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SeifuKbn, read through NStr.
        ''' </summary>
        Public Property SeifuKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiGokeiKamokuZandaka.SeifuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw ShukeisakiNaibuID cell. A DBNull value can be seen here directly, without going
        ''' through NInt.
        ''' </summary>
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of ShukeisakiNaibuID through NInt. Assigning a value stores the boxed
        ''' Integer directly.
        ''' </summary>
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiGokeiKamokuZandaka.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KishuZandaka cell. From this column on, every typed property in the row is Decimal.
        ''' </summary>
        Public Property NKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KishuZandaka via NDec. Test row.NKishuZandaka Is DBNull.Value first when
        ''' the caller needs to distinguish DBNull, since NDec decides what a DBNull cell reads as.
        ''' </summary>
        Public Property KishuZandaka() As Decimal
            Get
                Try 
                    ' For the amount columns, NDec replaces NInt and NStr, and the same
                    ' InvalidCastException-to-StrongTypingException wrapping applies.
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KishuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Stores the Decimal boxed, with no rounding or range check in this setter.
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the first numbered KessanNashi amount. Each number has its own separate
        ''' columns, and nothing here derives one column from another.
        ''' </summary>
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku1KessanNashi, read via NDec.
        ''' </summary>
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashikataHasseiGaku1KessanNashi cell as Object.
        ''' </summary>
        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku1KessanNashi via NDec. Values are written through
        ''' with no validation.
        ''' </summary>
        Public Property KashikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw HasseiGaku1KessanNashi cell as Object.
        ''' </summary>
        Public Property NHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HasseiGaku1KessanNashi is a stored column, not computed from the Karikata and Kashikata
        ''' values. Setting those values leaves this one unchanged.
        ''' </summary>
        Public Property HasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Zandaka1KessanNashi cell as Object.
        ''' </summary>
        Public Property NZandaka1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zandaka1KessanNashi is also stored as is. Nothing in this row recalculates it from
        ''' KishuZandaka or the group 1 amounts, so any agreement between them rests on whoever
        ''' fills the row.
        ''' </summary>
        Public Property Zandaka1KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KarikataHasseiGaku2KessanNashi cell. Group 2 mirrors group 1 column for column.
        ''' </summary>
        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku2KessanNashi, read via NDec.
        ''' </summary>
        Public Property KarikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashikataHasseiGaku2KessanNashi cell as Object.
        ''' </summary>
        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku2KessanNashi via NDec, written directly on set.
        ''' </summary>
        Public Property KashikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw HasseiGaku2KessanNashi cell as Object.
        ''' </summary>
        Public Property NHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of HasseiGaku2KessanNashi. Like group 1, it is stored rather than derived.
        ''' </summary>
        Public Property HasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Zandaka2KessanNashi cell as Object.
        ''' </summary>
        Public Property NZandaka2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Zandaka2KessanNashi, independent of the group 1 balance and of
        ''' KishuZandaka.
        ''' </summary>
        Public Property Zandaka2KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KarikataHasseiGaku3KessanNashi cell. Group 3 repeats the same column layout as
        ''' groups 1 and 2.
        ''' </summary>
        Public Property NKarikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku3KessanNashi, read via NDec.
        ''' </summary>
        Public Property KarikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashikataHasseiGaku3KessanNashi cell as Object.
        ''' </summary>
        Public Property NKashikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku3KessanNashi via NDec.
        ''' </summary>
        Public Property KashikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw HasseiGaku3KessanNashi cell as Object.
        ''' </summary>
        Public Property NHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of HasseiGaku3KessanNashi, stored independently of the Karikata and
        ''' Kashikata columns.
        ''' </summary>
        Public Property HasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Zandaka3KessanNashi cell as Object.
        ''' </summary>
        Public Property NZandaka3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Zandaka3KessanNashi. A conversion failure surfaces as
        ''' StrongTypingException, as in every other typed getter.
        ''' </summary>
        Public Property Zandaka3KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KarikataHasseiGaku4KessanNashi cell as Object.
        ''' </summary>
        Public Property NKarikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KarikataHasseiGaku4KessanNashi, read via NDec.
        ''' </summary>
        Public Property KarikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw KashikataHasseiGaku4KessanNashi cell as Object.
        ''' </summary>
        Public Property NKashikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KashikataHasseiGaku4KessanNashi via NDec, written directly on set.
        ''' </summary>
        Public Property KashikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw HasseiGaku4KessanNashi cell. Reading through this member never involves NDec, so a
        ''' DBNull value is returned unchanged.
        ''' </summary>
        Public Property NHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
