' Stand-in for the Infragistics toolbars controls, built on plain Windows Forms: the ribbon is a
' TabControl with a GroupBox per group and a ToolStrip of its tools.
Namespace UltraWinToolbars
    ''' <summary>
    ''' Tool instances placed in ribbon groups or popups share their SharedProps object with the
    ''' root tool of the same key in the manager's Tools. EndInit joins the instances the designer
    ''' placed, and AddTool joins those added later. The Top dock area builds the ribbon once, when
    ''' the control is created. A popup's items are rebuilt from its root tool's Tools on each
    ''' opening.
    ''' </summary>
    Public Enum DockedPosition
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Right = DockStyle.Right
    End Enum

    Public Class SharedProps
        Public Property Caption As String
        Public Property Visible As Boolean = True
    End Class

    Public Class InstanceProps
        Public Property Visible As Boolean = True
    End Class

    Public MustInherit Class ToolBase
        ' An instance of a root tool (one with the same key) holds the root's props.
        Friend Props As New SharedProps

        Protected Sub New(key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property InstanceProps As New InstanceProps

        Public ReadOnly Property SharedProps As SharedProps
            Get
                Return Props
            End Get
        End Property

        Public ReadOnly Property SharedPropsInternal As SharedProps
            Get
                Return Props
            End Get
        End Property

        Friend Function CreateInstance() As ToolBase
            Dim oTool As ToolBase = CType(Activator.CreateInstance(Me.GetType(), Key), ToolBase)
            oTool.Props = Props
            Return oTool
        End Function
    End Class

    Public Class ButtonTool
        Inherits ToolBase

        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase

        Public Sub New(key As String)
            MyBase.New(key)
        End Sub

        Public ReadOnly Property Tools As New ToolsCollection
    End Class

    Public Class ToolsCollection
        Inherits List(Of ToolBase)
        ' The manager whose root tools AddTool makes instances of.
        Friend Manager As UltraToolbarsManager

        Default Public Overloads ReadOnly Property Item(key As String) As ToolBase
            Get
                Return Find(Function(oTool) oTool.Key = key)
            End Get
        End Property

        Public Sub AddTool(key As String)
            Add(Manager.Tools(key).CreateInstance())
        End Sub
    End Class

    Public Class RibbonGroup
        ''' <summary>
        ''' The key is ignored, so a group built here has no Key, unlike Infragistics, where this
        ''' constructor sets the group's Key; the RibbonTab constructor below likewise drops its
        ''' key.
        ''' </summary>
        Public Sub New(key As String)
        End Sub

        Public Property Caption As String
        Public ReadOnly Property Tools As New ToolsCollection
    End Class

    Public Class RibbonTab
        Public Sub New(key As String)
        End Sub

        Public Property Caption As String
        Public ReadOnly Property Groups As New List(Of RibbonGroup)
    End Class

    Public Class Ribbon
        Public ReadOnly Property NonInheritedRibbonTabs As New List(Of RibbonTab)
        Public Property Visible As Boolean
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Public Sub New(tool As ToolBase)
            Me.Tool = tool
        End Sub

        Public ReadOnly Property Tool As ToolBase
    End Class

    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Public Event ToolClick(sender As Object, e As ToolClickEventArgs)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DesignerFlags As Integer
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        Public Property ShowFullMenusDelay As Integer
        Public ReadOnly Property Ribbon As New Ribbon
        Public ReadOnly Property Tools As New ToolsCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' Joins the tools that the designer placed in the ribbon and in the popups to their roots.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim oInstances As New List(Of ToolBase)
            For Each oTab As RibbonTab In Ribbon.NonInheritedRibbonTabs
                For Each oGroup As RibbonGroup In oTab.Groups
                    oInstances.AddRange(oGroup.Tools)
                Next
            Next
            For Each oPopup As PopupMenuTool In Tools.OfType(Of PopupMenuTool)()
                oPopup.Tools.Manager = Me
                oInstances.AddRange(oPopup.Tools)
            Next
            For Each oTool As ToolBase In oInstances
                oTool.Props = Tools(oTool.Key).Props
            Next
        End Sub

        Friend Function CreateItem(oTool As ToolBase) As ToolStripItem
            If TypeOf oTool IsNot PopupMenuTool Then
                Return New ToolStripButton(oTool.SharedProps.Caption, Nothing, Sub() RaiseEvent ToolClick(Me, New ToolClickEventArgs(oTool)))
            End If
            Dim oItem As New ToolStripDropDownButton(oTool.SharedProps.Caption)
            AddHandler oItem.DropDownOpening,
                Sub()
                    oItem.DropDownItems.Clear()
                    For Each oChild As ToolBase In CType(Tools(oTool.Key), PopupMenuTool).Tools
                        oItem.DropDownItems.Add(oChild.SharedProps.Caption, Nothing, Sub() RaiseEvent ToolClick(Me, New ToolClickEventArgs(oChild)))
                    Next
                End Sub
            Return oItem
        End Function
    End Class

    Public Class UltraToolbarsDockArea
        Inherits Control

        Public Property ToolbarsManager As UltraToolbarsManager
        Public Property InitialResizeAreaExtent As Integer

        Public Property DockedPosition As DockedPosition
            Get
                Return CType(Dock, DockedPosition)
            End Get
            Set(value As DockedPosition)
                Dock = CType(value, DockStyle)
            End Set
        End Property

        ' The Top area shows the ribbon once the form has made it.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If DockedPosition <> DockedPosition.Top OrElse ToolbarsManager Is Nothing OrElse Not ToolbarsManager.Ribbon.Visible Then
                Return
            End If
            Dim oTabs As New TabControl With {.Dock = DockStyle.Fill}
            For Each oTab As RibbonTab In ToolbarsManager.Ribbon.NonInheritedRibbonTabs
                Dim oPage As New TabPage(oTab.Caption)
                For Each oGroup As RibbonGroup In oTab.Groups
                    Dim oStrip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden}
                    For Each oTool As ToolBase In oGroup.Tools
                        oStrip.Items.Add(ToolbarsManager.CreateItem(oTool))
                    Next
                    Dim oBox As New GroupBox With {.Text = oGroup.Caption, .Dock = DockStyle.Left}
                    oBox.Controls.Add(oStrip)
                    oBox.Width = oStrip.PreferredSize.Width + 12
                    oPage.Controls.Add(oBox)
                Next
                oTabs.TabPages.Add(oPage)
            Next
            Controls.Add(oTabs)
        End Sub
    End Class
End Namespace
