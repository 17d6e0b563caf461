' Stand-in for the DevComponents DotNetBar control library (not served): plain WinForms controls
' with only the members this program's designers set. Style values that map directly onto the
' WinForms control (colours, border) are applied; colour-scheme parts and gradients are kept only.

Public Enum eBorderType
    None
    SingleLine
End Enum

Public Enum eColorSchemePart
    None
    PanelBackground
    PanelBackground2
    PanelBorder
    PanelText
End Enum

''' <summary>Button with DotNetBar's tooltip text and colour scheme.</summary>
Public Class ButtonX
    Inherits Button
    Private ReadOnly _Tip As New ToolTip()
    Public ReadOnly Property ColorScheme As New ColorScheme()
    Public Property Tooltip As String
        Get
            Return _Tip.GetToolTip(Me)
        End Get
        Set(value As String)
            _Tip.SetToolTip(Me, value)
        End Set
    End Property
End Class

Public Class ColorScheme
    Public Property DockSiteBackColorGradientAngle As Integer
End Class

''' <summary>A colour given directly or as a part of the colour scheme.</summary>
Public Class ItemStyleColor
    Friend Applied As Action(Of Color)
    Public Property ColorSchemePart As eColorSchemePart
    Private _Color As Color
    Public Property Color As Color
        Get
            Return _Color
        End Get
        Set(value As Color)
            _Color = value
            If Applied IsNot Nothing Then Applied(value)
        End Set
    End Property
End Class

Public Class ItemStyle
    Friend Owner As PanelEx
    Public Property Alignment As StringAlignment
    Public Property GradientAngle As Integer
    Public ReadOnly Property BackColor1 As New ItemStyleColor()
    Public ReadOnly Property BackColor2 As New ItemStyleColor()
    Public ReadOnly Property BorderColor As New ItemStyleColor()
    Public ReadOnly Property ForeColor As New ItemStyleColor()
    Private _Border As eBorderType
    Public Property Border As eBorderType
        Get
            Return _Border
        End Get
        Set(value As eBorderType)
            _Border = value
            Owner.BorderStyle = If(value = eBorderType.SingleLine, BorderStyle.FixedSingle, BorderStyle.None)
        End Set
    End Property
End Class

''' <summary>Panel with DotNetBar's style block.</summary>
Public Class PanelEx
    Inherits Panel
    Public Property CanvasColor As Color
    Public ReadOnly Property Style As New ItemStyle()
    Public Sub New()
        Style.Owner = Me
        Style.BackColor1.Applied = Sub(c) BackColor = c
        Style.ForeColor.Applied = Sub(c) ForeColor = c
    End Sub
End Class

''' <summary>Balloon tooltip component; nothing sets balloons on it.</summary>
Public Class BalloonTip
    Inherits System.ComponentModel.Component
End Class

''' <summary>Tab control; only type tests use it.</summary>
Public Class TabControl
    Inherits System.Windows.Forms.TabControl
End Class
