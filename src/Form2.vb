' Builds button tools at run time and reports on those placed in the popup menu keyed "Add to Me
' Child". Load adds one tool, the ToolClick handler can add more, and ToolInfo writes each popup
' entry's caption, key and visibility into the text editor.
Imports Infragistics.Win.UltraWinToolbars
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        AddTool("Tool from load", "Tool from load")
    End Sub
    Private Sub AddTool(sKey As String, sCaption As String)
        ' The root tool must join the manager's Tools collection before the popup can add an
        ' instance of it by key.
        Dim oButtonTool As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool(sKey)
        oButtonTool.SharedProps.Caption = sCaption
        UltraToolbarsManager1.Tools.Add(oButtonTool)
        Dim oPopup As Infragistics.Win.UltraWinToolbars.PopupMenuTool = UltraToolbarsManager1.Tools("Add to Me Child")
        oPopup.Tools.AddTool(sKey)
    End Sub
    Private Sub UltraToolbarsManager1_ToolClick(sender As Object, e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles UltraToolbarsManager1.ToolClick
        Select Case e.Tool.Key
            Case "Add to Menu Child"
                ' Appending a new Guid gives every tool added here a distinct key.
                AddTool(e.Tool.Key & Guid.NewGuid.ToString, "Tool from Menu")
            Case "Tool Info Child"
                ToolInfo()
        End Select

    End Sub

    Private Sub ToolInfo()
        Dim oPopup As Infragistics.Win.UltraWinToolbars.PopupMenuTool = UltraToolbarsManager1.Tools("Add to Me Child")
        Dim sInfo As String = ""
        For Each oTool As Infragistics.Win.UltraWinToolbars.ToolBase In oPopup.Tools
            ' Line breaks go only between entries, so the text has no trailing break.
            If sInfo <> "" Then
                sInfo &= vbCrLf
            End If
            ' CInt turns the instance's Boolean into -1 for True or 0 for False, giving lines such
            ' as "Tool from load - Tool from load -- -1 -- True".
            sInfo &= oTool.SharedProps.Caption & " - " & oTool.Key & " -- " & CInt(oPopup.Tools(oTool.Key).InstanceProps.Visible) & " -- " & oTool.SharedProps.Visible
        Next
        Me.UltraTextEditor1.Text = sInfo
    End Sub
End Class
