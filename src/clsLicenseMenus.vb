' Relays menu changes driven by licensing to the menu object of the main form given at
' construction. Apply sets HVAC menu availability from the module license, then disables the
' copy-paste and evaluation menus. The other public methods each relay one call or do nothing.
Imports ChasmGraphics.ChasmGraphics
Imports ChasmLicensing

Public Class clsLicenseMenus
    ''' <summary>
    ''' Set only by the constructor, and dereferenced by every relaying method without a null check.
    ''' </summary>
    Dim VentsimMainForm As frmMainForm

    Public Sub New(theMainForm As frmMainForm)

        VentsimMainForm = theMainForm

    End Sub

    Public Sub EnableAll()
        Call VentsimMainForm.ventsimMenu.EnableMenus()
    End Sub

    Public Sub ChangeConnect(connection As Integer)

    End Sub

    Public Sub HideAllMenus()
        Call VentsimMainForm.ventsimMenu.HideAllMenus()

    End Sub

    Public Sub MenuDisableCopyPaste()
        Call VentsimMainForm.ventsimMenu.MenuDisableCopyPaste()

    End Sub

    Public Sub MenuEvaluationDisable()
        Call VentsimMainForm.ventsimMenu.MenuEvaluationDisable()

    End Sub

    Public Sub StatusChangeEvent(sender As Object, e As EventArgs)
    End Sub

    Public Sub Apply(Optional ByVal LicenseChanged As Boolean = False)

        ' Passing True skips every step, so no menus change.
        If Not LicenseChanged Then
            MenuEnableHVAC(HasModuleLicense(ModCodes.HVAC))
            MenuDisableCopyPaste()
            MenuEvaluationDisable()
        End If


    End Sub

    Public Sub MenuEnableHVAC(HVAC As Boolean)
        Call VentsimMainForm.ventsimMenu.MenuEnableHVAC(HVAC)
    End Sub

    Public Sub MenuVentFireDisable()
    End Sub

    Sub EnableCloudMine()
    End Sub

    Public Sub MenuAdvancedDisable()
    End Sub
End Class
