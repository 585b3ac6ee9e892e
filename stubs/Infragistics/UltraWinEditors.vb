' Stand-in for the Infragistics controls (Infragistics.Win.UltraWinEditors): the data-entry editors
' of Form1, built on the Windows Forms text box and check box.
Imports System.ComponentModel
Imports System.Globalization

Namespace Infragistics.Win.UltraWinEditors

  Public Enum NumericType
    [Integer]
    [Double]
    [Decimal]
  End Enum

  ' A text box for a number of its NumericType. Empty, its Value is Nothing when Nullable (else 0)
  ' and it shows NullText.
  Public Class UltraNumericEditor
    Inherits TextBox
    Implements ISupportInitialize

    Private showsNull As Boolean = True
    Private nullTextValue As String = ""
    Protected FormatString As String = "G"

    Public Property NumericType As NumericType
    Public Property Nullable As Boolean
    Public Property PromptChar As Char

    Public Property NullText As String
      Get
        Return nullTextValue
      End Get
      Set(ByVal value As String)
        nullTextValue = value
        If showsNull Then Me.Value = Nothing
      End Set
    End Property

    Public Property Value As Object
      Get
        Dim number As Decimal
        If showsNull OrElse Not Decimal.TryParse(Text, NumberStyles.Any, CultureInfo.CurrentCulture, number) OrElse
           (NumericType = NumericType.Integer AndAlso (Math.Round(number) > Integer.MaxValue OrElse Math.Round(number) < Integer.MinValue)) Then
          If Nullable Then Return Nothing
          number = 0
        End If
        Select Case NumericType
          Case NumericType.Integer
            Return CInt(number)
          Case NumericType.Double
            Return CDbl(number)
        End Select
        Return number
      End Get
      Set(ByVal value As Object)
        If value Is Nothing OrElse TypeOf value Is DBNull Then
          Text = NullText
          showsNull = True
        Else
          Text = String.Format("{0:" & FormatString & "}", value)
          showsNull = False
        End If
      End Set
    End Property

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
      showsNull = False
      MyBase.OnTextChanged(e)
    End Sub

    ' Leaving shows the number in its own format, or NullText when there is none.
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
      Value = Value
      MyBase.OnLeave(e)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  ' A Decimal amount shown as currency.
  Public Class UltraCurrencyEditor
    Inherits UltraNumericEditor

    Public Sub New()
      NumericType = NumericType.Decimal
      FormatString = "C"
      Value = 0D
    End Sub
  End Class

  ' A text box for a date: Value is the Date entered, Nothing when the box is empty, and the text
  ' itself when that is not a date.
  Public Class UltraDateTimeEditor
    Inherits TextBox
    Implements ISupportInitialize

    Public Property Value As Object
      Get
        Dim entered As Date
        If Text.Trim() = "" Then Return Nothing
        If Date.TryParse(Text, entered) Then Return entered
        Return Text
      End Get
      Set(ByVal value As Object)
        If TypeOf value Is Date Then value = CDate(value).ToShortDateString()
        Text = Convert.ToString(value)
      End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  ' A three-state check box.
  Public Class UltraCheckEditor
    Inherits CheckBox

    Public Sub New()
      ThreeState = True
    End Sub
  End Class

End Namespace
