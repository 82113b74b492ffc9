' Gives the row type of this data set named properties in place of column-name lookups. Most
' columns get a pair of properties: an N-prefixed Object property that reads and writes the raw
' cell as stored, including DBNull.Value, and a typed property that sends the raw cell through a
' NullReplace helper and converts the result with CType. Each access finds its column through the
' row's table field and the column's ColumnName, so both properties of a pair always touch the
' same cell. Nothing is cached in the row, and no call order is needed beyond the row being
' attached to its table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class CZaiBumonHojoZandakaData
    Inherits System.Data.DataSet

#Region "declaration"
    Partial Public Class C_ZaiBumonHojoZandakaRow
        Inherits DataRow

#Region "members"

#End Region 'members

#Region "Properties &Methods"
        ''' <summary>
        ''' Raw accessor for the HojoNaibuID column. It returns whatever the cell holds,
        ''' DBNull.Value included, so callers can test for a missing value before using the typed
        ''' HojoNaibuID property.
        ''' </summary>
        Public Property NHojoNaibuID() As Object
            Get
                ' The column name is read from the table's column object on every call rather than
                ' written as a literal, so the row and table cannot disagree on the name.
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the only way in this pair to clear the cell. The
                ' typed setter below can only store an Integer.
                Me(Me.tableC_ZaiBumonHojoZandaka.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Typed view of the same cell as NHojoNaibuID. Unlike the other typed getters in this
        ''' class, this one has no Try block, so an InvalidCastException from the conversion reaches
        ''' the caller unwrapped.
        ''' </summary>
        Public Property HojoNaibuID() As Integer
            Get
                ' The raw cell goes through NullReplace.NInt first, and CType then narrows the
                ' returned Object to Integer. Option Strict Off lets the Object result flow into
                ' CType without an explicit cast at the call site.
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonHojoZandaka.HojoNaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed into the row's indexer. The DataColumn converts it to the
                ' column's DataType, or throws ArgumentException if it cannot.
                Me(Me.tableC_ZaiBumonHojoZandaka.HojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Raw Object accessor for KamokuCode. It passes DBNull.Value through untouched in both
        ''' directions.
        ''' </summary>
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer view of the KamokuCode cell. From here on, each typed getter wraps its
        ''' conversion in the same Try/Catch shape.
        ''' </summary>
        Public Property KamokuCode() As Integer
            Get
                ' Only InvalidCastException is caught. Any other exception from the lookup or the
                ' NullReplace call propagates as is.
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeColumn.ColumnName)), Integer)
                Catch e As InvalidCastException
                    ' The cast failure is rethrown as StrongTypingException with the original
                    ' exception as InnerException, so callers of typed row properties see one
                    ' exception type while the root cause stays available.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Storing 0 here writes a real zero, not DBNull. To mark the code as absent, set
                ' NKamokuCode to DBNull.Value instead.
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the character form of the account code. It is separate from the Integer
        ''' KamokuCode column, so the two cells can hold different values and are never kept in step
        ''' by this row class.
        ''' </summary>
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of KamokuCodeChar. The raw value passes through NullReplace.NStr and then
        ''' CType to String.
        ''' </summary>
        Public Property KamokuCodeChar() As String
            Get
                Try 
                    ' CType to String on an Object converts any value that NStr returns. Only an
                    ' InvalidCastException raised along this path is wrapped in
                    ' StrongTypingException.
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeCharColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' A Nothing string passed here is handed to the DataRow indexer unchanged. How the
                ' column stores it is decided by the DataColumn, not by this property.
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for HojoCode, for callers that must tell a missing code apart from a
        ''' present one.
        ''' </summary>
        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HojoCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of HojoCode, built the same way as KamokuCodeChar: NStr, then CType, with
        ''' cast failures rewrapped.
        ''' </summary>
        Public Property HojoCode() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonHojoZandaka.HojoCodeColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonHojoZandaka.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the display name of the account, returning DBNull.Value unchanged when
        ''' the cell is empty.
        ''' </summary>
        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of KamokuHyojiName. It reads the same cell as NKamokuHyojiName, so writes
        ''' through either property are visible through the other at once.
        ''' </summary>
        Public Property KamokuHyojiName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonHojoZandaka.KamokuHyojiNameColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonHojoZandaka.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the display name of the Hojo entry.
        ''' </summary>
        Public Property NHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HojoHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of HojoHyojiName, converted through NStr and CType like the other text
        ''' columns.
        ''' </summary>
        Public Property HojoHyojiName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonHojoZandaka.HojoHyojiNameColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonHojoZandaka.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the KariKashiKbn column. It keeps DBNull.Value distinguishable from any
        ''' stored string.
        ''' </summary>
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KariKashiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of KariKashiKbn. The getter does not check the returned string against any
        ''' set of allowed values; whatever the cell holds comes back after NStr and CType.
        ''' </summary>
        Public Property KariKashiKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonHojoZandaka.KariKashiKbnColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonHojoZandaka.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property


		''' <summary>
		''' The amount columns start here and come in numbered sets 1 to 5. Each set uses the same
		''' four names, Karikata, Kashikata, Hassei and Zandaka, each followed by the set number and
		''' KessanNashi. This is the raw Object accessor for the Karikata amount of set 1.
		''' </summary>
		Public Property NKarikataHasseiGaku1KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 1 Karikata amount, obtained through NullReplace.NDec and CType
		''' to Decimal.
		''' </summary>
		Public Property KarikataHasseiGaku1KessanNashi() As Decimal
			Get
				Try 
                    ' Reading set 1 does not touch the other sets. Every numbered amount property
                    ' reads only its own column, and no property in this class computes one amount
                    ' from another.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                ' The Decimal is boxed and stored as is. For example, assigning 1500.25D stores
                ' 1500.25, and the row does not recompute the Hassei or Zandaka cells of set 1.
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 1 Kashikata amount.
		''' </summary>
		Public Property NKashikataHasseiGaku1KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 1 Kashikata amount, wrapped in the same StrongTypingException
		''' handling.
		''' </summary>
		Public Property KashikataHasseiGaku1KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 1 Hassei amount. It is a stored cell of its own, not derived
		''' from the Karikata and Kashikata cells by this class.
		''' </summary>
		Public Property NHasseiGaku1KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 1 Hassei amount.
		''' </summary>
		Public Property HasseiGaku1KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku1KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 1 Zandaka amount.
		''' </summary>
		Public Property NZandaka1KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 1 Zandaka amount. Like the other amounts, it is read straight
		''' from its column, with no arithmetic done here.
		''' </summary>
		Public Property Zandaka1KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka1KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the Karikata amount of set 2, following the layout of set 1 column for
		''' column.
		''' </summary>
		Public Property NKarikataHasseiGaku2KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 2 Karikata amount, converted through NDec and CType.
		''' </summary>
		Public Property KarikataHasseiGaku2KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 2 Kashikata amount.
		''' </summary>
		Public Property NKashikataHasseiGaku2KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 2 Kashikata amount.
		''' </summary>
		Public Property KashikataHasseiGaku2KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 2 Hassei amount.
		''' </summary>
		Public Property NHasseiGaku2KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 2 Hassei amount.
		''' </summary>
		Public Property HasseiGaku2KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku2KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 2 Zandaka amount.
		''' </summary>
		Public Property NZandaka2KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 2 Zandaka amount. A wrong column reference in any of these
		''' near-identical blocks would compile cleanly, so each name here must match its set
		''' number.
		''' </summary>
		Public Property Zandaka2KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka2KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the Karikata amount of set 3.
		''' </summary>
		Public Property NKarikataHasseiGaku3KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 3 Karikata amount.
		''' </summary>
		Public Property KarikataHasseiGaku3KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 3 Kashikata amount.
		''' </summary>
		Public Property NKashikataHasseiGaku3KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 3 Kashikata amount.
		''' </summary>
		Public Property KashikataHasseiGaku3KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 3 Hassei amount.
		''' </summary>
		Public Property NHasseiGaku3KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 3 Hassei amount.
		''' </summary>
		Public Property HasseiGaku3KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku3KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 3 Zandaka amount.
		''' </summary>
		Public Property NZandaka3KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 3 Zandaka amount.
		''' </summary>
		Public Property Zandaka3KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka3KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the Karikata amount of set 4.
		''' </summary>
		Public Property NKarikataHasseiGaku4KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 4 Karikata amount.
		''' </summary>
		Public Property KarikataHasseiGaku4KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 4 Kashikata amount.
		''' </summary>
		Public Property NKashikataHasseiGaku4KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 4 Kashikata amount.
		''' </summary>
		Public Property KashikataHasseiGaku4KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 4 Hassei amount.
		''' </summary>
		Public Property NHasseiGaku4KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 4 Hassei amount.
		''' </summary>
		Public Property HasseiGaku4KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku4KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 4 Zandaka amount.
		''' </summary>
		Public Property NZandaka4KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 4 Zandaka amount.
		''' </summary>
		Public Property Zandaka4KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.Zandaka4KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the Karikata amount of set 5.
		''' </summary>
		Public Property NKarikataHasseiGaku5KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 5 Karikata amount.
		''' </summary>
		Public Property KarikataHasseiGaku5KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
			End Set
		End Property

		''' <summary>
		''' Raw accessor for the set 5 Kashikata amount.
		''' </summary>
		Public Property NKashikataHasseiGaku5KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
			End Set
		End Property
		''' <summary>
		''' Decimal view of the set 5 Kashikata amount.
		''' </summary>
		Public Property KashikataHasseiGaku5KessanNashi() As Decimal
			Get
				Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)), Decimal)
				Catch e As InvalidCastException
					Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
			End Set
		End Property


		''' <summary>
		''' Raw Object accessor for the set 5 Hassei amount. It is the only member of the row class
		''' for this column, so callers read and write it here as an Object, with DBNull.Value
		''' passed through unchanged.
		''' </summary>
		Public Property NHasseiGaku5KessanNashi() As Object
			Get
                Return Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonHojoZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = value
			End Set
		End Property

#End Region 'Properties &Methods
    End Class '/C_ZaiBumonHojoZandakaRow
#End Region 'declaration


End Class '/CZaiBumonHojoZandakaData
