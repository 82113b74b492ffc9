' Exposes one row of the C_ZaiBumonGokeiZandaka table as typed properties, in pairs per column: an
' N-prefixed Object property that reads and writes the raw cell, and a Decimal property that
' converts the cell when read. Every accessor indexes the row by the column name taken from the
' row's tableC_ZaiBumonGokeiZandaka table object, so the row must belong to a table that has those
' columns. Each Decimal getter passes the raw value through NullReplace.NDec and then CType, and
' rethrows an InvalidCastException as StrongTypingException. Because Option Strict is Off, that
' CType from Object is a conversion done at run time rather than a checked cast. The amounts
' follow one naming pattern (Karikata, Kashikata, Hassei, Zandaka, HaifuHassei, HaifuRuikei)
' across the suffixes 11KessanNashi, 12KessanNashi, 13KessanNashi, 1 and 2.
Option Strict Off
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonGokeiZandakaData
	Inherits DataSet
	
	Partial Public Class C_ZaiBumonGokeiZandakaRow
		Inherits DataRow
		
		''' <summary>
		''' Decimal view of the KarikataHasseiGaku11KessanNashi cell. Every Decimal getter below
		''' reads the same way, so a change to how empty or unconvertible cells are handled has to
		''' be repeated in each copy.
		''' </summary>
		Public Property KarikataHasseiGaku11KessanNashi() As Decimal
			Get 
				Try 
					' NDec receives the cell exactly as stored, DBNull.Value included. CType then
					' converts its result at run time, so a stored 1500 comes back as 1500D, and a
					' result that cannot be read as a Decimal raises InvalidCastException.
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					' Only InvalidCastException is wrapped; an ArgumentException from the indexer,
					' raised when the column name is not in the row's table, passes through
					' unchanged. The message text is the same for every failed conversion, so the
					' original exception, kept as InnerException, is where the real cause is
					' found.
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				' The setter can only store a Decimal, so it can never put DBNull into the cell;
				' clearing a cell has to go through an N-prefixed Object property instead.
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the Kashikata 11KessanNashi cell: it returns whatever the cell holds,
		''' DBNull.Value included, with no NDec call and no conversion. Callers that need to see
		''' DBNull itself read this one, because the Decimal twin always passes the value through
		''' NDec first.
		''' </summary>
		Public Property NKashikataHasseiGaku11KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
			End Get
			Set
				' Any Object is accepted here, so assigning DBNull.Value empties the cell. A value
				' the column's DataType cannot take is rejected by the DataRow indexer with an
				' exception rather than stored.
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Shares its cell with NKashikataHasseiGaku11KessanNashi, so a write through either
		''' property is what the other reads next.
		''' </summary>
		Public Property KashikataHasseiGaku11KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Each get or set indexes the row by the column's name, which the DataRow resolves through
		''' the table's column collection on every call.
		''' </summary>
		Public Property NHasseiGaku11KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' The setter writes only this one cell. Related amounts such as the Karikata and Kashikata
		''' cells of the same group are not updated with it.
		''' </summary>
		Public Property HasseiGaku11KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Returns the stored cell as it is. In a newly added row, a cell that was never set comes
		''' back as DBNull.Value unless its column has a DefaultValue.
		''' </summary>
		Public Property NZandaka11KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Worked case: if the cell holds 2500.75, NZandaka11KessanNashi returns the boxed 2500.75
		''' and this property returns 2500.75D. Assigning 100 here stores a boxed Decimal 100, which
		''' both properties then report.
		''' </summary>
		Public Property Zandaka11KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Raw twin of HaifuHasseiGaku11KessanNashi, reading and writing the same cell without
		''' conversion.
		''' </summary>
		Public Property NHaifuHasseiGaku11KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' When the runtime conversion fails, callers catching InvalidCastException from this
		''' getter will not see it, because it arrives wrapped as StrongTypingException.
		''' </summary>
		Public Property HaifuHasseiGaku11KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Raw twin of HaifuRuikeiGaku11KessanNashi.
		''' </summary>
		Public Property NHaifuRuikeiGaku11KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' HaifuRuikei and HaifuHassei are separate columns, so setting one leaves the other as it
		''' was.
		''' </summary>
		Public Property HaifuRuikeiGaku11KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' The 12KessanNashi group repeats the 11KessanNashi layout column for column, each amount
		''' again with an Object twin that reads the cell raw and a Decimal twin that converts it.
		''' </summary>
		Public Property NKarikataHasseiGaku12KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Reads the Karikata 12KessanNashi cell through the same NDec and CType path. Its value is
		''' independent of the 11KessanNashi cell of the same name.
		''' </summary>
		Public Property KarikataHasseiGaku12KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				' On a row inside BeginEdit, this write goes into the proposed version until
				' EndEdit or CancelEdit. Outside an edit, the DataRow applies it at once.
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NKashikataHasseiGaku12KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
			End Get
			Set
				' DBNull.Value written here makes the cell empty, and the Decimal twin then hands
				' that DBNull to NDec on its next read.
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property KashikataHasseiGaku12KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NHasseiGaku12KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Same conversion as the other Decimal getters; a failure surfaces as
		''' StrongTypingException, with the original exception kept inside it.
		''' </summary>
		Public Property HasseiGaku12KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the Zandaka 12KessanNashi cell.
		''' </summary>
		Public Property NZandaka12KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Worked case: a cell holding 0 and an empty cell both reach NDec, and only what NDec
		''' returns for DBNull decides whether this getter gives 0D or throws; NZandaka12KessanNashi
		''' shows which of the two the cell holds.
		''' </summary>
		Public Property Zandaka12KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NHaifuHasseiGaku12KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Converts the HaifuHassei 12KessanNashi cell, using the same NDec and CType steps as each
		''' Decimal getter in this class.
		''' </summary>
		Public Property HaifuHasseiGaku12KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NHaifuRuikeiGaku12KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Setting this property changes only the HaifuRuikei 12KessanNashi cell; no other total in
		''' the row is recalculated here.
		''' </summary>
		Public Property HaifuRuikeiGaku12KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' The 13KessanNashi group follows with the same six amounts and the same pairing of raw
		''' and converting properties.
		''' </summary>
		Public Property NKarikataHasseiGaku13KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property KarikataHasseiGaku13KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NKashikataHasseiGaku13KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Reads the Kashikata 13KessanNashi cell; NKashikataHasseiGaku13KessanNashi just above
		''' gives the unconverted value of the same cell.
		''' </summary>
		Public Property KashikataHasseiGaku13KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NHasseiGaku13KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Converts the Hassei 13KessanNashi cell on every read; nothing is cached, so the result
		''' always reflects the current cell.
		''' </summary>
		Public Property HasseiGaku13KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NZandaka13KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' The Zandaka 13KessanNashi cell is read through NDec and CType and written as a boxed
		''' Decimal, the same round trip as the Zandaka cells of the other groups.
		''' </summary>
		Public Property Zandaka13KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NHaifuHasseiGaku13KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property HaifuHasseiGaku13KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		Public Property NHaifuRuikeiGaku13KessanNashi() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Last property of the 13KessanNashi group, following the same read and write pattern as
		''' the HaifuRuikei properties of the earlier groups.
		''' </summary>
		Public Property HaifuRuikeiGaku13KessanNashi() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' From here on the suffix drops KessanNashi: groups 1 and 2 use plainly numbered columns
		''' such as KarikataHasseiGaku1Column, which are cells separate from the KessanNashi ones.
		''' </summary>
		Public Property NKarikataHasseiGaku1() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Example: a stored 300 is returned as 300D, while the 11KessanNashi Karikata cell of the
		''' same row keeps its own value.
		''' </summary>
		Public Property KarikataHasseiGaku1() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1Column.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		Public Property NKashikataHasseiGaku1() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		Public Property KashikataHasseiGaku1() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1Column.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		Public Property NHasseiGaku1() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Hassei group 1 cell, converted on read; an empty cell is passed to NDec before CType
		''' ever sees it.
		''' </summary>
		Public Property HasseiGaku1() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1Column.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		Public Property NZandaka1() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1Column.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Writing 0 here stores a real Decimal 0, which NZandaka1 then returns as a boxed 0 rather
		''' than DBNull.Value.
		''' </summary>
		Public Property Zandaka1() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1Column.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1Column.ColumnName) = Value
			End Set
		End Property

		Public Property NHaifuHasseiGaku1() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' HaifuHassei group 1 cell, read and written with the same conversion and wrapping as the
		''' other Decimal getters.
		''' </summary>
		Public Property HaifuHasseiGaku1() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1Column.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1Column.ColumnName) = Value
			End Set
		End Property

		Public Property NHaifuRuikeiGaku1() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' The HaifuRuikei group 1 cell is independent of the HaifuRuikei cells of the KessanNashi
		''' groups.
		''' </summary>
		Public Property HaifuRuikeiGaku1() As Decimal
			Get 
				Try 
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Group 2 starts with the same Karikata and Kashikata pattern, each amount again paired
		''' with an Object twin.
		''' </summary>
		Public Property NKarikataHasseiGaku2() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2Column.ColumnName) = Value
			End Set
		End Property

		Public Property KarikataHasseiGaku2() As Decimal
			Get 
				Try 
					' Reads the Karikata group 2 cell through NDec and then the runtime CType,
					' like every Decimal getter in this class.
					Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2Column.ColumnName)),Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("値は DBNull です。",e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2Column.ColumnName) = Value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the Kashikata group 2 cell; reads return DBNull.Value unchanged, and
		''' writes go straight into the cell, where the DataRow indexer checks them against the
		''' column's DataType.
		''' </summary>
		Public Property NKashikataHasseiGaku2() As Object
			Get 
				Return Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2Column.ColumnName) = Value
			End Set
		End Property

	End Class

End Class
