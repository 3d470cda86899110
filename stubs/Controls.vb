' Stand-in for the Infragistics panel and text editor, built on plain Windows Forms.
Namespace Misc
    Public Class UltraPanel
        Inherits Panel

        Public Sub New()
            ClientArea.Dock = DockStyle.Fill
            Controls.Add(ClientArea)
        End Sub

        ' Holds the panel's child controls.
        Public ReadOnly Property ClientArea As New Panel
    End Class
End Namespace

Namespace UltraWinEditors
    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
