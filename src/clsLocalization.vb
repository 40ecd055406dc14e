' Replaces the default texts of Infragistics message box buttons and of the grid's filter,
' summary, group-by and error UI with strings from the project's resources. Localization is the
' only public entry point; it runs the message box step first and the grid step second. Each step
' hands resource-name keys and replacement strings to a shared library customizer. The
' replacements are held by those customizers rather than by any one control, so calling
' Localization once before the affected dialogs and grids appear covers later instances, including
' the dialogs VNMessageBox shows.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraMessageBox

Public Class clsLocalization
    ''' <summary>
    ''' The order of the two steps does not matter, since they write to separate customizers;
    ''' calling this again simply sets the same strings again.
    ''' </summary>
    Public Sub Localization()
        Call CustomizeInfraMsgBoxButton()
        Call CustomizeInfraGrid()

    End Sub

    Private Sub CustomizeInfraMsgBoxButton()
        ' The Infragistics.Win customizer supplies the button captions that UltraMessageBox draws.
        ' These keys cover the OK, Yes, No and Cancel buttons in VNMessageBox's fixed button sets,
        ' plus Help; any other button kind keeps the library's text.
        With Infragistics.Win.Resources.Customizer
            .SetCustomizedString("MessageBoxButtonHelp", My.Resources.DRAMEVIALocalization_Button_Help)
            .SetCustomizedString("MessageBoxButtonOK", My.Resources.DRAMEVIALocalization_Button_Ok)
            .SetCustomizedString("MessageBoxButtonCancel", My.Resources.DRAMEVIALocalization_Button_Cancel)
            .SetCustomizedString("MessageBoxButtonYes", My.Resources.DRAMEVIALocalization_Button_Yes)
            .SetCustomizedString("MessageBoxButtonNo", My.Resources.DRAMEVIALocalization_Button_No)
        End With
    End Sub

    Private Sub CustomizeInfraGrid()
        ' Grid texts are looked up through the UltraWinGrid assembly's own customizer, which is
        ' why these keys go here rather than to the one used for the message box buttons.
        With Infragistics.Win.UltraWinGrid.Resources.Customizer
            ' Entries for blank and non-blank values and the custom-filter choice in the column
            ' filter drop-down and dialog.
            .SetCustomizedString("RowFilterDialogBlanksItem", My.Resources.RowFilterDialogBlanksItem)
            .SetCustomizedString("RowFilterDialogNonBlanksItem", My.Resources.RowFilterDialogNonBlanksItem)
            .SetCustomizedString("RowFilterDropDownNonBlanksItem", My.Resources.RowFilterDropDownNonBlanksItem)
            .SetCustomizedString("RowFilterDropDownBlanksItem", My.Resources.RowFilterDropDownBlanksItem)
            .SetCustomizedString("RowFilterDropDownCustomItem", My.Resources.RowFilterDropDownCustomItem)
            .SetCustomizedString("FilterClearButtonToolTip_FilterCell", My.Resources.FilterClearButtonToolTip_FilterCell)
            ' Caption, condition buttons, And/Or choice and column headers of the custom row
            ' filter dialog.
            .SetCustomizedString("RowFilterDialogTitlePrefix", My.Resources.RowFilterDialogTitlePrefix)
            .SetCustomizedString("FilterDialogAddConditionButtonText", My.Resources.FilterDialogAddConditionButtonText)
            .SetCustomizedString("FilterDialogAndRadioText", My.Resources.FilterDialogAndRadioText)
            .SetCustomizedString("FilterDialogOrRadioText", My.Resources.FilterDialogOrRadioText)
            .SetCustomizedString("RowFilterDialogOperatorHeaderCaption", My.Resources.RowFilterDialogOperatorHeaderCaption)
            .SetCustomizedString("RowFilterDialogOperandHeaderCaption", My.Resources.RowFilterDialogOperandHeaderCaption)
            .SetCustomizedString("RowFilterDialogDBNullItem", My.Resources.RowFilterDialogDBNullItem)
            .SetCustomizedString("FilterDialogDeleteButtonText", My.Resources.FilterDialogDeleteButtonText)
            .SetCustomizedString("FilterDialogOkButtonText", My.Resources.FilterDialogOkButtonText)
            .SetCustomizedString("FilterDialogCancelButtonText", My.Resources.FilterDialogCancelButtonText)
            ' Operator names listed in the filter drop-down. Each key is paired with the resource
            ' of the same name, so adding an operator means adding a matching resource string
            ' first.
            .SetCustomizedString("RowFilterDropDownEquals", My.Resources.RowFilterDropDownEquals)
            .SetCustomizedString("RowFilterDropDownGreaterThan", My.Resources.RowFilterDropDownGreaterThan)
            .SetCustomizedString("RowFilterDropDownGreaterThanOrEqualTo", My.Resources.RowFilterDropDownGreaterThanOrEqualTo)
            .SetCustomizedString("RowFilterDropDownLessThan", My.Resources.RowFilterDropDownLessThan)
            .SetCustomizedString("RowFilterDropDownLessThanOrEqualTo", My.Resources.RowFilterDropDownLessThanOrEqualTo)
            .SetCustomizedString("RowFilterDropDownLessThanOrEqualTo", My.Resources.RowFilterDropDownLessThanOrEqualTo)
            .SetCustomizedString("RowFilterDropDownLike", My.Resources.RowFilterDropDownLike)
            .SetCustomizedString("RowFilterDropDownMatch", My.Resources.RowFilterDropDownMatch)
            .SetCustomizedString("RowFilterDropDownNotEquals", My.Resources.RowFilterDropDownNotEquals)
            ' Operator texts under the RowFilterDropDown_Operator_ prefix, a second set of keys
            ' apart from the ones above.
            .SetCustomizedString("RowFilterDropDown_Operator_StartsWith", My.Resources.RowFilterDropDown_Operator_StartsWith)
            .SetCustomizedString("RowFilterDropDown_Operator_NotLike", My.Resources.RowFilterDropDown_Operator_NotLike)
            .SetCustomizedString("RowFilterDropDown_Operator_NotEquals", My.Resources.RowFilterDropDown_Operator_NotEquals)
            .SetCustomizedString("RowFilterDropDown_Operator_Match", My.Resources.RowFilterDropDown_Operator_Match)
            .SetCustomizedString("RowFilterDropDown_Operator_EndsWith", My.Resources.RowFilterDropDown_Operator_EndsWith)
            .SetCustomizedString("RowFilterDropDown_Operator_DoesNotStartWith", My.Resources.RowFilterDropDown_Operator_DoesNotStartWith)
            .SetCustomizedString("RowFilterDropDown_Operator_DoesNotMatch", My.Resources.RowFilterDropDown_Operator_DoesNotMatch)
            .SetCustomizedString("RowFilterDropDown_Operator_DoesNotEndWith", My.Resources.RowFilterDropDown_Operator_DoesNotEndWith)
            .SetCustomizedString("RowFilterDropDown_Operator_DoesNotContain", My.Resources.RowFilterDropDown_Operator_DoesNotContain)
            .SetCustomizedString("RowFilterDropDown_Operator_Contains", My.Resources.RowFilterDropDown_Operator_Contains)
            .SetCustomizedString("RowFilterDialogEmptyTextItem", My.Resources.RowFilterDialogEmptyTextItem)
            .SetCustomizedString("FilterClearButtonToolTip_RowSelector", My.Resources.FilterClearButtonToolTip_RowSelector)
            ' Prompt shown in the empty group-by box above the grid.
            .SetCustomizedString("GroupByBoxDefaultPrompt", My.Resources.GroupByBoxDefaultPrompt)
            .SetCustomizedString("LDR_Layout_mask", My.Resources.LDR_Layout_mask)
            ' Summary type names, plus the summary-selection dialog's buttons and its options for
            ' average, count, maximum, minimum, sum or none.
            .SetCustomizedString("SummaryTypeAverage", My.Resources.SummaryTypeAverage)
            .SetCustomizedString("SummaryTypeCount", My.Resources.SummaryTypeCount)
            .SetCustomizedString("SummaryTypeMaximum", My.Resources.SummaryTypeMaximum)
            .SetCustomizedString("SummaryTypeMinimum", My.Resources.SummaryTypeMinimum)
            .SetCustomizedString("SummaryTypeSum", My.Resources.SummaryTypeSum)
            .SetCustomizedString("SummaryDialog_Button_OK", My.Resources.SummaryDialog_Button_OK)
            .SetCustomizedString("SummaryDialog_Button_Cancel", My.Resources.SummaryDialog_Button_Cancel)
            .SetCustomizedString("LDR_SelectSummaries", My.Resources.LDR_SelectSummaries)
            .SetCustomizedString("SummaryDialogAverage", My.Resources.SummaryDialogAverage)
            .SetCustomizedString("SummaryDialogCount", My.Resources.SummaryDialogCount)
            .SetCustomizedString("SummaryDialogMaximum", My.Resources.SummaryDialogMaximum)
            .SetCustomizedString("SummaryDialogMinimum", My.Resources.SummaryDialogMinimum)
            .SetCustomizedString("SummaryDialogNone", My.Resources.SummaryDialogNone)
            .SetCustomizedString("SummaryDialogSum", My.Resources.SummaryDialogSum)
            ' Title and prompt of the confirmation the grid shows before deleting a single row.
            .SetCustomizedString("DeleteSingleRowMessageTitle", My.Resources.DeleteSingleRowMessageTitle)
            .SetCustomizedString("DeleteSingleRowPrompt", My.Resources.DeleteSingleRowPrompt)
            ' Messages shown when a cell value cannot be written or an editor rejects the typed
            ' value.
            .SetCustomizedString("DataErrorCellUpdateUnableToUpdateValue", My.Resources.DataErrorCellUpdateUnableToUpdateValue)
            .SetCustomizedString("ErrMSgEditorValNotValid", My.Resources.ErrMSgEditorValNotValid)
            ' Data error dialogs are titled with the product name instead of a resource string,
            ' matching the caption VNMessageBox puts on its own dialogs.
            .SetCustomizedString("DataErrorMessageTitle", My.Application.Info.ProductName)
            .SetCustomizedString("FilterDialogOkButtonNoFiltersText", My.Resources.FilterDialogOkButtonNoFiltersText)
            ' Caption over summary rows in child bands that are not group-by rows.
            .SetCustomizedString("SummaryFooterCaption_ChildBandNonGroupByRows", My.Resources.SummaryFooterCaption_ChildBandNonGroupByRows)
        End With
    End Sub

End Class
