' Stand-in for DevComponents.DotNetBar: its controls as the Windows Forms controls they stand for.
Namespace DevComponents.DotNetBar

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ItemStyle
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
    End Class

    ''' <summary>A panel that shows its Text as a caption along its top.</summary>
    Public Class GroupPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ItemStyle

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, Font.Height), ForeColor, TextFormatFlags.HorizontalCenter)
        End Sub
    End Class

    Public Class ReflectionImage
        Inherits PictureBox
    End Class

End Namespace
