' Stand-in for the Infragistics WinForms controls used by the plug-in's designers: small working replacement, not the vendor's library.
' Namespace Infragistics.Win.UltraWinEditors: text, numeric and date editors built on TextBox.
Namespace Global.Infragistics.Win.UltraWinEditors

    ''' <summary>What the three editors share: look-only settings, ISupportInitialize, Value and ValueChanged (raised on every Text change, by code or user).</summary>
    Public MustInherit Class EditorBase
        Inherits TextBox
        Implements ISupportInitialize

        Public Event ValueChanged As EventHandler

        Public Property Appearance As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        ''' <summary>Prompt for an empty editor; it never becomes the Text.</summary>
        Public Property NullText As String = ""

        Public MustOverride Property Value As Object

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Plain text; Value is the Text.</summary>
    Public Class UltraTextEditor
        Inherits EditorBase

        Public Property NullTextAppearance As Appearance
        Public Property UseOsThemes As DefaultableBoolean

        Public Overrides Property Value As Object
            Get
                Return Text
            End Get
            Set(ByVal v As Object)
                Text = Convert.ToString(v, CultureInfo.InvariantCulture)
            End Set
        End Property
    End Class

    ''' <summary>Number editor: Value is a Double parsed from Text (Nothing when empty or not a number).</summary>
    Public Class UltraNumericEditor
        Inherits EditorBase

        Public Property MaskInput As String
        Public Property NumericType As NumericType

        ''' <summary>Invariant text ("12.5") first, then the current culture's.</summary>
        Private Shared Function TryNumber(ByVal s As String, ByRef d As Double) As Boolean
            s = If(s, "").Trim()
            Return s <> "" AndAlso (Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) OrElse
                                    Double.TryParse(s, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.CurrentCulture, d))
        End Function

        Public Overrides Property Value As Object
            Get
                Dim d As Double
                If TryNumber(Text, d) Then Return d
                Return Nothing
            End Get
            Set(ByVal v As Object)
                Dim d As Double
                Text = If(TryNumber(Convert.ToString(v, CultureInfo.InvariantCulture), d), d.ToString(CultureInfo.CurrentCulture), "")
            End Set
        End Property

        ''' <summary>Only digits, sign and separators can be typed.</summary>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse "-.,".IndexOf(e.KeyChar) >= 0) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    ''' <summary>
    ''' Date editor: holds a Date (Value, DateTime) and shows it as "dd/MM/yyyy HH:mm". Text set by code is read as
    ''' "yyyy-MM-dd HH:mm:ss", then the current culture (CStr of a Date), then the shown format; typed text is read in the
    ''' shown format first. Text is "" when there is no date.
    ''' </summary>
    Public Class UltraDateTimeEditor
        Inherits EditorBase

        Private Const Shown As String = "dd/MM/yyyy HH:mm"
        Private _date As Date?
        Private _showing As Boolean

        Public Property MaskInput As String
        Public Property MinDate As Date = Date.MinValue

        Private Shared Function TryDate(ByVal s As String, ByVal typed As Boolean, ByRef d As Date) As Boolean
            Dim inv As CultureInfo = CultureInfo.InvariantCulture, ws As DateTimeStyles = DateTimeStyles.AllowWhiteSpaces
            Dim iso() As String = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss"}
            Dim shownFormats() As String = {Shown, "dd/MM/yyyy HH:mm:ss", "dd/MM/yyyy"}
            s = If(s, "").Trim()
            If s = "" Then Return False
            If typed AndAlso Date.TryParseExact(s, shownFormats, inv, ws, d) Then Return True
            Return Date.TryParseExact(s, iso, inv, ws, d) OrElse Date.TryParse(s, CultureInfo.CurrentCulture, ws, d) OrElse
                   Date.TryParseExact(s, shownFormats, inv, ws, d) OrElse Date.TryParse(s, inv, ws, d)
        End Function

        ''' <summary>Stores the date (or none) and shows it without re-reading the shown text.</summary>
        Private Sub ShowDate(ByVal d As Date?)
            _date = d
            _showing = True
            Try
                MyBase.Text = If(d.HasValue, d.Value.ToString(Shown, CultureInfo.InvariantCulture), "")
            Finally
                _showing = False
            End Try
        End Sub

        Private Sub SetFromText(ByVal s As String, ByVal typed As Boolean)
            Dim d As Date
            If TryDate(s, typed, d) Then ShowDate(d) Else ShowDate(Nothing)
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal v As String)
                SetFromText(v, False)
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                If _date.HasValue Then Return _date.Value
                Return Nothing
            End Get
            Set(ByVal v As Object)
                If TypeOf v Is Date Then ShowDate(CDate(v)) Else SetFromText(Convert.ToString(v, CultureInfo.CurrentCulture), False)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return _date.GetValueOrDefault()
            End Get
            Set(ByVal v As Date)
                ShowDate(v)
            End Set
        End Property

        ''' <summary>Typing updates the date as soon as the text reads as one.</summary>
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _showing Then
                Dim d As Date
                _date = If(TryDate(MyBase.Text, True, d), d, CType(Nothing, Date?))
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>On leaving, unreadable text is dropped and a date before MinDate becomes MinDate.</summary>
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            If _date.HasValue AndAlso _date.Value < MinDate Then ShowDate(MinDate) Else ShowDate(_date)
            MyBase.OnValidating(e)
        End Sub
    End Class

    Public Enum NumericType
        [Double]
    End Enum

End Namespace
