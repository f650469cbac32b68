' Dockable tool window that shows its first child control's text as its caption whenever its
' visibility changes.
Imports WeifenLuo.WinFormsUI.Docking

Public Class EditToolWindow
    Inherits WeifenLuo.WinFormsUI.Docking.DockContent

    Private Sub EditToolWindow_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Throws if the window holds no child controls.
        Me.Text = Me.Controls.Item(0).Text


    End Sub

    Function IsDisposed() As Boolean
        Return True
    End Function
End Class
