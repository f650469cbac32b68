<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ventsimMenu = New VVentsimConnect.clsMainMenu()
        Me.SuspendLayout()
        '
        'ventsimMenu
        '
        Me.ventsimMenu.Location = New System.Drawing.Point(0, 0)
        Me.ventsimMenu.Name = "ventsimMenu"
        Me.ventsimMenu.Size = New System.Drawing.Size(800, 24)
        Me.ventsimMenu.TabIndex = 0
        '
        'frmMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.ventsimMenu)
        Me.MainMenuStrip = Me.ventsimMenu
        Me.Name = "frmMainForm"
        Me.Text = "VVentsimConnect"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ventsimMenu As VVentsimConnect.clsMainMenu
End Class
