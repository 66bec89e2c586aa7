' Stand-in for DevComponents.DotNetBar: the ribbon's items. They are not controls; RibbonControl and
' RibbonBar show them and raise their Click.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Each item keeps its Text and nested SubItems, and raises Click only when PerformClick is
    ''' called, which the ribbon's toolstrip entries and its shortcut filter do; the ribbon walks
    ''' SubItems recursively to find every ButtonItem. The layout and style properties are only
    ''' stored, and nothing in these classes acts on them.
    ''' </summary>
    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
        Public Property CanCustomize As Boolean = True
        Public ReadOnly Property SubItems As New List(Of BaseItem)
        Public Event Click As EventHandler

        Friend Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property SubItemsExpandWidth As Integer
        Public Property BeginGroup As Boolean
        Public Property ButtonStyle As eButtonStyle
        Public Property ColorTable As eButtonColor
        Public ReadOnly Property Shortcuts As New List(Of eShortcut)
    End Class

    ''' <summary>The start button: choosing it drops down the buttons inside its SubItems.</summary>
    Public Class Office2007StartButton
        Inherits ButtonItem
        Public Property AutoExpandOnClick As Boolean
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property ShowSubItems As Boolean
        Public Property Tooltip As String
    End Class

    ''' <summary>A ribbon tab: choosing it shows its Panel.</summary>
    Public Class RibbonTabItem
        Inherits BaseItem
        Public Property Checked As Boolean
        Public Property Panel As RibbonPanel
    End Class

    Public Class ItemContainer
        Inherits BaseItem
        Public ReadOnly Property BackgroundStyle As New ItemStyle
        Public Property LayoutOrientation As eOrientation
        Public Property ItemSpacing As Integer
        Public Property MinimumSize As Size
    End Class

    Public Class GalleryContainer
        Inherits ItemContainer
        Public Property EnableGalleryPopup As Boolean
        Public Property MultiLine As Boolean
        Public Property PopupUsesStandardScrollbars As Boolean
        Public Property StretchGallery As Boolean
    End Class

    Public Class QatCustomizeItem
        Inherits BaseItem
    End Class

    Public Class LabelItem
        Inherits BaseItem
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
    End Class

    ''' <summary>The style values that the designers set; stored only.</summary>
    Public Class ItemStyle
        Public Property [Class] As String
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

End Namespace
