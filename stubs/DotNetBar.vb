' Stand-in for DevComponents.DotNetBar, a Windows Forms control suite that no registry here serves.
' It holds only the members that the forms' designers use, built on the plain Windows Forms controls.

Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        Flat
        Office2007WithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Office2010
        StyleManagerControlled
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    ''' <summary>
    ''' The border or background look of a control.
    ''' </summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    ''' <summary>
    ''' Names the round outline of a ButtonX. The stand-in keeps the plain button outline.
    ''' </summary>
    Public Class EllipticalShapeDescriptor
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Shape As EllipticalShapeDescriptor
        Public Property Style As eDotNetBarStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
    End Class

    ''' <summary>
    ''' Paints its Image over the whole control.
    ''' </summary>
    Public Class ReflectionImage
        Inherits Control

        Private picture As Image

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property Image As Image
            Get
                Return picture
            End Get
            Set(ByVal value As Image)
                picture = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If picture IsNot Nothing Then
                e.Graphics.DrawImage(picture, ClientRectangle)
            End If
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Validator

    Public Enum eHighlightColor
        Blue
    End Enum

    ''' <summary>
    ''' Marks each registered control with a pale tint of its colour while that control has the focus.
    ''' </summary>
    Public Class Highlighter
        Inherits System.ComponentModel.Component

        Private ReadOnly colours As New Dictionary(Of Control, eHighlightColor)
        Private ReadOnly plainColours As New Dictionary(Of Control, Color)

        Public Property ContainerControl As Control

        Public Sub SetHighlightColor(ByVal control As Control, ByVal colour As eHighlightColor)
            colours(control) = colour
        End Sub

        Public Sub SetHighlightOnFocus(ByVal control As Control, ByVal highlight As Boolean)
            If highlight Then
                AddHandler control.GotFocus, AddressOf MarkControl
                AddHandler control.LostFocus, AddressOf UnmarkControl
            End If
        End Sub

        Private Sub MarkControl(ByVal sender As Object, ByVal e As EventArgs)
            Dim control As Control = CType(sender, Control)
            Dim colour As eHighlightColor = Nothing
            If Not colours.TryGetValue(control, colour) Then Return
            Dim mark As Color = Color.FromName(colour.ToString)
            plainColours(control) = control.BackColor
            control.BackColor = Color.FromArgb(191 + mark.R \ 4, 191 + mark.G \ 4, 191 + mark.B \ 4)
        End Sub

        Private Sub UnmarkControl(ByVal sender As Object, ByVal e As EventArgs)
            Dim control As Control = CType(sender, Control)
            Dim plain As Color
            If plainColours.TryGetValue(control, plain) Then
                control.BackColor = plain
                plainColours.Remove(control)
            End If
        End Sub
    End Class

End Namespace
