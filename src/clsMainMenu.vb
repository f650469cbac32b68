''' <summary>
''' The main form's menu strip: File > Save, Edit > Copy and Paste, Tools > HVAC, switched by
''' clsLicenseMenus as the licence allows.
''' </summary>
Public Class clsMainMenu
    Inherits MenuStrip

    Friend menuFile As New ToolStripMenuItem("&File") With {.Name = "menuFile"}
    Friend menuSave As New ToolStripMenuItem("&Save") With {.Name = "menuSave"}
    Friend menuEdit As New ToolStripMenuItem("&Edit") With {.Name = "menuEdit"}
    Friend menuCopy As New ToolStripMenuItem("&Copy") With {.Name = "menuCopy"}
    Friend menuPaste As New ToolStripMenuItem("&Paste") With {.Name = "menuPaste"}
    Friend menuTools As New ToolStripMenuItem("&Tools") With {.Name = "menuTools"}
    Friend menuHVAC As New ToolStripMenuItem("&HVAC") With {.Name = "menuHVAC"}

    ''' <summary>
    ''' Builds a fixed tree: File holds Save, Edit holds Copy then Paste, and Tools holds HVAC, with
    ''' the top level in the order File, Edit, Tools.
    ''' </summary>
    Public Sub New()
        menuFile.DropDownItems.Add(menuSave)
        menuEdit.DropDownItems.AddRange({menuCopy, menuPaste})
        menuTools.DropDownItems.Add(menuHVAC)
        Items.AddRange({menuFile, menuEdit, menuTools})
    End Sub

    ''' <summary>
    ''' Enables each top-level menu and its direct children only, so deeper submenus keep their
    ''' state. Every top-level item must be a ToolStripMenuItem, or the loop's cast throws.
    ''' </summary>
    Public Sub EnableMenus()
        For Each menu As ToolStripMenuItem In Items
            menu.Enabled = True
            For Each item As ToolStripItem In menu.DropDownItems
                item.Enabled = True
            Next
        Next
    End Sub

    ''' <summary>
    ''' Hides only the top-level items. Their children keep their own Visible and Enabled flags but
    ''' cannot be reached.
    ''' </summary>
    Public Sub HideAllMenus()
        For Each menu As ToolStripItem In Items
            menu.Visible = False
        Next
    End Sub

    Public Sub MenuDisableCopyPaste()
        menuCopy.Enabled = False
        menuPaste.Enabled = False
    End Sub

    ''' <summary>
    ''' Disables Save alone and leaves Copy and Paste as they were.
    ''' </summary>
    Public Sub MenuEvaluationDisable()
        menuSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Assigns the flag directly, so True re-enables HVAC as well as False disabling it.
    ''' </summary>
    Public Sub MenuEnableHVAC(HVAC As Boolean)
        menuHVAC.Enabled = HVAC
    End Sub
End Class
