' Stand-in for the GrapeCity Win Input list box, written for this project from the way its files
' call it (not the vendor's code). It derives from the Windows Forms CheckedListBox: its items are
' ListItem objects (or plain strings), their ticks are the box's own check states, and DataSource
' fills one ListItem per row (DisplayMember, ValueMember, DescriptionMember).
Imports System.ComponentModel
Imports System.Data

Namespace GrapeCity.Win.Input

    Public Class List
        Inherits System.Windows.Forms.CheckedListBox
        Implements ISupportInitialize

        Private m_DataSource As Object
        Private m_DisplayMember As String = ""
        Private m_ValueMember As String = ""
        Private m_DescriptionMember As String = ""
        Private m_SelectionMode As SelectionMode = SelectionMode.One

        Public Sub New()
            MyBase.New()
            Me.IntegralHeight = False
        End Sub

        ''' <summary>check boxes are always shown by this stand-in</summary>
        Public Property CheckBoxes As Boolean = True
        Public Property FlatStyle As FlatStyle
        Public Property ScrollBarMode As ScrollBarMode
        Public Property ScrollBars As ScrollBars
        Public Property ListBoxStyle As ListBoxStyle
        Public Property DescriptionAutoFit As Boolean
        Public Property DescriptionWidth As Integer

        ''' <summary>kept as set; the box itself selects one item at a time</summary>
        Public Shadows Property SelectionMode As SelectionMode
            Get
                Return m_SelectionMode
            End Get
            Set(value As SelectionMode)
                m_SelectionMode = value
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return m_DisplayMember
            End Get
            Set(value As String)
                m_DisplayMember = If(value, "") : Fill()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return m_ValueMember
            End Get
            Set(value As String)
                m_ValueMember = If(value, "") : Fill()
            End Set
        End Property

        Public Property DescriptionMember As String
            Get
                Return m_DescriptionMember
            End Get
            Set(value As String)
                m_DescriptionMember = If(value, "") : Fill()
            End Set
        End Property

        ''' <summary>表示するデータ(DataSet の先頭表・DataTable・DataView)</summary>
        Public Shadows Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(value As Object)
                m_DataSource = value : Fill()
            End Set
        End Property

        Private Sub Fill()
            Dim src As Object = m_DataSource
            If TypeOf src Is DataSet Then src = If(DirectCast(src, DataSet).Tables.Count > 0, DirectCast(src, DataSet).Tables(0), Nothing)
            Dim view As DataView = If(TryCast(src, DataView), If(TypeOf src Is DataTable, DirectCast(src, DataTable).DefaultView, Nothing))
            If view Is Nothing Then Return
            Me.BeginUpdate()
            Me.Items.Clear()
            For Each r As DataRowView In view
                Dim item As New ListItem()
                item.Text = If(m_DisplayMember <> "" AndAlso view.Table.Columns.Contains(m_DisplayMember), Convert.ToString(r(m_DisplayMember)), Convert.ToString(r(0)))
                item.Value = If(m_ValueMember <> "" AndAlso view.Table.Columns.Contains(m_ValueMember), r(m_ValueMember), r.Row)
                If m_DescriptionMember <> "" AndAlso view.Table.Columns.Contains(m_DescriptionMember) Then item.Description = Convert.ToString(r(m_DescriptionMember))
                Me.Items.Add(item)
                item.Owner = Me
            Next
            Me.EndUpdate()
        End Sub

        ''' <summary>ties the ListItem objects added by the designer to this box and sets their ticks</summary>
        Private Sub AttachItems()
            For i As Integer = 0 To Me.Items.Count - 1
                Dim item As ListItem = TryCast(Me.Items(i), ListItem)
                If item IsNot Nothing AndAlso item.Owner IsNot Me Then
                    Dim checkedValue As Boolean = item.Checked
                    item.Owner = Me
                    Me.SetItemChecked(i, checkedValue)
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            AttachItems()
        End Sub

    End Class

End Namespace
