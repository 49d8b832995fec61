' Stand-in for ComponentOne's C1 ribbon (C1.Win.C1Ribbon), which no registry here serves: only the
' types and members ExceptionDemo uses. The items hold what the designer sets; C1Ribbon shows them on
' Windows Forms' own controls.

Namespace Global.C1.Framework

    ''' <summary>
    ''' Imitates the C1 ribbon types that ExceptionDemo uses. The items only hold the values the
    ''' designer sets. C1Ribbon.EndInit turns the tabs and their groups, the quick access toolbar
    ''' and the application menu into a TabControl, GroupBoxes and ToolStrips. Each item makes its
    ''' own ToolStripItem through the overridable CreateItem, and RibbonItem.AddTo copies the
    ''' Enabled and Visible values onto each one.
    ''' </summary>
    Public Enum AutoSizeElement
        Width
    End Enum
End Namespace

Namespace Global.C1.Win.C1Ribbon

    Public Class C1RibbonForm
        Inherits Form
    End Class

    ''' <summary> Docks at the top of its form: the application menu, the tabs with their groups, and the quick access toolbar. </summary>
    Public Class C1Ribbon
        Inherits Control
        Implements ISupportInitialize

        Public Property ApplicationMenuHolder As RibbonApplicationMenu
        Public Property AutoSizeElement As Global.C1.Framework.AutoSizeElement
        Public Property BottomToolBarHolder As RibbonBottomToolBar
        Public Property ConfigToolBarHolder As RibbonConfigToolBar
        Public Property QatHolder As RibbonQat
        Public Property TopToolBarHolder As RibbonTopToolBar
        Public ReadOnly Property Tabs As New List(Of RibbonTab)

        Public Sub New()
            Dock = DockStyle.Top
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary> Builds the controls once the designer has filled the ribbon. </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim tabControl As New TabControl With {.Dock = DockStyle.Fill}
            For Each tab As RibbonTab In Tabs
                Dim groups As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each group As RibbonGroup In tab.Groups
                    Dim items As New ToolStrip With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden, .Location = New Point(3, 20)}
                    RibbonItem.AddTo(items.Items, group.Items)
                    Dim box As New GroupBox With {.Text = group.Text, .AutoSize = True, .MinimumSize = New Size(TextRenderer.MeasureText(group.Text, Font).Width + 16, 0)}
                    box.Controls.Add(items)
                    groups.Controls.Add(box)
                Next
                Dim page As New TabPage(tab.Text)
                page.Controls.Add(groups)
                tabControl.TabPages.Add(page)
            Next
            Dim qat As New ToolStrip With {.Dock = If(QatHolder.BelowRibbon, DockStyle.Bottom, DockStyle.Top)}
            RibbonItem.AddTo(qat.Items, QatHolder.ItemLinks)
            Dim menu As New ToolStripDropDownButton("Menu")
            RibbonItem.AddTo(menu.DropDownItems, ApplicationMenuHolder.LeftPaneItems.Concat({New RibbonSeparator}).Concat(ApplicationMenuHolder.RightPaneItems))
            Dim menuStrip As New ToolStrip
            menuStrip.Items.Add(menu)
            Controls.AddRange({tabControl, qat, menuStrip})
        End Sub
    End Class

    ''' <summary> What every ribbon item holds, and how it shows on a tool strip. </summary>
    Public Class RibbonItem
        Public Property Name As String
        Public Property Text As String = ""
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property CanBeAddedToQat As Boolean = True

        Protected Overridable Function CreateItem() As ToolStripItem
            Return New ToolStripButton(Text)
        End Function

        ''' <summary> Adds each item, as it shows, to a tool strip's or drop-down's items. </summary>
        Friend Shared Sub AddTo(target As ToolStripItemCollection, items As IEnumerable(Of RibbonItem))
            For Each ribbonItem As RibbonItem In items
                Dim item As ToolStripItem = ribbonItem.CreateItem()
                item.Enabled = ribbonItem.Enabled
                item.Available = ribbonItem.Visible
                target.Add(item)
            Next
        End Sub
    End Class

    Public Class RibbonButton
        Inherits RibbonItem
        Public Property SmallImage As Image
        Public Property LargeImage As Image
    End Class

    ''' <summary> Shows as a drop-down button listing its items. </summary>
    Public Class RibbonMenu
        Inherits RibbonButton
        Public Property GripHandleVisible As Boolean
        Public ReadOnly Property Items As New List(Of RibbonItem)

        Protected Overrides Function CreateItem() As ToolStripItem
            Dim menu As New ToolStripDropDownButton(Text)
            AddTo(menu.DropDownItems, Items)
            Return menu
        End Function
    End Class

    Public Class RibbonSeparator
        Inherits RibbonItem

        Protected Overrides Function CreateItem() As ToolStripItem
            Return New ToolStripSeparator
        End Function
    End Class

    Public Class RibbonLabel
        Inherits RibbonItem
        Public Property Font As Font

        Protected Overrides Function CreateItem() As ToolStripItem
            Return New ToolStripLabel(Text) With {.Font = Font}
        End Function
    End Class

    ''' <summary> Shows as one line of its items' texts. </summary>
    Public Class RibbonListItem
        Inherits RibbonItem
        Public ReadOnly Property Items As New List(Of RibbonItem)

        Protected Overrides Function CreateItem() As ToolStripItem
            Return New ToolStripLabel(String.Join(" ", Items.Select(Function(item) item.Text)))
        End Function
    End Class

    Public Class RibbonComboBox
        Inherits RibbonItem
        Public Property [ReadOnly] As Boolean
        Public Property TextAreaWidth As Integer

        Protected Overrides Function CreateItem() As ToolStripItem
            Dim comboBox As New ToolStripComboBox With {.Width = TextAreaWidth}
            If [ReadOnly] Then comboBox.DropDownStyle = ComboBoxStyle.DropDownList
            Return comboBox
        End Function
    End Class

    Public Class RibbonCheckBox
        Inherits RibbonItem

        Protected Overrides Function CreateItem() As ToolStripItem
            Return New ToolStripControlHost(New CheckBox With {.Text = Text, .BackColor = Color.Transparent})
        End Function
    End Class

    Public Class RibbonGroup
        Inherits RibbonItem
        Public ReadOnly Property Items As New List(Of RibbonItem)
    End Class

    Public Class RibbonTab
        Inherits RibbonItem
        Public ReadOnly Property Groups As New List(Of RibbonGroup)
    End Class

    Public Class RibbonApplicationMenu
        Inherits RibbonItem
        Public Property DropDownWidth As Integer
        Public ReadOnly Property LeftPaneItems As New List(Of RibbonItem)
        Public ReadOnly Property RightPaneItems As New List(Of RibbonItem)
    End Class

    Public Class RibbonQat
        Inherits RibbonItem
        Public Property BelowRibbon As Boolean
        Public ReadOnly Property ItemLinks As New List(Of RibbonItem)
    End Class

    Public Class RibbonTopToolBar
        Inherits RibbonItem
    End Class

    Public Class RibbonBottomToolBar
        Inherits RibbonItem
    End Class

    Public Class RibbonConfigToolBar
        Inherits RibbonItem
    End Class
End Namespace
