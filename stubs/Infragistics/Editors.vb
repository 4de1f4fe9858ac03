' Stand-in for the Infragistics Windows Forms controls: the editors of Infragistics.Win.UltraWinEditors,
' each built on a plain WinForms control (TextBox, DateTimePicker, ComboBox).
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinEditors

    ''' <summary>A text box; NullText is drawn in grey while the box is empty and not focused.</summary>
    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize
        Private _nullText As String
        Public Property Appearance As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property NullTextAppearance As Appearance
        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = value
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = &HF AndAlso TextLength = 0 AndAlso Not Focused AndAlso Not String.IsNullOrEmpty(_nullText) Then
                Using g = CreateGraphics()
                    TextRenderer.DrawText(g, _nullText, Font, ClientRectangle, SystemColors.GrayText, TextFormatFlags.WordBreak)
                End Using
            End If
        End Sub
        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A text box that takes digits only; MaskInput is kept.</summary>
    Public Class UltraNumericEditor
        Inherits TextBox
        Implements ISupportInitialize
        Public Property MaskInput As String
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Digits(Me, e)
            MyBase.OnKeyPress(e)
        End Sub
        ''' <summary>Refuses any typed character but digits and control keys (also used by grid cells).</summary>
        Friend Shared Sub Digits(sender As Object, e As KeyPressEventArgs)
            If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A date picker. Value takes a Date or a date text and reads back a Date. MinDate and MaxDate are
    ''' kept here, not in the base picker (Mono's picker throws when its calendar picks a date out of
    ''' range): a new bound moves the value into the range, a date picked outside it is brought back,
    ''' and a value set from code outside the range is refused, as the control's DateTime is.
    ''' </summary>
    Public Class UltraDateTimeEditor
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public Event AfterCloseUp As EventHandler
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property [ReadOnly] As Boolean
        Private _min As Date = MinimumDateTime, _max As Date = MaximumDateTime, _dropped As Boolean
        Public Sub New()
            Format = DateTimePickerFormat.Short
            AddHandler DropDown, Sub() _dropped = True
        End Sub
        Public Shadows Property Value As Object
            Get
                Return MyBase.Value
            End Get
            Set(v As Object)
                If v Is Nothing OrElse IsDBNull(v) OrElse v.ToString().Trim() = "" Then Return
                Dim d As Date = CDate(v)
                If d < _min OrElse d > _max Then Throw New ArgumentOutOfRangeException("Value", d, "Fuera del rango de MinDate y MaxDate")
                MyBase.Value = d
            End Set
        End Property
        Public Property DateTime As Date
            Get
                Return MyBase.Value
            End Get
            Set(v As Date)
                Value = v
            End Set
        End Property
        Public Shadows Property MinDate As Date
            Get
                Return _min
            End Get
            Set(v As Date)
                _min = v
                If _max < v Then _max = v
                Clamp()
            End Set
        End Property
        Public Shadows Property MaxDate As Date
            Get
                Return _max
            End Get
            Set(v As Date)
                _max = v
                If _min > v Then _min = v
                Clamp()
            End Set
        End Property
        Private Sub Clamp()
            If MyBase.Value < _min Then
                MyBase.Value = _min
            ElseIf MyBase.Value > _max Then
                MyBase.Value = _max
            End If
        End Sub
        Protected Overrides Sub OnValueChanged(e As EventArgs)
            If MyBase.Value < _min OrElse MyBase.Value > _max Then
                Clamp()
            Else
                MyBase.OnValueChanged(e)
            End If
        End Sub
        Protected Overrides Sub OnCloseUp(e As EventArgs)
            MyBase.OnCloseUp(e)
            ClosedUp()
        End Sub
        ''' <summary>Mono raises no CloseUp: it gives the focus back to the picker when its calendar closes.</summary>
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            ClosedUp()
        End Sub
        Private Sub ClosedUp()
            If Not _dropped Then Return
            _dropped = False
            RaiseEvent AfterCloseUp(Me, EventArgs.Empty)
        End Sub
        ''' <summary>While ReadOnly, keyboard and mouse input that could change the date is dropped.</summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            Select Case If([ReadOnly], m.Msg, 0)
                Case &H100, &H102, &H201, &H203, &H20A ' key down, char, left button down / double click, wheel
                    Return
            End Select
            MyBase.WndProc(m)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A combo box of ValueListItem. Value is the selected item's DataValue; setting it selects the
    ''' item whose DataValue has the same value (or none). LimitToList keeps the user to the list.
    ''' </summary>
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize
        Public Event SelectionChanged As EventHandler
        Public Property AutoComplete As Boolean
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Shadows Property DropDownStyle As DropDownStyle
        Public Property ShowOverflowIndicator As Boolean
        Public Property LimitToList As Boolean
            Get
                Return MyBase.DropDownStyle = ComboBoxStyle.DropDownList
            End Get
            Set(v As Boolean)
                MyBase.DropDownStyle = If(v, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
        Public Property Value As Object
            Get
                Dim it = TryCast(SelectedItem, ValueListItem)
                Return If(it Is Nothing, Nothing, it.DataValue)
            End Get
            Set(v As Object)
                For i = 0 To Items.Count - 1
                    Dim it = TryCast(Items(i), ValueListItem)
                    If it IsNot Nothing AndAlso v IsNot Nothing AndAlso Same(it.DataValue, v) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
                SelectedIndex = -1
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(v As String)
                If String.IsNullOrEmpty(v) Then SelectedIndex = -1
                MyBase.Text = v
            End Set
        End Property
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectionChanged(Me, e)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
