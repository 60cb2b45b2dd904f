''' <summary>
''' The flat button of the main form and of the whole-word dialog. Blue draws a chosen button,
''' Gray one that is not chosen; ColorSelected is the colour under the mouse.
''' </summary>
Public Class ButtonChrome
    Inherits Button

    Public Enum StyleButton
        Blue
        Gray
    End Enum

    Private _style As StyleButton = StyleButton.Gray
    Private _colorSelected As Color = Color.CornflowerBlue

    Public Property Child As Control

    Public Sub New()
        FlatStyle = FlatStyle.Flat
        FlatAppearance.BorderSize = 0
        ApplyStyle()
    End Sub

    Public Property Style As StyleButton
        Get
            Return _style
        End Get
        Set(value As StyleButton)
            _style = value
            ApplyStyle()
        End Set
    End Property

    Public Property ColorSelected As Color
        Get
            Return _colorSelected
        End Get
        Set(value As Color)
            _colorSelected = value
            FlatAppearance.MouseOverBackColor = value
        End Set
    End Property

    Private Sub ApplyStyle()
        If _style = StyleButton.Blue Then
            BackColor = Color.FromArgb(134, 159, 195) : ForeColor = Color.White
        Else
            BackColor = Color.WhiteSmoke : ForeColor = Color.DimGray
        End If
    End Sub

End Class
