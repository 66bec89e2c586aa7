' Stand-in for DevComponents.DotNetBar: the ribbon. A strip across its top holds the quick toolbar's
' start button, whose drop-down lists the buttons in its containers, and a button for each tab;
' each RibbonBar shows its buttons in a strip of its own. The buttons' Shortcuts act anywhere in the
' ribbon's form.
Namespace DevComponents.DotNetBar

    Public Class RibbonControl
        Inherits Control
        Implements IMessageFilter

        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property QuickToolbarItems As New List(Of BaseItem)
        Public Property CaptionVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property Office2007ColorTable As Rendering.eOffice2007ColorScheme
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer

        Protected Overrides Sub OnCreateControl()
            Dim strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
            For Each start In QuickToolbarItems.OfType(Of Office2007StartButton)()
                Dim menu As New ToolStripDropDownButton(start.Text) With {.ToolTipText = start.Tooltip}
                For Each item In Buttons(start.SubItems)
                    menu.DropDownItems.Add(item.Text, Nothing, AddressOf item.PerformClick)
                Next
                strip.Items.Add(menu)
            Next
            For Each tab As RibbonTabItem In Items.OfType(Of RibbonTabItem)()
                Dim chosen = tab
                strip.Items.Add(tab.Text, Nothing, Sub() SelectTab(chosen))
                If tab.Checked Then SelectTab(tab)
            Next
            ' Added last, so it is docked first and keeps the top edge above the tabs' panels.
            Controls.Add(strip)
            Application.AddMessageFilter(Me)
            MyBase.OnCreateControl()
        End Sub

        Private Sub SelectTab(chosen As RibbonTabItem)
            For Each tab As RibbonTabItem In Items.OfType(Of RibbonTabItem)()
                tab.Checked = tab Is chosen
                tab.Panel.Visible = tab.Checked
            Next
        End Sub

        ''' <summary>Each ButtonItem in the items, their sub items and the containers in them.</summary>
        Private Shared Iterator Function Buttons(items As IEnumerable(Of BaseItem)) As IEnumerable(Of ButtonItem)
            For Each item In items
                If TypeOf item Is ButtonItem Then Yield DirectCast(item, ButtonItem)
                For Each inner In Buttons(item.SubItems)
                    Yield inner
                Next
            Next
        End Function

        ''' <summary>
        ''' A key pressed anywhere in this ribbon's form that is a button's shortcut raises that
        ''' button's Click instead of reaching the focused control.
        ''' </summary>
        Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Const WM_KEYDOWN As Integer = &H100
            If m.Msg <> WM_KEYDOWN Then Return False
            Dim target = FromChildHandle(m.HWnd)
            If target Is Nothing OrElse target.FindForm() IsNot FindForm() Then Return False
            Dim pressed = CType(m.WParam.ToInt32() Or ModifierKeys, eShortcut)
            Dim bars = Controls.OfType(Of RibbonPanel)().SelectMany(Function(p) p.Controls.OfType(Of RibbonBar)())
            Dim item = Buttons(QuickToolbarItems.Concat(bars.SelectMany(Function(b) b.Items))).FirstOrDefault(Function(b) b.Shortcuts.Contains(pressed))
            If item Is Nothing Then Return False
            item.PerformClick()
            Return True
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            Application.RemoveMessageFilter(Me)
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class RibbonPanel
        Inherits Panel
        Public Property ColorSchemeStyle As eDotNetBarStyle
    End Class

    Public Class RibbonBar
        Inherits Control
        Public ReadOnly Property Items As New List(Of BaseItem)
        Public Property AutoOverflowEnabled As Boolean
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnCreateControl()
            Dim strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
            For Each item In Items
                strip.Items.Add(item.Text, Nothing, AddressOf item.PerformClick)
            Next
            Controls.Add(strip)
            MyBase.OnCreateControl()
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Ribbon

    Public Class RibbonClientPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ItemStyle
    End Class

End Namespace
