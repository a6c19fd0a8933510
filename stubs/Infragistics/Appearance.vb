' Stand-in for the commercial Infragistics.Win appearance types (Appearance and the enums the
' forms' designers and grid code set). Only what the grids draw is used: BackColor, ForeColor and
' TextHAlign of cell, column and header appearances; the rest is accepted and ignored.

Namespace Infragistics.Win

    Public Enum UIElementBorderStyle
        [Default] = 0
        Solid
        Dotted
    End Enum

    Public Enum DefaultableBoolean
        [Default] = 0
        [True]
        [False]
    End Enum

    Public Enum GradientStyle
        [Default] = 0
        Vertical
        Horizontal
        Elliptical
    End Enum

    Public Enum GradientAlignment
        [Default] = 0
        Element
    End Enum

    Public Enum TextTrimming
        [Default] = 0
        EllipsisCharacter
    End Enum

    Public Enum HeaderStyle
        [Default] = 0
        WindowsXPCommand
    End Enum

    Public Enum HAlign
        [Default] = 0
        Left
        Center
        Right
    End Enum

    ''' <summary>Look of a grid element. Setting a property repaints the grid that owns it.</summary>
    Public Class Appearance
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _textHAlign As HAlign = HAlign.Default

        ''' <summary>Called after a drawn property changes (set by the grid that owns it).</summary>
        Friend Changed As Action

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                OnChanged()
            End Set
        End Property

        Public Property TextHAlign As HAlign
            Get
                Return _textHAlign
            End Get
            Set(value As HAlign)
                _textHAlign = value
                OnChanged()
            End Set
        End Property

        ''' <summary>TextHAlign by name ("Left", "Center", "Right"; "" for Default).</summary>
        Public Property TextHAlignAsString As String
            Get
                Return If(_textHAlign = HAlign.Default, "", _textHAlign.ToString())
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    TextHAlign = HAlign.Default
                Else
                    TextHAlign = CType([Enum].Parse(GetType(HAlign), value, True), HAlign)
                End If
            End Set
        End Property

        ' Accepted, not drawn.
        Public Property BackColor2 As Color = Color.Empty
        Public Property BackColorDisabled As Color = Color.Empty
        Public Property ForeColorDisabled As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle
        Public Property BackGradientAlignment As GradientAlignment
        Public Property TextTrimming As TextTrimming

        Private Sub OnChanged()
            If Changed IsNot Nothing Then Changed.Invoke()
        End Sub
    End Class

End Namespace
