''' <summary>
''' Applies the licence rules to the menus through clsLicenseMenus when the form loads.
''' </summary>
Public Class frmMainForm

    Private Sub frmMainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim licenseMenus As New clsLicenseMenus(Me)
        licenseMenus.Apply()
    End Sub
End Class
