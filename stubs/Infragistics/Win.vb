' Stand-in for the Infragistics controls (Infragistics.Win): the appearance settings that
' Form1's designer gives the grids. They only hold what is set; nothing draws them.
Namespace Infragistics.Win

  Public Class Appearance
    Public Property BackColor As Color
    Public Property BackColor2 As Color
    Public Property BackGradientStyle As GradientStyle
    Public Property BackGradientAlignment As GradientAlignment
    Public Property BackHatchStyle As BackHatchStyle
    Public Property BorderColor As Color
    Public Property ForeColor As Color
    Public Property TextHAlignAsString As String
    Public Property TextTrimming As TextTrimming
    Public Property ThemedElementAlpha As Alpha
    Public ReadOnly Property FontData As New FontData
  End Class

  Public Class FontData
    Public Property SizeInPoints As Single
  End Class

  Public Enum Alpha
    Transparent
  End Enum

  Public Enum AutoCompleteMode
    Append
  End Enum

  Public Enum BackHatchStyle
    None
    LightHorizontal
  End Enum

  ''' <summary>
  ''' Only False exists here, so an unset DefaultableBoolean reads as False; Infragistics' enum also
  ''' has Default and True.
  ''' </summary>
  Public Enum DefaultableBoolean
    [False]
  End Enum

  Public Enum GradientAlignment
    Element
  End Enum

  Public Enum GradientStyle
    None
    Vertical
    Horizontal
    BackwardDiagonal
  End Enum

  Public Enum HeaderStyle
    WindowsXPCommand
  End Enum

  Public Enum TextTrimming
    EllipsisCharacter
  End Enum

  Public Enum UIElementBorderStyle
    Solid
    Dotted
    Rounded1
  End Enum

End Namespace
