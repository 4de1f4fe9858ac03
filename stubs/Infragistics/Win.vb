' Stand-in for the Infragistics Windows Forms controls: the shared types of Infragistics.Win and
' the small controls (labels, buttons, group boxes, data source, scroll-bar look). Built only from
' what this project's files use; visual settings are plain properties that keep their value.
Imports System.ComponentModel

Namespace Infragistics.Win

    ' Enums list the members this project names; 0 stands for "not set".
    Public Enum DefaultableBoolean
        [True] = 1
        [False]
    End Enum
    Public Enum EmbeddableElementDisplayStyle
        [Default]
        FlatBorder
    End Enum
    Public Enum Alpha
        Transparent = 1
        UseAlphaLevel
        Opaque
    End Enum
    Public Enum UIElementBorderStyle
        None = 1
        Solid
        Dotted
    End Enum
    Public Enum GradientStyle
        None = 1
        Vertical
        Horizontal
    End Enum
    Public Enum GradientAlignment
        Element = 1
    End Enum
    Public Enum ImageBackgroundStyle
        Stretched = 1
        Centered
    End Enum
    Public Enum TextTrimming
        EllipsisCharacter = 1
    End Enum
    Public Enum UIElementButtonStyle
        FlatBorderless = 1
        WindowsXPCommandButton
    End Enum
    Public Enum HeaderStyle
        WindowsXPCommand = 1
        WindowsVista
    End Enum
    Public Enum DropDownStyle
        DropDown = 1
    End Enum

    ''' <summary>Margins of a stretched background image; purely visual, so nothing is kept.</summary>
    Public Class ImageBackgroundStretchMargins
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
        End Sub
    End Class

    Public Class FontData
        Public Property BoldAsString As String
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    ''' <summary>Visual settings of an element; the stand-in only keeps them.</summary>
    Public Class Appearance
        Public Property AlphaLevel As Short
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorAlpha As Alpha
        Public Property BackColorDisabled As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property BorderColor3DBase As Color
        Public ReadOnly Property FontData As New FontData
        Public Property ForeColor As Color
        Public Property ForeColorDisabled As Color
        Public Property Image As Object
        Public Property ImageBackground As System.Drawing.Image
        Public Property ImageBackgroundAlpha As Alpha
        Public Property ImageBackgroundStretchMargins As ImageBackgroundStretchMargins
        Public Property ImageBackgroundStyle As ImageBackgroundStyle
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
        Public Property ThemedElementAlpha As Alpha
    End Class

    ''' <summary>An entry of a combo editor: the stored DataValue and the shown DisplayText.</summary>
    Public Class ValueListItem
        Public Property DataValue As Object
        Public Property DisplayText As String
        Public Overrides Function ToString() As String
            Return DisplayText
        End Function
    End Class

    Friend Module Values
        ''' <summary>Equal values: numbers compare by value (Decimal 1 = "1" = 1.0), others as text.</summary>
        Function Same(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is b
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDec(a) = CDec(b)
            Return a.Equals(b) OrElse a.ToString() = b.ToString()
        End Function

        ''' <summary>v converted to type t: Nothing, DBNull and blank text become DBNull for non-text types.</summary>
        Function Conv(v As Object, t As Type) As Object
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If t Is Nothing OrElse t Is GetType(Object) OrElse t.IsInstanceOfType(v) Then Return v
            If t IsNot GetType(String) AndAlso v.ToString().Trim() = "" Then Return DBNull.Value
            Try
                Return Convert.ChangeType(v, If(Nullable.GetUnderlyingType(t), t))
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return v
            End Try
        End Function
    End Module

End Namespace

Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
        Public Property Appearance As Appearance
        Public Property BorderStyleOuter As UIElementBorderStyle
    End Class

    Public Class UltraButton
        Inherits Button
        Public Property Appearance As Appearance
        Public Property ButtonStyle As UIElementButtonStyle
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Public Property Appearance As Appearance
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinScrollBar

    Public Class ScrollBarLook
        Public Property Appearance As Appearance
        Public Property AppearanceHorizontal As Appearance
        Public Property AppearanceVertical As Appearance
        Public Property TrackAppearanceHorizontal As Appearance
        Public Property TrackAppearanceVertical As Appearance
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinDataSource

    Public Class UltraDataBand
        Public Property Key As String
    End Class

    ''' <summary>A component holding a band description; it serves no data here.</summary>
    Public Class UltraDataSource
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Band As New UltraDataBand
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
