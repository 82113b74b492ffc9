''' <summary>
''' Shows up to three amount rows whose captions, visibility and label positions depend on a
''' margin-type code. Callers set RangaiType and then call SetFormat, which picks one of three
''' layouts or hides every row. Rows are shown or hidden by matching the last character of each
''' child control's name against the row number. The three amounts are read and written as strings
''' through the Kingaku properties.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> _
Public Class frmZaiRangaiControl

    ''' <summary>
    ''' These three codes select the layouts in SetFormat; any other RangaiType value hides every
    ''' row.
    ''' </summary>
    Private ReadOnly WaribikiTegata As Integer = 1
    Private ReadOnly TorihikiFunou As Integer = 2
    Private ReadOnly YukeiKoteiShisan As Integer = 3

    ''' <summary>
    ''' Starts at 1, so SetFormat without a prior RangaiType assignment gives the bill-discount
    ''' layout.
    ''' </summary>
    Private m_RangaiType As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "金額①～③"

  ''' <summary>
  ''' The getter reads the box's Text while the setter assigns its Value.
  ''' </summary>
  Public Property Kingaku1Text() As String
   Get
      Return Me.txtKingaku1.Text
   End Get
   Set(ByVal Value As String)
      Me.txtKingaku1.Value = Value
   End Set
  End Property

  Public Property Kingaku2Text() As String
   Get
      Return Me.txtKingaku2.Text
   End Get
   Set(ByVal Value As String)
      Me.txtKingaku2.Value = Value
   End Set
  End Property

  Public Property Kingaku3Text() As String
   Get
      Return Me.txtKingaku3.Text
   End Get
   Set(ByVal Value As String)
      Me.txtKingaku3.Value = Value
   End Set
  End Property

#End Region

#Region "欄外区分"

    Public Property RangaiType() As Integer
        Get
            Return m_RangaiType
        End Get
        Set(ByVal Value As Integer)
            ' Only stores the code; nothing on screen changes until SetFormat runs.
            m_RangaiType = Value
        End Set
    End Property

#End Region

#Region "行毎書式設定処理"
    ''' <summary>
    ''' 行毎書式設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetFormat()
        Select Case Me.m_RangaiType
            Case WaribikiTegata
                Me.lblSankou.Visible = True
                Call ChangeVisible(1, True)
                Call ChangeVisible(2, True)
                Call ChangeVisible(3, True)
                Me.lblKingakuName1.Text = "保証債務 の金額"
                Me.lblKingakuName2.Text = "割引手形 の金額"
                Me.lblKingakuName3.Text = "裏書手形 の金額"

                ' Labels sit 60 pixels right of the reference label here (67 and 127), the same
                ' gap as the layout for code 2 (2 and 62).
                Me.lblSankou.Left = 67
                Me.lblKingakuName1.Left = 127
                Me.lblKingakuName2.Left = 127
                Me.lblKingakuName3.Left = 127

            Case TorihikiFunou
                Me.lblSankou.Visible = True
                Call ChangeVisible(1, True)
                Call ChangeVisible(2, True)
                ' Code 2 uses two rows, so row 3 is hidden and its caption is blanked.
                Call ChangeVisible(3, False)
                Me.lblKingakuName1.Text = "流動資産の取立不能見込額"
                Me.lblKingakuName2.Text = "固定資産の取立不能見込額"
                Me.lblKingakuName3.Text = ""

                Me.lblSankou.Left = 2
                Me.lblKingakuName1.Left = 62
                Me.lblKingakuName2.Left = 62
                Me.lblKingakuName3.Left = 62

            Case YukeiKoteiShisan
                Me.lblSankou.Visible = True
                Call ChangeVisible(1, True)
                Call ChangeVisible(2, True)
                Call ChangeVisible(3, True)
                Me.lblKingakuName1.Text = "固定資産圧縮額"
                Me.lblKingakuName2.Text = "減価償却累計額"
                Me.lblKingakuName3.Text = "減損損失累計額"

                Me.lblSankou.Left = 67
                Me.lblKingakuName1.Left = 127
                Me.lblKingakuName2.Left = 127
                Me.lblKingakuName3.Left = 127

            Case Else
                Me.lblSankou.Visible = False
                Call ChangeVisible(1, False)
                Call ChangeVisible(2, False)
                Call ChangeVisible(3, False)

        End Select
    End Sub

#End Region

#Region "行毎表示非表示制御"

    Private Sub ChangeVisible(ByVal lineNumber As Integer, ByVal visibleState As Boolean)
        Dim objCtrl As Windows.Forms.Control
        Dim key As String
        Dim strLineNo As Integer = 0

        ' Only row numbers 1 to 9 proceed; strLineNo becomes 1, the length of the name suffix
        ' compared below.
        If lineNumber < 10 And lineNumber > 0 Then
            strLineNo = 1
        End If

        If strLineNo = 0 Then
            Exit Sub
        End If

        For Each objCtrl In Controls
            ' Takes the last character of each direct child's name. For example, row 2 toggles
            ' txtKingaku2 and lblKingakuName2, and any other child whose name ends in "2".
            key = objCtrl.Name.Substring(objCtrl.Name.Length - strLineNo, strLineNo)

            If key.Equals(lineNumber.ToString) Then
                objCtrl.Visible = visibleState
            End If
        Next
    End Sub
#End Region

End Class
