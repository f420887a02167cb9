' Stand-in for Infragistics' UltraTextEditor, UltraNumericEditor and UltraDateTimeEditor, built on
' System.Windows.Forms' TextBox (the date editor adds a button that drops down a MonthCalendar).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization

Namespace Global.Infragistics.Win.UltraWinEditors

    Public Enum NumericType
        [Integer]
        [Double]
    End Enum

    ''' <summary>A TextBox whose Value is its Text. NullText is a prompt setting only; Text stays "".</summary>
    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Property Appearance As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property NullText As String = ""
        Public Property NullTextAppearance As Appearance
        Public Property UseOsThemes As DefaultableBoolean

        <Browsable(False)>
        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", Convert.ToString(value))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A TextBox holding a number. Value is Nothing while empty, else an Integer (or a Double when
    ''' NumericType is Double). Setting Text does the same as setting Value; what does not read as a
    ''' number empties the editor. Typing is limited to digits, the sign (when MaskInput has "-" or
    ''' is empty) and, for Double, the decimal separator; the text is tidied when focus leaves.
    ''' </summary>
    Public Class UltraNumericEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Property Appearance As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property MaskInput As String = ""
        Public Property NullText As String = ""
        Public Property NumericType As NumericType

        <Browsable(False)>
        Public Property Value As Object
            Get
                Return ToNumber(MyBase.Text)
            End Get
            Set(value As Object)
                Dim n = ToNumber(value)
                MyBase.Text = If(n Is Nothing, "", Convert.ToString(n, CultureInfo.CurrentCulture))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Me.Value = value
            End Set
        End Property

        Private Function ToNumber(v As Object) As Object
            Dim d As Double
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If s = "" OrElse Not (Double.TryParse(s, NumberStyles.Float, CultureInfo.CurrentCulture, d) _
                    OrElse Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) _
                    OrElse Double.TryParse(s, NumberStyles.Number, CultureInfo.CurrentCulture, d)) Then Return Nothing
            Else
                Try
                    d = Convert.ToDouble(v, CultureInfo.CurrentCulture)
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
            If Double.IsNaN(d) OrElse Double.IsInfinity(d) Then Return Nothing
            If NumericType = NumericType.Double Then Return d
            d = Math.Round(d, MidpointRounding.AwayFromZero)
            If d < Integer.MinValue OrElse d > Integer.MaxValue Then Return Nothing
            Return CInt(d)
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Dim c = e.KeyChar
            If e.Handled OrElse Char.IsControl(c) OrElse (c >= "0"c AndAlso c <= "9"c) Then Return
            Dim nf = CultureInfo.CurrentCulture.NumberFormat
            Dim rest = MyBase.Text.Remove(SelectionStart, SelectionLength)
            Dim ok = (c.ToString() = nf.NegativeSign AndAlso SelectionStart = 0 AndAlso Not rest.Contains(nf.NegativeSign) _
                        AndAlso (MaskInput = "" OrElse MaskInput.Contains("-"))) _
                OrElse (c.ToString() = nf.NumberDecimalSeparator AndAlso NumericType = NumericType.Double _
                        AndAlso Not rest.Contains(nf.NumberDecimalSeparator))
            e.Handled = Not ok
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            Value = MyBase.Text
            MyBase.OnLeave(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A date box: a TextBox that reads what is typed when focus leaves (or on Enter), and a button
    ''' that drops down a MonthCalendar. Value is a Date or Nothing. Text shows the date in the format
    ''' taken from MaskInput ("{LOC}dd/mm/yyyy hh:mm" gives dd/MM/yyyy HH:mm; without a mask the
    ''' culture's short date). The user cannot type or pick a date before MinDate; code can.
    ''' </summary>
    Public Class UltraDateTimeEditor
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly box As New TextBox With {.Dock = DockStyle.Fill}
        Private ReadOnly btn As New Button With {.Dock = DockStyle.Right, .Width = 15, .TabStop = False}
        Private _value As Object
        Private _format As String = CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
        Private _mask As String = ""
        Private _showing As Boolean
        Private _popup As ToolStripDropDown
        Private _calendar As MonthCalendar

        Public Property Appearance As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property MinDate As Date = Date.MinValue
        Public Property NullText As String = ""

        Public Sub New()
            Controls.Add(box)
            Controls.Add(btn)
            Height = box.Height
            AddHandler btn.Paint, AddressOf PaintArrow
            AddHandler btn.Click, AddressOf DropCalendar
            AddHandler box.Leave, Sub() Commit()
            AddHandler box.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then Commit()
            ' Text put into the inner box by other code (not typed) is read at once.
            AddHandler box.TextChanged, Sub() If Not _showing AndAlso Not box.Focused Then Commit()
        End Sub

        <Browsable(False)>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                SetValue(ToDate(value))
            End Set
        End Property

        ''' <summary>The date shown; Today while empty. Setting it sets Value.</summary>
        Public Property DateTime As Date
            Get
                Return If(_value Is Nothing, Date.Today, CDate(_value))
            End Get
            Set(value As Date)
                SetValue(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If _value Is Nothing Then Return ""
                Return CDate(_value).ToString(_format, CultureInfo.CurrentCulture)
            End Get
            Set(value As String)
                Me.Value = value
            End Set
        End Property

        Public Property MaskInput As String
            Get
                Return _mask
            End Get
            Set(value As String)
                _mask = If(value, "")
                _format = FormatFromMask(_mask)
                ShowValue()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return box.ReadOnly
            End Get
            Set(value As Boolean)
                box.ReadOnly = value
                btn.Enabled = Not value
            End Set
        End Property

        Private Sub SetValue(v As Object)
            Dim changed = Not Object.Equals(v, _value)
            _value = v
            ShowValue()
            If changed Then OnTextChanged(EventArgs.Empty)
        End Sub

        Private Sub ShowValue()
            If box Is Nothing Then Return ' the base constructor may set Text before the fields exist
            _showing = True
            box.Text = Text
            _showing = False
        End Sub

        Private Function ToDate(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If TypeOf v Is Date Then Return v
            Dim s = Convert.ToString(v).Trim()
            Dim d As Date
            If s <> "" AndAlso (Date.TryParseExact(s, {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd'T'HH:mm:ss", "yyyy-MM-dd"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) _
                OrElse Date.TryParseExact(s, _format, CultureInfo.CurrentCulture, DateTimeStyles.None, d) _
                OrElse Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d)) Then Return d
            Return Nothing
        End Function

        ' Reads the typed text; a date before MinDate or text that is not a date puts the old value back.
        Private Sub Commit()
            Dim d = ToDate(box.Text)
            If box.Text.Trim() = "" OrElse (d IsNot Nothing AndAlso CDate(d) >= MinDate) Then SetValue(d) Else ShowValue()
        End Sub

        ' "{LOC}dd/mm/yyyy hh:mm" -> "dd/MM/yyyy HH:mm": "mm" is the month before the hours, minutes after.
        Private Shared Function FormatFromMask(mask As String) As String
            Dim m = mask.Replace("{LOC}", "").Trim()
            If m = "" Then Return CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
            Dim sb As New System.Text.StringBuilder()
            Dim afterHours = False
            For Each c In m
                Select Case Char.ToLowerInvariant(c)
                    Case "d"c, "y"c, "s"c : sb.Append(Char.ToLowerInvariant(c))
                    Case "h"c : sb.Append("H"c) : afterHours = True
                    Case "m"c : sb.Append(If(afterHours, "m"c, "M"c))
                    Case "/"c, ":"c, " "c : sb.Append(c)
                    Case Else : sb.Append("\"c).Append(c)
                End Select
            Next
            Return sb.ToString()
        End Function

        Private Sub PaintArrow(sender As Object, e As PaintEventArgs)
            Dim x = btn.Width \ 2, y = btn.Height \ 2
            Dim brush = If(btn.Enabled, SystemBrushes.ControlText, SystemBrushes.GrayText)
            e.Graphics.FillPolygon(brush, {New Point(x - 4, y - 2), New Point(x + 4, y - 2), New Point(x, y + 2)})
        End Sub

        ' One drop-down per editor, made on first use and kept (Mono fails on a disposed drop-down).
        Private Sub DropCalendar(sender As Object, e As EventArgs)
            If [ReadOnly] Then Return
            If _popup Is Nothing Then
                _calendar = New MonthCalendar With {.MaxSelectionCount = 1}
                _popup = New ToolStripDropDown With {.Padding = Padding.Empty}
                _popup.Items.Add(New ToolStripControlHost(_calendar) With {.Margin = Padding.Empty, .Padding = Padding.Empty})
                AddHandler _calendar.DateSelected, AddressOf CalendarPicked
            End If
            Dim current = If(_value Is Nothing, Date.Today, CDate(_value)).Date
            _calendar.MinDate = DateTimePicker.MinimumDateTime
            If current < MinDate.Date Then current = MinDate.Date
            _calendar.SetDate(current)
            If MinDate.Date > _calendar.MinDate Then _calendar.MinDate = MinDate.Date
            _popup.Show(Me, New Point(0, Height))
        End Sub

        Private Sub CalendarPicked(sender As Object, e As DateRangeEventArgs)
            _popup.Close()
            Dim d = e.Start.Date + If(_value Is Nothing, TimeSpan.Zero, CDate(_value).TimeOfDay)
            If d < MinDate AndAlso e.Start >= MinDate.Date Then d = MinDate
            If d >= MinDate Then SetValue(d)
            box.Focus()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
