' Each test starts Form2 as the program does and drives it through the ribbon that the form shows.
Public Class Form2Tests
    Private ReadOnly oForm As New AddRibbon.Form2

    Public Sub New()
        oForm.Show()
    End Sub

    ''' <summary>
    ''' Searches depth-first from the form and returns the first item, with matching text, of the
    ''' first ToolStrip reached. A ToolStrip's own child controls are not searched, and Nothing
    ''' comes back when no item matches.
    ''' </summary>
    Private Function Item(sText As String, Optional oParent As Control = Nothing) As ToolStripItem
        For Each oControl As Control In If(oParent, oForm).Controls
            Dim oStrip As ToolStrip = TryCast(oControl, ToolStrip)
            Dim oFound As ToolStripItem = If(oStrip Is Nothing, Item(sText, oControl), oStrip.Items.Cast(Of ToolStripItem).FirstOrDefault(Function(o) o.Text = sText))
            If oFound IsNot Nothing Then Return oFound
        Next
        Return Nothing
    End Function

    ' Opens the popup and gives its items as the user sees them.
    Private Function PopupItems() As ToolStripItem()
        Dim oPopup As ToolStripDropDownItem = Item("Add to Me Child")
        ' Showing the drop-down raises DropDownOpening, where the manager rebuilds the items from
        ' the root popup tool. The list therefore includes tools added since the last opening.
        oPopup.ShowDropDown()
        Dim oItems As ToolStripItem() = oPopup.DropDownItems.Cast(Of ToolStripItem).ToArray()
        oPopup.HideDropDown()
        Return oItems
    End Function

    Private Function PopupKeys() As String()
        ' Keys come from the manager's root popup tool because the menu shows only captions. The
        ' False argument limits Find to the form's direct children.
        Dim oArea As UltraToolbarsDockArea = oForm.Controls.Find("_Form2_Toolbars_Dock_Area_Top", False)(0)
        Return CType(oArea.ToolbarsManager.Tools("Add to Me Child"), PopupMenuTool).Tools.Select(Function(o) o.Key).ToArray()
    End Function

    Private Function EditorText() As String
        Return oForm.Controls.Find("UltraTextEditor1", True)(0).Text
    End Function

    <Fact>
    Public Sub LoadAddsToolFromLoad()
        Assert.Equal({"Tool from design time", "Tool from load"}, PopupItems().Select(Function(o) o.Text))
        ' The tool added at load has a key equal to its caption.
        Assert.Equal("Tool from load", PopupKeys()(1))
    End Sub

    <Fact>
    Public Sub AddToMenuAddsAToolWithANewKeyAtEachClick()
        Item("Add to Menu").PerformClick()
        Item("Add to Menu").PerformClick()
        Assert.Equal({"Tool from design time", "Tool from load", "Tool from Menu", "Tool from Menu"}, PopupItems().Select(Function(o) o.Text))
        Dim sKeys As String() = PopupKeys()
        Assert.StartsWith("Add to Menu Child", sKeys(2))
        Assert.StartsWith("Add to Menu Child", sKeys(3))
        ' Each click must make its own key with the shared prefix, so two clicks give two distinct
        ' keys.
        Assert.NotEqual(sKeys(2), sKeys(3))
    End Sub

    <Fact>
    Public Sub ToolInfoWritesALinePerPopupTool()
        Item("Add to Menu").PerformClick()
        Item("Tool Info").PerformClick()
        ' Each expected line is caption, " - ", key, then " -- -1 -- True". The third key is read
        ' back from the popup rather than written out, since it is made at run time.
        Assert.Equal("Tool from design time - Tool from design time Child -- -1 -- True" & vbCrLf &
                     "Tool from load - Tool from load -- -1 -- True" & vbCrLf &
                     "Tool from Menu - " & PopupKeys()(2) & " -- -1 -- True", EditorText())
    End Sub

    <Fact>
    Public Sub UnhandledPopupToolChangesNothing()
        ' The click raises the manager's ToolClick for the tool added at load. Afterwards the
        ' popup must still hold two tools and the editor must stay empty.
        PopupItems()(1).PerformClick()
        Assert.Equal(2, PopupItems().Length)
        Assert.Equal("", EditorText())
    End Sub
End Class
