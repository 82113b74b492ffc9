' Holds two data carriers derived from the framework's ResultData type, neither of which contains
' any logic beyond storage. ZaiSwBunsanHanneiResultData owns one CZaiShiwakeDenpyoTempCountData
' instance, which its constructor creates and its Dispose method releases. ZaiSwCheckListInputData
' stores output conditions, values to be filled in, and a search-condition object, and each of its
' properties reads or writes its backing field directly with no checks.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

'**********************************************
'*  ZaiSwBunsanHanneiResultData
'*�@�y�݌Ɂ@�Ԑ��|�������@�����������ʃf�[�^
'*
'*�@�������ʃf�[�^���`
'*  
'*  ����
'*�@�@09/01/21�F�V�K�쐬
'*
'**********************************************
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSwBunsanHanneiResultData
    Inherits ResultData
#Region " �ϐ��錾 "
    ''' <summary>
    ''' Created in the constructor, so the property returns Nothing only if a caller assigns
    ''' Nothing.
    ''' </summary>
    Private m_CZaiShiwakeDenpyoTempCount As Zai.Fw2.Data.CZaiShiwakeDenpyoTempCountData '�݌ɏd��ꎞ�}���� �d�󃌃R�[�h����
#End Region

#Region " �v���p�e�B�E�I�u�W�F�N�g��` "

    '�݌ɏd��ꎞ�}���� �d�󃌃R�[�h����
    ''' <summary>
    ''' �d�󃌃R�[�h����
    ''' </summary>
    Public Property CZaiShiwakeDenpyoTempCount() As Zai.Fw2.Data.CZaiShiwakeDenpyoTempCountData
        Get
            Return m_CZaiShiwakeDenpyoTempCount
        End Get
        Set(ByVal Value As Zai.Fw2.Data.CZaiShiwakeDenpyoTempCountData)
            ' Replacing the instance does not dispose the previous one; Dispose acts only on
            ' whatever the field holds at that moment.
            m_CZaiShiwakeDenpyoTempCount = Value
        End Set
    End Property

#End Region

#Region " New ���� "

    Public Sub New()
        MyBase.New()
        ' Created up front, so callers can fill in the data without constructing it themselves.
        m_CZaiShiwakeDenpyoTempCount = New Zai.Fw2.Data.CZaiShiwakeDenpyoTempCountData
    End Sub

#End Region

#Region " Dispose ���� "
    Public Sub Dispose()
        ' Disposes the instance currently held, including one assigned through the property, and
        ' leaves it in place, so the property still returns the disposed object afterwards.
        m_CZaiShiwakeDenpyoTempCount.Dispose()
    End Sub
#End Region

End Class

'**********************************************
'*  ZaiSwCheckListInputData
'*�@�y�݌Ɂ@�Ԑ��|�������@�������̓f�[�^
'*
'*�@�������̓f�[�^���`
'*  
'*  ����
'*�@�@09/01/21�F�V�K�쐬
'*
'**********************************************
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSwCheckListInputData
    Inherits ResultData

#Region " �ϐ��錾 "

    '  ***** ���͏����ϐ�  *****
    Private m_OutputKbn As String                               '�o�͋敪
    ''' <summary>
    ''' Month bounds are stored as plain integers and default to 0; nothing here checks that From is
    ''' not greater than To.
    ''' </summary>
    Private m_OutputMonthFrom As Integer                        '�o�͌��`
    Private m_OutputMonthTo As Integer                          '�o�͌�����
    Private m_OutputYoshikiKbn As String                        '�o�͗l���敪
    Private m_MonthKaiPage As String                            '���� ������

    '  ***** �l�Z�b�g�ϐ�  *****
    Private m_CheckListKbn As String                            '�`�F�b�N���X�g�敪
    ''' <summary>
    ''' Defaults to Date.MinValue until it is set.
    ''' </summary>
    Private m_ShiwakeInputDate As Date                          '�d����͔N����
    Private m_ShiwakeInputPersonID As String                    '�d����͎� ID
    Private m_ShiwakeInputPersonName As String                  '�d����͎� ����
    ''' <summary>
    ''' The five ShiteiKamoku slots are independent integers that default to 0 when not set.
    ''' </summary>
    Private m_ShiteiKamoku1 As Integer                          '�w�ȗp �w�� 1
    Private m_ShiteiKamoku2 As Integer                          '�w�ȗp �w�� 2
    Private m_ShiteiKamoku3 As Integer                          '�w�ȗp �w�� 3
    Private m_ShiteiKamoku4 As Integer                          '�w�ȗp �w�� 4
    Private m_ShiteiKamoku5 As Integer                          '�w�ȗp �w�� 5

    '  ***** �������ϐ�  *****
    Private m_SearchJyoken As Zai.Fw2.Data.ZaiFw2SearchJyokenData       '�������f�[�^

#End Region

#Region " �v���p�e�B�E�I�u�W�F�N�g��` "

    ''' <summary>
    ''' Unset string properties return Nothing rather than an empty string.
    ''' </summary>
    Public Property OutputKbn() As String
        Get
            Return m_OutputKbn
        End Get
        Set(ByVal Value As String)
            m_OutputKbn = Value
        End Set
    End Property


    Public Property OutputMonthFrom() As Integer
        Get
            Return m_OutputMonthFrom
        End Get
        Set(ByVal Value As Integer)
            m_OutputMonthFrom = Value
        End Set
    End Property


    Public Property OutputMonthTo() As Integer
        Get
            Return m_OutputMonthTo
        End Get
        Set(ByVal Value As Integer)
            m_OutputMonthTo = Value
        End Set
    End Property


    Public Property OutputYoshikiKbn() As String
        Get
            Return m_OutputYoshikiKbn
        End Get
        Set(ByVal Value As String)
            m_OutputYoshikiKbn = Value
        End Set
    End Property


    Public Property MonthKaiPage() As String
        Get
            Return m_MonthKaiPage
        End Get
        Set(ByVal Value As String)
            m_MonthKaiPage = Value
        End Set
    End Property


    Public Property CheckListKbn() As String
        Get
            Return m_CheckListKbn
        End Get
        Set(ByVal Value As String)
            m_CheckListKbn = Value
        End Set
    End Property


    Public Property ShiwakeInputDate() As Date
        Get
            Return m_ShiwakeInputDate
        End Get
        Set(ByVal Value As Date)
            m_ShiwakeInputDate = Value
        End Set
    End Property


    Public Property ShiwakeInputPersonID() As String
        Get
            Return m_ShiwakeInputPersonID
        End Get
        Set(ByVal Value As String)
            m_ShiwakeInputPersonID = Value
        End Set
    End Property


    Public Property ShiwakeInputPersonName() As String
        Get
            Return m_ShiwakeInputPersonName
        End Get
        Set(ByVal Value As String)
            m_ShiwakeInputPersonName = Value
        End Set
    End Property


    Public Property ShiteiKamoku1() As Integer
        Get
            Return m_ShiteiKamoku1
        End Get
        Set(ByVal Value As Integer)
            m_ShiteiKamoku1 = Value
        End Set
    End Property


    Public Property ShiteiKamoku2() As Integer
        Get
            Return m_ShiteiKamoku2
        End Get
        Set(ByVal Value As Integer)
            m_ShiteiKamoku2 = Value
        End Set
    End Property


    Public Property ShiteiKamoku3() As Integer
        Get
            Return m_ShiteiKamoku3
        End Get
        Set(ByVal Value As Integer)
            m_ShiteiKamoku3 = Value
        End Set
    End Property


    Public Property ShiteiKamoku4() As Integer
        Get
            Return m_ShiteiKamoku4
        End Get
        Set(ByVal Value As Integer)
            m_ShiteiKamoku4 = Value
        End Set
    End Property


    Public Property ShiteiKamoku5() As Integer
        Get
            Return m_ShiteiKamoku5
        End Get
        Set(ByVal Value As Integer)
            m_ShiteiKamoku5 = Value
        End Set
    End Property

    '�������f�[�^
    ''' <summary>
    '''  �������f�[�^
    ''' </summary>
    Public Property SearchJyoken() As Zai.Fw2.Data.ZaiFw2SearchJyokenData
        Get
            ' No constructor creates this object, so it is Nothing until a caller assigns it.
            Return m_SearchJyoken
        End Get
        Set(ByVal Value As Zai.Fw2.Data.ZaiFw2SearchJyokenData)
            m_SearchJyoken = Value
        End Set
    End Property

#End Region

End Class
