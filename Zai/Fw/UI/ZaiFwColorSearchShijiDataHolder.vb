' Wraps one ZaiFwColorSearchShijiData and presents two sets of its separate red, green and blue
' fields as Color values, one set for BackColor and one for KeigenBackColor. Each property reads
' and writes the wrapped object directly, so that object must not be Nothing when the properties
' are used.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwColorSearchShijiDataHolder

    Private m_ColorSearchShijiData As ZaiFwColorSearchShijiData

    Public Sub New(ByVal colorSearchShijiData As ZaiFwColorSearchShijiData)
        m_ColorSearchShijiData = colorSearchShijiData
    End Sub

    Public Property ColorSearchShijiData() As ZaiFwColorSearchShijiData
        Get
            Return m_ColorSearchShijiData
        End Get
        Set(ByVal Value As ZaiFwColorSearchShijiData)
            m_ColorSearchShijiData = Value
        End Set
    End Property

    Public Property BackColor() As Color
        Get
            With ColorSearchShijiData
                ' The three-argument Color.FromArgb gives an opaque color. Each stored component
                ' must lie in 0 to 255, or the call throws.
                Return Color.FromArgb(.BackColorRed, .BackColorGreen, .BackColorBlue)
            End With
        End Get
        Set(ByVal Value As Color)
            With ColorSearchShijiData
                ' Only R, G and B are stored, so alpha is lost. For example, setting an alpha-128
                ' color with components 10, 20, 30 reads back as 10, 20, 30 at alpha 255.
                .BackColorRed = Value.R
                .BackColorGreen = Value.G
                .BackColorBlue = Value.B
            End With
        End Set
    End Property
    Public Property KeigenBackColor() As Color
        Get
            With ColorSearchShijiData
                ' Same conversion and alpha behaviour as BackColor, applied to the KeigenZei
                ' component fields.
                Return Color.FromArgb(.KeigenZeiBackColorRed, .KeigenZeiBackColorGreen, .KeigenZeiBackColorBlue)
            End With
        End Get
        Set(ByVal Value As Color)
            With ColorSearchShijiData
                .KeigenZeiBackColorRed = Value.R
                .KeigenZeiBackColorGreen = Value.G
                .KeigenZeiBackColorBlue = Value.B
            End With
        End Set
    End Property

End Class
