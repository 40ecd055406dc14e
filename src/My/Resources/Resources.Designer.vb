Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VNMessage.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property AccessibleName_Thumbnail() As String
            Get
                Return ResourceManager.GetString("AccessibleName_Thumbnail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AccessibleName_Toolbar() As String
            Get
                Return ResourceManager.GetString("AccessibleName_Toolbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AddRemoveButtons() As String
            Get
                Return ResourceManager.GetString("AddRemoveButtons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BarText_MainMenu() As String
            Get
                Return ResourceManager.GetString("BarText_MainMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BarText_StatusBar() As String
            Get
                Return ResourceManager.GetString("BarText_StatusBar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property BarText_Toolbar() As String
            Get
                Return ResourceManager.GetString("BarText_Toolbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Button_Apply() As String
            Get
                Return ResourceManager.GetString("Button_Apply", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Button_Cancel() As String
            Get
                Return ResourceManager.GetString("Button_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Button_Help() As String
            Get
                Return ResourceManager.GetString("Button_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Button_No() As String
            Get
                Return ResourceManager.GetString("Button_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Button_Ok() As String
            Get
                Return ResourceManager.GetString("Button_Ok", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Button_Yes() As String
            Get
                Return ResourceManager.GetString("Button_Yes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ClickToAddEvent_Text() As String
            Get
                Return ResourceManager.GetString("ClickToAddEvent_Text", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColumnArea() As String
            Get
                Return ResourceManager.GetString("ColumnArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ColumnHeadersCustomization() As String
            Get
                Return ResourceManager.GetString("ColumnHeadersCustomization", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConvertToolDlg_Cancel() As String
            Get
                Return ResourceManager.GetString("ConvertToolDlg_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ConvertToolDlg_OK() As String
            Get
                Return ResourceManager.GetString("ConvertToolDlg_OK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDlgNewToolBarCancel() As String
            Get
                Return ResourceManager.GetString("CustomDlgNewToolBarCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDlgNewToolBarLocation() As String
            Get
                Return ResourceManager.GetString("CustomDlgNewToolBarLocation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDlgNewToolBarTBName() As String
            Get
                Return ResourceManager.GetString("CustomDlgNewToolBarTBName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDlgNewToolBarTBOK() As String
            Get
                Return ResourceManager.GetString("CustomDlgNewToolBarTBOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomDlgRenameToolBarTBName() As String
            Get
                Return ResourceManager.GetString("CustomDlgRenameToolBarTBName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Customize() As String
            Get
                Return ResourceManager.GetString("Customize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeCategoryAllCommands() As String
            Get
                Return ResourceManager.GetString("CustomizeCategoryAllCommands", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeCategoryUnassigned() As String
            Get
                Return ResourceManager.GetString("CustomizeCategoryUnassigned", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmResetUsageData() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmResetUsageData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmResetUsageDataTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmResetUsageDataTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmShortcutRemoval() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmShortcutRemoval", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmShortcutRemovalTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmShortcutRemovalTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmToolbarDelete() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmToolbarDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmToolbarDeleteTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmToolbarDeleteTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmToolbarReset() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmToolbarReset", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmToolbarResetTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmToolbarResetTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmToolDelete() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmToolDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeConfirmToolDeleteTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeConfirmToolDeleteTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_AlwaysShowFullMenus() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_AlwaysShowFullMenus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Caption() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Caption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_CaptionCategoryKey() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_CaptionCategoryKey", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_CategoriesMidAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_CategoriesMidAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Category() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Category", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_CloseNoAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_CloseNoAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Commands() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Commands", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_CommandsEndAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_CommandsEndAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_CreateCopyOfTool() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_CreateCopyOfTool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_CustomizeMain() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_CustomizeMain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Delete() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Delete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_DeleteTool() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_DeleteTool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Description() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Description", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Enabled() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Enabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_EnabledVisible() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_EnabledVisible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_FloatingToolbarFadeDelay() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_FloatingToolbarFadeDelay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Image() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Image", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Import() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Import", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ImportMenusFromForm() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ImportMenusFromForm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ImportToolbarsFromForm() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ImportToolbarsFromForm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Key() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Key", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_KeyboardBeginAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_KeyboardBeginAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_LargeIconsOnMenus() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_LargeIconsOnMenus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_LargeIconsOnToolbars() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_LargeIconsOnToolbars", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_LargeImage() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_LargeImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ListFontNamesInTheirFont() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ListFontNamesInTheirFont", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_LoadSave() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_LoadSave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_MenuAnimations() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_MenuAnimations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Milliseconds() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Milliseconds", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ModifySelection() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ModifySelection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_New() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_New", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_NewBeginAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_NewBeginAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_NewTool() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_NewTool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_NewToolbar() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_NewToolbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Options() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Options", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Other() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Other", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_PersonalizedMenusAndToolbars() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_PersonalizedMenusAndToolbars", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_PopupMenuDesigner() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_PopupMenuDesigner", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_QuestionProperties() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_QuestionProperties", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_RearrangeCommands() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_RearrangeCommands", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Rename() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Rename", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_RenameAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_RenameAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ResetAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ResetAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ResetMidAmp() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ResetMidAmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ResetMyUsageData() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ResetMyUsageData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_SelectedCommand() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_SelectedCommand", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Shortcut() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Shortcut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ShowFullMenusAfterAShortDelay() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ShowFullMenusAfterAShortDelay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ShowScreenTipsOnToolbars() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ShowScreenTipsOnToolbars", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ShowShortcutKeysInScreenTips() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ShowShortcutKeysInScreenTips", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_SmallImage() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_SmallImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_SortCommands() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_SortCommands", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_SortToolsAlphabetically() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_SortToolsAlphabetically", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Toolbars() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Toolbars", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ToolbarsList() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ToolbarsList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Tools() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Tools", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_ToolsByCategory() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_ToolsByCategory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialog_Visible() As String
            Get
                Return ResourceManager.GetString("CustomizeDialog_Visible", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialogContextMenuSortCommandsLiteral() As String
            Get
                Return ResourceManager.GetString("CustomizeDialogContextMenuSortCommandsLiteral", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialogContextMenuSortToolsLiteral() As String
            Get
                Return ResourceManager.GetString("CustomizeDialogContextMenuSortToolsLiteral", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDialogGenerateToolClickCodeTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeDialogGenerateToolClickCodeTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgAddCommand_Cancel() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgAddCommand_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgAddCommand_Categories() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgAddCommand_Categories", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgAddCommand_Commands() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgAddCommand_Commands", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgAddCommand_OK() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgAddCommand_OK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgCopyButtonImage() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgCopyButtonImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgEditButtonImage() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgEditButtonImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgGenerateCode_Close() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgGenerateCode_Close", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdAssign() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdAssign", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdCat() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdCat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdCmd() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdCmd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdDesc() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdDesc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdRemove() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdRemove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdResetAll() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdResetAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdSpecCmd() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdSpecCmd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdSpecShrtcut() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdSpecShrtcut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgKbdTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgKbdTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgPasteButtonImage() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgPasteButtonImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Add() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Add", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Choose() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Choose", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Close() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Close", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Commands() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Commands", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Delete() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Delete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_MenuBar() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_MenuBar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_ModifySelection() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_ModifySelection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_MoveDown() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_MoveDown", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_MoveUp() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_MoveUp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Reset() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Reset", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_ResetMenuMessage() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_ResetMenuMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_ResetMenuTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_ResetMenuTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_ResetToolbarMessage() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_ResetToolbarMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_ResetToolbarTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_ResetToolbarTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Title() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgRearrangeCommands_Toolbar() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgRearrangeCommands_Toolbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgTextOnAlways() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgTextOnAlways", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeDlgTextOnlyInMenus() As String
            Get
                Return ResourceManager.GetString("CustomizeDlgTextOnlyInMenus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeImg_Tool_Move_Down() As String
            Get
                Return ResourceManager.GetString("CustomizeImg_Tool_Move_Down", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeImg_Tool_Move_Up() As String
            Get
                Return ResourceManager.GetString("CustomizeImg_Tool_Move_Up", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeImg_Tool_Standard() As String
            Get
                Return ResourceManager.GetString("CustomizeImg_Tool_Standard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeImg_ToolBar_Standard() As String
            Get
                Return ResourceManager.GetString("CustomizeImg_ToolBar_Standard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeImg_ToolBar_View() As String
            Get
                Return ResourceManager.GetString("CustomizeImg_ToolBar_View", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeKeyboardTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeKeyboardTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeLoadSaveCloseButton() As String
            Get
                Return ResourceManager.GetString("CustomizeLoadSaveCloseButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeNewToolbarTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeNewToolbarTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeRenameToolbarTitle() As String
            Get
                Return ResourceManager.GetString("CustomizeRenameToolbarTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CustomizeToolbarTypeStandard() As String
            Get
                Return ResourceManager.GetString("CustomizeToolbarTypeStandard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataArea() As String
            Get
                Return ResourceManager.GetString("DataArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataErrorCellUpdateUnableToUpdateValue() As String
            Get
                Return ResourceManager.GetString("DataErrorCellUpdateUnableToUpdateValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataFieldCaption() As String
            Get
                Return ResourceManager.GetString("DataFieldCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DataHeadersCustomization() As String
            Get
                Return ResourceManager.GetString("DataHeadersCustomization", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DefaultAction_Popup_Opened() As String
            Get
                Return ResourceManager.GetString("DefaultAction_Popup_Opened", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DefaultAction_RibbonGroupButtonOpen() As String
            Get
                Return ResourceManager.GetString("DefaultAction_RibbonGroupButtonOpen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteSelectedDay() As String
            Get
                Return ResourceManager.GetString("DeleteSelectedDay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteSingleRowMessageTitle() As String
            Get
                Return ResourceManager.GetString("DeleteSingleRowMessageTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteSingleRowPrompt() As String
            Get
                Return ResourceManager.GetString("DeleteSingleRowPrompt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property EMail_From() As String
            Get
                Return ResourceManager.GetString("EMail_From", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrMSgEditorValNotValid() As String
            Get
                Return ResourceManager.GetString("ErrMSgEditorValNotValid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterArea() As String
            Get
                Return ResourceManager.GetString("FilterArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterClearButtonToolTip_FilterCell() As String
            Get
                Return ResourceManager.GetString("FilterClearButtonToolTip_FilterCell", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterClearButtonToolTip_RowSelector() As String
            Get
                Return ResourceManager.GetString("FilterClearButtonToolTip_RowSelector", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterDialogAddConditionButtonText() As String
            Get
                Return ResourceManager.GetString("FilterDialogAddConditionButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterDialogAndRadioText() As String
            Get
                Return ResourceManager.GetString("FilterDialogAndRadioText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterDialogCancelButtonText() As String
            Get
                Return ResourceManager.GetString("FilterDialogCancelButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterDialogDeleteButtonText() As String
            Get
                Return ResourceManager.GetString("FilterDialogDeleteButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterDialogOkButtonNoFiltersText() As String
            Get
                Return ResourceManager.GetString("FilterDialogOkButtonNoFiltersText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterDialogOkButtonText() As String
            Get
                Return ResourceManager.GetString("FilterDialogOkButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterDialogOrRadioText() As String
            Get
                Return ResourceManager.GetString("FilterDialogOrRadioText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterHeadersCustomization() As String
            Get
                Return ResourceManager.GetString("FilterHeadersCustomization", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterShowAll() As String
            Get
                Return ResourceManager.GetString("FilterShowAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FilterShowBlanks() As String
            Get
                Return ResourceManager.GetString("FilterShowBlanks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GalleryFilterListOpenedDefaultAction() As String
            Get
                Return ResourceManager.GetString("GalleryFilterListOpenedDefaultAction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GrandTotal() As String
            Get
                Return ResourceManager.GetString("GrandTotal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GroupByBoxDefaultPrompt() As String
            Get
                Return ResourceManager.GetString("GroupByBoxDefaultPrompt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GroupsCollectionEditorDlg_Cancel() As String
            Get
                Return ResourceManager.GetString("GroupsCollectionEditorDlg_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GroupsCollectionEditorDlg_OK() As String
            Get
                Return ResourceManager.GetString("GroupsCollectionEditorDlg_OK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ImportDlgCancel() As String
            Get
                Return ResourceManager.GetString("ImportDlgCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ImportDlgOptions() As String
            Get
                Return ResourceManager.GetString("ImportDlgOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ImportToolsWizard_Cancel() As String
            Get
                Return ResourceManager.GetString("ImportToolsWizard_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LDR_Layout_mask() As String
            Get
                Return ResourceManager.GetString("LDR_Layout_mask", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LDR_SelectSummaries() As String
            Get
                Return ResourceManager.GetString("LDR_SelectSummaries", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LDR_UltraDayView_DeleteAppointmentsCaption() As String
            Get
                Return ResourceManager.GetString("LDR_UltraDayView_DeleteAppointmentsCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LDR_UltraMonthViewSingle_DeleteActivitiesCaption() As String
            Get
                Return ResourceManager.GetString("LDR_UltraMonthViewSingle_DeleteActivitiesCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoadSaveDialog_cmd_Cancel() As String
            Get
                Return ResourceManager.GetString("LoadSaveDialog_cmd_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LockToolbars() As String
            Get
                Return ResourceManager.GetString("LockToolbars", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Margin_BottomMargin() As String
            Get
                Return ResourceManager.GetString("Margin_BottomMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Margin_Inch() As String
            Get
                Return ResourceManager.GetString("Margin_Inch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Margin_LeftMargin() As String
            Get
                Return ResourceManager.GetString("Margin_LeftMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Margin_Millimeter() As String
            Get
                Return ResourceManager.GetString("Margin_Millimeter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Margin_RightMargin() As String
            Get
                Return ResourceManager.GetString("Margin_RightMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Margin_TopMargin() As String
            Get
                Return ResourceManager.GetString("Margin_TopMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_BackgrColor() As String
            Get
                Return ResourceManager.GetString("MenuItem_BackgrColor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_Background() As String
            Get
                Return ResourceManager.GetString("MenuItem_Background", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_Exit() As String
            Get
                Return ResourceManager.GetString("MenuItem_Exit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_Export() As String
            Get
                Return ResourceManager.GetString("MenuItem_Export", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_File() As String
            Get
                Return ResourceManager.GetString("MenuItem_File", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_GraphicDocument() As String
            Get
                Return ResourceManager.GetString("MenuItem_GraphicDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_HtmDocument() As String
            Get
                Return ResourceManager.GetString("MenuItem_HtmDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_PageLayout() As String
            Get
                Return ResourceManager.GetString("MenuItem_PageLayout", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_PageSetup() As String
            Get
                Return ResourceManager.GetString("MenuItem_PageSetup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_PdfDocument() As String
            Get
                Return ResourceManager.GetString("MenuItem_PdfDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_Print() As String
            Get
                Return ResourceManager.GetString("MenuItem_Print", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_PrintDirect() As String
            Get
                Return ResourceManager.GetString("MenuItem_PrintDirect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_RtfDocument() As String
            Get
                Return ResourceManager.GetString("MenuItem_RtfDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_Send() As String
            Get
                Return ResourceManager.GetString("MenuItem_Send", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_TxtDocument() As String
            Get
                Return ResourceManager.GetString("MenuItem_TxtDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_View() As String
            Get
                Return ResourceManager.GetString("MenuItem_View", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ViewContinuous() As String
            Get
                Return ResourceManager.GetString("MenuItem_ViewContinuous", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ViewFacing() As String
            Get
                Return ResourceManager.GetString("MenuItem_ViewFacing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ViewStatusbar() As String
            Get
                Return ResourceManager.GetString("MenuItem_ViewStatusbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ViewToolbar() As String
            Get
                Return ResourceManager.GetString("MenuItem_ViewToolbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_Watermark() As String
            Get
                Return ResourceManager.GetString("MenuItem_Watermark", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_XlsDocument() As String
            Get
                Return ResourceManager.GetString("MenuItem_XlsDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ZoomPageWidth() As String
            Get
                Return ResourceManager.GetString("MenuItem_ZoomPageWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ZoomTextWidth() As String
            Get
                Return ResourceManager.GetString("MenuItem_ZoomTextWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ZoomTwoPages() As String
            Get
                Return ResourceManager.GetString("MenuItem_ZoomTwoPages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MenuItem_ZoomWholePage() As String
            Get
                Return ResourceManager.GetString("MenuItem_ZoomWholePage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRAMEVIALocalization_Button_Cancel() As String
            Get
                Return ResourceManager.GetString("DRAMEVIALocalization_Button_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRAMEVIALocalization_Button_Help() As String
            Get
                Return ResourceManager.GetString("DRAMEVIALocalization_Button_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRAMEVIALocalization_Button_No() As String
            Get
                Return ResourceManager.GetString("DRAMEVIALocalization_Button_No", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRAMEVIALocalization_Button_Ok() As String
            Get
                Return ResourceManager.GetString("DRAMEVIALocalization_Button_Ok", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRAMEVIALocalization_Button_Yes() As String
            Get
                Return ResourceManager.GetString("DRAMEVIALocalization_Button_Yes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MoreItemsDlgTitleOK() As String
            Get
                Return ResourceManager.GetString("MoreItemsDlgTitleOK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MPForm_Lbl_Pages() As String
            Get
                Return ResourceManager.GetString("MPForm_Lbl_Pages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_CannotAccessFile() As String
            Get
                Return ResourceManager.GetString("Msg_CannotAccessFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_CreatingDocument() As String
            Get
                Return ResourceManager.GetString("Msg_CreatingDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_CustomDrawWarning() As String
            Get
                Return ResourceManager.GetString("Msg_CustomDrawWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_EmptyDocument() As String
            Get
                Return ResourceManager.GetString("Msg_EmptyDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Msg_FontInvalidNumber() As String
            Get
                Return ResourceManager.GetString("Msg_FontInvalidNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationContextMenu_NavigationPaneOptions() As String
            Get
                Return ResourceManager.GetString("NavigationContextMenu_NavigationPaneOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationContextMenu_OpenInNewWindow() As String
            Get
                Return ResourceManager.GetString("NavigationContextMenu_OpenInNewWindow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneCollapsedGroupArea_ToolTipText() As String
            Get
                Return ResourceManager.GetString("NavigationPaneCollapsedGroupArea_ToolTipText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneExpansionButton_ToolTipText_Collapse() As String
            Get
                Return ResourceManager.GetString("NavigationPaneExpansionButton_ToolTipText_Collapse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneExpansionButton_ToolTipText_Expand() As String
            Get
                Return ResourceManager.GetString("NavigationPaneExpansionButton_ToolTipText_Expand", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneOptionsDialog_CancelButton() As String
            Get
                Return ResourceManager.GetString("NavigationPaneOptionsDialog_CancelButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneOptionsDialog_Caption() As String
            Get
                Return ResourceManager.GetString("NavigationPaneOptionsDialog_Caption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneOptionsDialog_Label() As String
            Get
                Return ResourceManager.GetString("NavigationPaneOptionsDialog_Label", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneOptionsDialog_MoveDownButton() As String
            Get
                Return ResourceManager.GetString("NavigationPaneOptionsDialog_MoveDownButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneOptionsDialog_MoveUpButton() As String
            Get
                Return ResourceManager.GetString("NavigationPaneOptionsDialog_MoveUpButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationPaneOptionsDialog_OKButton() As String
            Get
                Return ResourceManager.GetString("NavigationPaneOptionsDialog_OKButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationQuickCustomizeButton_Tooltip() As String
            Get
                Return ResourceManager.GetString("NavigationQuickCustomizeButton_Tooltip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationQuickCustomizeMenu_AddOrRemoveButtons() As String
            Get
                Return ResourceManager.GetString("NavigationQuickCustomizeMenu_AddOrRemoveButtons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationQuickCustomizeMenu_NavigationPaneOptions() As String
            Get
                Return ResourceManager.GetString("NavigationQuickCustomizeMenu_NavigationPaneOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationQuickCustomizeMenu_ShowFewerButtons() As String
            Get
                Return ResourceManager.GetString("NavigationQuickCustomizeMenu_ShowFewerButtons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NavigationQuickCustomizeMenu_ShowMoreButtons() As String
            Get
                Return ResourceManager.GetString("NavigationQuickCustomizeMenu_ShowMoreButtons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptionSetTypeEditFrmClose() As String
            Get
                Return ResourceManager.GetString("OptionSetTypeEditFrmClose", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptionSetTypeEditorDlg2Cancel() As String
            Get
                Return ResourceManager.GetString("OptionSetTypeEditorDlg2Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property OptionSetTypeEditorDlg2Ok() As String
            Get
                Return ResourceManager.GetString("OptionSetTypeEditorDlg2Ok", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PageInfo_PageDate() As String
            Get
                Return ResourceManager.GetString("PageInfo_PageDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PageInfo_PageNumber() As String
            Get
                Return ResourceManager.GetString("PageInfo_PageNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PageInfo_PageNumberOfTotal() As String
            Get
                Return ResourceManager.GetString("PageInfo_PageNumberOfTotal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PageInfo_PageTime() As String
            Get
                Return ResourceManager.GetString("PageInfo_PageTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PageInfo_PageUserName() As String
            Get
                Return ResourceManager.GetString("PageInfo_PageUserName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PaneButtonToolTipClose() As String
            Get
                Return ResourceManager.GetString("PaneButtonToolTipClose", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuCollapse() As String
            Get
                Return ResourceManager.GetString("PopupMenuCollapse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuCollapseAll() As String
            Get
                Return ResourceManager.GetString("PopupMenuCollapseAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuDesigner_NewMenu() As String
            Get
                Return ResourceManager.GetString("PopupMenuDesigner_NewMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuExpand() As String
            Get
                Return ResourceManager.GetString("PopupMenuExpand", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuExpandAll() As String
            Get
                Return ResourceManager.GetString("PopupMenuExpandAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuFieldOrder() As String
            Get
                Return ResourceManager.GetString("PopupMenuFieldOrder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuHideField() As String
            Get
                Return ResourceManager.GetString("PopupMenuHideField", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuHideFieldList() As String
            Get
                Return ResourceManager.GetString("PopupMenuHideFieldList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuMovetoBeginning() As String
            Get
                Return ResourceManager.GetString("PopupMenuMovetoBeginning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuMovetoEnd() As String
            Get
                Return ResourceManager.GetString("PopupMenuMovetoEnd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuMovetoLeft() As String
            Get
                Return ResourceManager.GetString("PopupMenuMovetoLeft", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuMovetoRight() As String
            Get
                Return ResourceManager.GetString("PopupMenuMovetoRight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuRefreshData() As String
            Get
                Return ResourceManager.GetString("PopupMenuRefreshData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PopupMenuShowFieldList() As String
            Get
                Return ResourceManager.GetString("PopupMenuShowFieldList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewForm_Caption() As String
            Get
                Return ResourceManager.GetString("PreviewForm_Caption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerCategoryDefault() As String
            Get
                Return ResourceManager.GetString("PrintDesignerCategoryDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerCategoryHeaders() As String
            Get
                Return ResourceManager.GetString("PrintDesignerCategoryHeaders", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerCategoryLines() As String
            Get
                Return ResourceManager.GetString("PrintDesignerCategoryLines", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerColumnHeaders() As String
            Get
                Return ResourceManager.GetString("PrintDesignerColumnHeaders", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerDataHeaders() As String
            Get
                Return ResourceManager.GetString("PrintDesignerDataHeaders", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerFilterHeaders() As String
            Get
                Return ResourceManager.GetString("PrintDesignerFilterHeaders", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerHorizontalLines() As String
            Get
                Return ResourceManager.GetString("PrintDesignerHorizontalLines", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerPageBehavior() As String
            Get
                Return ResourceManager.GetString("PrintDesignerPageBehavior", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerPageOptions() As String
            Get
                Return ResourceManager.GetString("PrintDesignerPageOptions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerRowHeaders() As String
            Get
                Return ResourceManager.GetString("PrintDesignerRowHeaders", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerUsePrintAppearance() As String
            Get
                Return ResourceManager.GetString("PrintDesignerUsePrintAppearance", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintDesignerVerticalLines() As String
            Get
                Return ResourceManager.GetString("PrintDesignerVerticalLines", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemo_NoRecurrenceInformation() As String
            Get
                Return ResourceManager.GetString("PrintMemo_NoRecurrenceInformation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemo_RecurrenceDaily() As String
            Get
                Return ResourceManager.GetString("PrintMemo_RecurrenceDaily", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemo_RecurrenceMonthly() As String
            Get
                Return ResourceManager.GetString("PrintMemo_RecurrenceMonthly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemo_RecurrenceWeekly() As String
            Get
                Return ResourceManager.GetString("PrintMemo_RecurrenceWeekly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemo_RecurrenceYearly() As String
            Get
                Return ResourceManager.GetString("PrintMemo_RecurrenceYearly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemoLabel_End() As String
            Get
                Return ResourceManager.GetString("PrintMemoLabel_End", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemoLabel_Location() As String
            Get
                Return ResourceManager.GetString("PrintMemoLabel_Location", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemoLabel_Recurrence() As String
            Get
                Return ResourceManager.GetString("PrintMemoLabel_Recurrence", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemoLabel_RecurrencePattern() As String
            Get
                Return ResourceManager.GetString("PrintMemoLabel_RecurrencePattern", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemoLabel_Start() As String
            Get
                Return ResourceManager.GetString("PrintMemoLabel_Start", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintMemoLabel_Subject() As String
            Get
                Return ResourceManager.GetString("PrintMemoLabel_Subject", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintNotesAreaHeader() As String
            Get
                Return ResourceManager.GetString("PrintNotesAreaHeader", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_DialogCaption() As String
            Get
                Return ResourceManager.GetString("PrintPreview_DialogCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_ClosePreview() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_ClosePreview", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Continuous() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Continuous", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Current_Page() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Current_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Dynamic_Zoom_Tool() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Dynamic_Zoom_Tool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Enlarge_Page_Thumbnails() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Enlarge_Page_Thumbnails", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Exit() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Exit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_File() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_File", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_First_Page() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_First_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Go_To() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Go_To", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Hand_Tool() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Hand_Tool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Last_Page() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Last_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Margin_Width() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Margin_Width", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Next_Page() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Next_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Next_View() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Next_View", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Page_Layout() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Page_Layout", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Page_Setup() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Page_Setup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Page_Width() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Page_Width", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Previous_Page() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Previous_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Previous_View() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Previous_View", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Print() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Print", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Reduce_Page_Thumbnails() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Reduce_Page_Thumbnails", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Show_Page_Numbers() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Show_Page_Numbers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Snapshot_Tool() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Snapshot_Tool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Thumbnails() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Thumbnails", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Tools() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Tools", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_View() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_View", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Whole_Page() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Whole_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Zoom() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Zoom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Zoom_In() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Zoom_In", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Zoom_In_Tool() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Zoom_In_Tool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Zoom_Out() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Zoom_Out", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_Tool_Zoom_Out_Tool() As String
            Get
                Return ResourceManager.GetString("PrintPreview_Tool_Zoom_Out_Tool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_ToolTip_ClosePreview() As String
            Get
                Return ResourceManager.GetString("PrintPreview_ToolTip_ClosePreview", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_ToolTip_Zoom() As String
            Get
                Return ResourceManager.GetString("PrintPreview_ToolTip_Zoom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_ZoomListItem_MarginWidth() As String
            Get
                Return ResourceManager.GetString("PrintPreview_ZoomListItem_MarginWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_ZoomListItem_PageWidth() As String
            Get
                Return ResourceManager.GetString("PrintPreview_ZoomListItem_PageWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PrintPreview_ZoomListItem_WholePage() As String
            Get
                Return ResourceManager.GetString("PrintPreview_ZoomListItem_WholePage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QatContextMenuTools_Cancel() As String
            Get
                Return ResourceManager.GetString("QatContextMenuTools_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QatContextMenuTools_OK() As String
            Get
                Return ResourceManager.GetString("QatContextMenuTools_OK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QuickCustomizeToolTipXP() As String
            Get
                Return ResourceManager.GetString("QuickCustomizeToolTipXP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Day() As String
            Get
                Return ResourceManager.GetString("Recurrence_Day", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_DayNumber() As String
            Get
                Return ResourceManager.GetString("Recurrence_DayNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_DayOfWeek2() As String
            Get
                Return ResourceManager.GetString("Recurrence_DayOfWeek2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_DayOfWeek3() As String
            Get
                Return ResourceManager.GetString("Recurrence_DayOfWeek3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_DayOfWeek4() As String
            Get
                Return ResourceManager.GetString("Recurrence_DayOfWeek4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_DayOfWeek5() As String
            Get
                Return ResourceManager.GetString("Recurrence_DayOfWeek5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_DayOfWeek6() As String
            Get
                Return ResourceManager.GetString("Recurrence_DayOfWeek6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_DayOfWeek7() As String
            Get
                Return ResourceManager.GetString("Recurrence_DayOfWeek7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Every_Day() As String
            Get
                Return ResourceManager.GetString("Recurrence_Every_Day", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Every_Quantifier() As String
            Get
                Return ResourceManager.GetString("Recurrence_Every_Quantifier", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Every_Weekday() As String
            Get
                Return ResourceManager.GetString("Recurrence_Every_Weekday", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Monthly_Calculated() As String
            Get
                Return ResourceManager.GetString("Recurrence_Monthly_Calculated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Time_At() As String
            Get
                Return ResourceManager.GetString("Recurrence_Time_At", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Time_From_To() As String
            Get
                Return ResourceManager.GetString("Recurrence_Time_From_To", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Weekly_One_Week_WithTime() As String
            Get
                Return ResourceManager.GetString("Recurrence_Weekly_One_Week_WithTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Recurrence_Yearly_Explicit_WithTime() As String
            Get
                Return ResourceManager.GetString("Recurrence_Yearly_Explicit_WithTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResetToolbar() As String
            Get
                Return ResourceManager.GetString("ResetToolbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResolveDockWithinContainer_OK() As String
            Get
                Return ResourceManager.GetString("ResolveDockWithinContainer_OK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowArea() As String
            Get
                Return ResourceManager.GetString("RowArea", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDialogBlanksItem() As String
            Get
                Return ResourceManager.GetString("RowFilterDialogBlanksItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDialogDBNullItem() As String
            Get
                Return ResourceManager.GetString("RowFilterDialogDBNullItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDialogEmptyTextItem() As String
            Get
                Return ResourceManager.GetString("RowFilterDialogEmptyTextItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDialogNonBlanksItem() As String
            Get
                Return ResourceManager.GetString("RowFilterDialogNonBlanksItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDialogOperandHeaderCaption() As String
            Get
                Return ResourceManager.GetString("RowFilterDialogOperandHeaderCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDialogOperatorHeaderCaption() As String
            Get
                Return ResourceManager.GetString("RowFilterDialogOperatorHeaderCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDialogTitlePrefix() As String
            Get
                Return ResourceManager.GetString("RowFilterDialogTitlePrefix", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_Contains() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_Contains", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_DoesNotContain() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_DoesNotContain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_DoesNotEndWith() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_DoesNotEndWith", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_DoesNotMatch() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_DoesNotMatch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_DoesNotStartWith() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_DoesNotStartWith", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_EndsWith() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_EndsWith", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_Match() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_Match", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_NotEquals() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_NotEquals", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_NotLike() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_NotLike", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDown_Operator_StartsWith() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDown_Operator_StartsWith", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownBlanksItem() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownBlanksItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownCustomItem() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownCustomItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownEquals() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownEquals", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownGreaterThan() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownGreaterThan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownGreaterThanOrEqualTo() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownGreaterThanOrEqualTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownLessThan() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownLessThan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownLessThanOrEqualTo() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownLessThanOrEqualTo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownLike() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownLike", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownMatch() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownMatch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownNonBlanksItem() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownNonBlanksItem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowFilterDropDownNotEquals() As String
            Get
                Return ResourceManager.GetString("RowFilterDropDownNotEquals", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RowHeadersCustomization() As String
            Get
                Return ResourceManager.GetString("RowHeadersCustomization", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SaveDlg_Title() As String
            Get
                Return ResourceManager.GetString("SaveDlg_Title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SB_CurrentPageNo() As String
            Get
                Return ResourceManager.GetString("SB_CurrentPageNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SB_PageInfo() As String
            Get
                Return ResourceManager.GetString("SB_PageInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SB_PageNone() As String
            Get
                Return ResourceManager.GetString("SB_PageNone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SB_TotalPageNo() As String
            Get
                Return ResourceManager.GetString("SB_TotalPageNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SB_ZoomFactor() As String
            Get
                Return ResourceManager.GetString("SB_ZoomFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ScrollingInfo_Page() As String
            Get
                Return ResourceManager.GetString("ScrollingInfo_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelectField_MustSelectFieldToPreview() As String
            Get
                Return ResourceManager.GetString("SelectField_MustSelectFieldToPreview", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetAlignment_Apply() As String
            Get
                Return ResourceManager.GetString("SetAlignment_Apply", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StatusBar_DynamicZoom_Instructions() As String
            Get
                Return ResourceManager.GetString("StatusBar_DynamicZoom_Instructions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StatusBar_Hand_Instructions() As String
            Get
                Return ResourceManager.GetString("StatusBar_Hand_Instructions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StatusBar_Page_X_OF_X() As String
            Get
                Return ResourceManager.GetString("StatusBar_Page_X_OF_X", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StatusBar_SnapShot_Instructions() As String
            Get
                Return ResourceManager.GetString("StatusBar_SnapShot_Instructions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StatusBar_ZoomIn_Instructions() As String
            Get
                Return ResourceManager.GetString("StatusBar_ZoomIn_Instructions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StatusBar_ZoomOut_Instructions() As String
            Get
                Return ResourceManager.GetString("StatusBar_ZoomOut_Instructions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialog_Button_Cancel() As String
            Get
                Return ResourceManager.GetString("SummaryDialog_Button_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialog_Button_OK() As String
            Get
                Return ResourceManager.GetString("SummaryDialog_Button_OK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialogAverage() As String
            Get
                Return ResourceManager.GetString("SummaryDialogAverage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialogCount() As String
            Get
                Return ResourceManager.GetString("SummaryDialogCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialogMaximum() As String
            Get
                Return ResourceManager.GetString("SummaryDialogMaximum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialogMinimum() As String
            Get
                Return ResourceManager.GetString("SummaryDialogMinimum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialogNone() As String
            Get
                Return ResourceManager.GetString("SummaryDialogNone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryDialogSum() As String
            Get
                Return ResourceManager.GetString("SummaryDialogSum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryFooterCaption_ChildBandNonGroupByRows() As String
            Get
                Return ResourceManager.GetString("SummaryFooterCaption_ChildBandNonGroupByRows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryFooterCaption_GroupByChildRows() As String
            Get
                Return ResourceManager.GetString("SummaryFooterCaption_GroupByChildRows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryFooterCaption_RootRows() As String
            Get
                Return ResourceManager.GetString("SummaryFooterCaption_RootRows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryTypeAverage() As String
            Get
                Return ResourceManager.GetString("SummaryTypeAverage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryTypeCount() As String
            Get
                Return ResourceManager.GetString("SummaryTypeCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryTypeCustom() As String
            Get
                Return ResourceManager.GetString("SummaryTypeCustom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryTypeMaximum() As String
            Get
                Return ResourceManager.GetString("SummaryTypeMaximum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryTypeMinimum() As String
            Get
                Return ResourceManager.GetString("SummaryTypeMinimum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryTypeSum() As String
            Get
                Return ResourceManager.GetString("SummaryTypeSum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SummaryValueInvalidDisplayFormat() As String
            Get
                Return ResourceManager.GetString("SummaryValueInvalidDisplayFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property System_GrandTotal() As String
            Get
                Return ResourceManager.GetString("System_GrandTotal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property System_Menu_CloseAllWindows() As String
            Get
                Return ResourceManager.GetString("System_Menu_CloseAllWindows", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Close() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Close", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Customize() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Customize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_EditPageHF() As String
            Get
                Return ResourceManager.GetString("TB_TTip_EditPageHF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Export() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Export", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_FirstPage() As String
            Get
                Return ResourceManager.GetString("TB_TTip_FirstPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_HandTool() As String
            Get
                Return ResourceManager.GetString("TB_TTip_HandTool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_LastPage() As String
            Get
                Return ResourceManager.GetString("TB_TTip_LastPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Magnifier() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Magnifier", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Map() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Map", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_MultiplePages() As String
            Get
                Return ResourceManager.GetString("TB_TTip_MultiplePages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_NextPage() As String
            Get
                Return ResourceManager.GetString("TB_TTip_NextPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_PageSetup() As String
            Get
                Return ResourceManager.GetString("TB_TTip_PageSetup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_PreviousPage() As String
            Get
                Return ResourceManager.GetString("TB_TTip_PreviousPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Print() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Print", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_PrintDirect() As String
            Get
                Return ResourceManager.GetString("TB_TTip_PrintDirect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Search() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Search", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Send() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Send", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Watermark() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Watermark", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_Zoom() As String
            Get
                Return ResourceManager.GetString("TB_TTip_Zoom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_ZoomIn() As String
            Get
                Return ResourceManager.GetString("TB_TTip_ZoomIn", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TB_TTip_ZoomOut() As String
            Get
                Return ResourceManager.GetString("TB_TTip_ZoomOut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolbarCloseButtonToolTip() As String
            Get
                Return ResourceManager.GetString("ToolbarCloseButtonToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ToolsEditorControl_Remove() As String
            Get
                Return ResourceManager.GetString("ToolsEditorControl_Remove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UltraPrintPreviewDialogActionList_P_Document_DisplayName() As String
            Get
                Return ResourceManager.GetString("UltraPrintPreviewDialogActionList_P_Document_DisplayName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_Direction_Horizontal() As String
            Get
                Return ResourceManager.GetString("WMForm_Direction_Horizontal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_Direction_Vertical() As String
            Get
                Return ResourceManager.GetString("WMForm_Direction_Vertical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_HorzAlign_Center() As String
            Get
                Return ResourceManager.GetString("WMForm_HorzAlign_Center", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_HorzAlign_Left() As String
            Get
                Return ResourceManager.GetString("WMForm_HorzAlign_Left", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_HorzAlign_Right() As String
            Get
                Return ResourceManager.GetString("WMForm_HorzAlign_Right", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_ImageClip() As String
            Get
                Return ResourceManager.GetString("WMForm_ImageClip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_ImageStretch() As String
            Get
                Return ResourceManager.GetString("WMForm_ImageStretch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_ImageZoom() As String
            Get
                Return ResourceManager.GetString("WMForm_ImageZoom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_PageRangeRgrItem_All() As String
            Get
                Return ResourceManager.GetString("WMForm_PageRangeRgrItem_All", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_PageRangeRgrItem_Pages() As String
            Get
                Return ResourceManager.GetString("WMForm_PageRangeRgrItem_Pages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_PictureDlg_Title() As String
            Get
                Return ResourceManager.GetString("WMForm_PictureDlg_Title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_VertAlign_Bottom() As String
            Get
                Return ResourceManager.GetString("WMForm_VertAlign_Bottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_VertAlign_Middle() As String
            Get
                Return ResourceManager.GetString("WMForm_VertAlign_Middle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WMForm_VertAlign_Top() As String
            Get
                Return ResourceManager.GetString("WMForm_VertAlign_Top", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
