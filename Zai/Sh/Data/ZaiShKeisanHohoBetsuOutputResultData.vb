' Carries an output style data set and a per-method output data set from a calculation-method
' output run, each through a plain get/set property.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.9.0")> _
Public Class ZaiShKeisanHohoBetsuOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Neither field is created here, so both properties return Nothing until a caller assigns
    ''' them.
    ''' </summary>
    Private m_OutputStyleDs As ZaiOutputStyleData
    Private m_ShKeisanHohoBetsuOutputDs As CZaiShKeisanHohoBetsuOutputData

    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property
    Public Property ShKeisanHohoBetsuOutputDs() As CZaiShKeisanHohoBetsuOutputData
        Get
            Return Me.m_ShKeisanHohoBetsuOutputDs
        End Get
        Set(ByVal value As CZaiShKeisanHohoBetsuOutputData)
            Me.m_ShKeisanHohoBetsuOutputDs = value
        End Set
    End Property

End Class
