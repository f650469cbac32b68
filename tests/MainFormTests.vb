Imports VVentsimConnect

Public Class MainFormTests

    ''' <summary>
    ''' Shows the form and pumps messages so its Load handler has run before any menu is checked.
    ''' Each caller disposes the form through Using.
    ''' </summary>
    Private Shared Function ShowMainForm() As frmMainForm
        Dim form As New frmMainForm()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Matches a top-level menu by Name, then looks one level down by key in each drop-down. It
    ''' throws ArgumentException carrying the name when nothing matches, so a renamed item fails
    ''' loudly.
    ''' </summary>
    Private Shared Function Item(form As frmMainForm, name As String) As ToolStripItem
        For Each menu As ToolStripMenuItem In form.MainMenuStrip.Items
            If menu.Name = name Then Return menu
            If menu.DropDownItems(name) IsNot Nothing Then Return menu.DropDownItems(name)
        Next
        Throw New ArgumentException(name)
    End Function

    Private Shared ReadOnly TopMenus As String() = {"menuFile", "menuEdit", "menuTools"}
    ''' <summary>
    ''' The three top-level names plus their four children, seven in all.
    ''' </summary>
    Private Shared ReadOnly AllItems As String() = {"menuFile", "menuSave", "menuEdit", "menuCopy", "menuPaste", "menuTools", "menuHVAC"}

    <Fact>
    Public Sub ShownMainFormHasAppliedTheLicence()
        Using form = ShowMainForm()
            ' After loading, every leaf item is disabled, while the top-level menus stay enabled
            ' and visible.
            For Each name In {"menuSave", "menuCopy", "menuPaste", "menuHVAC"}
                Assert.False(Item(form, name).Enabled, name)
            Next
            For Each name In TopMenus
                Assert.True(Item(form, name).Enabled, name)
                Assert.True(Item(form, name).Visible, name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EnableAllEnablesEveryItemAndApplyTrueLeavesThem()
        Using form = ShowMainForm()
            Dim licenseMenus As New clsLicenseMenus(form)
            licenseMenus.EnableAll()
            For Each name In AllItems
                Assert.True(Item(form, name).Enabled, name)
            Next
            ' After EnableAll, Apply(True) is expected to leave all seven items enabled, for
            ' example Save stays enabled.
            licenseMenus.Apply(True)
            For Each name In AllItems
                Assert.True(Item(form, name).Enabled, name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HideAllMenusHidesEveryMenu()
        Using form = ShowMainForm()
            ' Only the top-level items are checked, since hiding acts at that level.
            Call New clsLicenseMenus(form).HideAllMenus()
            For Each name In TopMenus
                Assert.False(Item(form, name).Visible, name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HVACMenuFollowsTheGivenLicence()
        Using form = ShowMainForm()
            Dim licenseMenus As New clsLicenseMenus(form)
            ' Setting True and then False shows that HVAC follows the argument both ways.
            licenseMenus.MenuEnableHVAC(True)
            Assert.True(Item(form, "menuHVAC").Enabled)
            licenseMenus.MenuEnableHVAC(False)
            Assert.False(Item(form, "menuHVAC").Enabled)
        End Using
    End Sub
End Class
