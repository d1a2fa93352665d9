' Stand-in for the Infragistics WinForms controls used by the plug-in's designers: small working replacement, not the vendor's library.
' Namespace Infragistics.Win.Misc: button, group box and label on top of the plain WinForms controls.
Namespace Global.Infragistics.Win.Misc

    ''' <summary>A Button; its Appearance paints the back colour and background image.</summary>
    Public Class UltraButton
        Inherits Button

        Private _appearance As Appearance

        Public Property Appearance As Appearance
            Get
                Return _appearance
            End Get
            Set(ByVal value As Appearance)
                _appearance = value
                If value Is Nothing Then Return
                If Not value.BackColor.IsEmpty Then BackColor = value.BackColor
                If value.ImageBackground IsNot Nothing Then
                    BackgroundImage = value.ImageBackground
                    BackgroundImageLayout = ImageLayout.Stretch
                End If
            End Set
        End Property

        Public Property ButtonStyle As UIElementButtonStyle
        Public Property UseOsThemes As DefaultableBoolean
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property Appearance As Appearance
        Public Property BorderStyle As GroupBoxBorderStyle
        Public Property ViewStyle As GroupBoxViewStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraLabel
        Inherits Label

        Public Property Appearance As Appearance
    End Class

    Public Enum GroupBoxBorderStyle
        Etched
    End Enum

    Public Enum GroupBoxViewStyle
        Office2003
    End Enum

End Namespace
