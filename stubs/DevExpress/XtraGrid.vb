' Stand-in for the DevExpress localization types, which no registry here serves. It holds only
' what this library's localizers and their callers use: no controls, and as default text only
' the id's name.
Namespace DevExpress.XtraGrid.Localization

    Public Enum GridStringId
        PopupFilterAll = 5
        PopupFilterCustom = 6
        PopupFilterBlanks = 7
        PopupFilterNonBlanks = 8
        CustomFilterDialogFormCaption = 9
        CustomFilterDialogCaption = 10
        CustomFilterDialogRadioAnd = 11
        CustomFilterDialogRadioOr = 12
        CustomFilterDialogOkButton = 13
        CustomFilterDialogClearFilter = 14
        CustomFilterDialog2FieldCheck = 15
        CustomFilterDialogCancelButton = 16
        CustomFilterDialogConditionEQU = 17
        CustomFilterDialogConditionNEQ = 18
        CustomFilterDialogConditionGT = 19
        CustomFilterDialogConditionGTE = 20
        CustomFilterDialogConditionLT = 21
        CustomFilterDialogConditionLTE = 22
        CustomFilterDialogConditionBlanks = 23
        CustomFilterDialogConditionNonBlanks = 24
        CustomFilterDialogConditionLike = 25
        CustomFilterDialogConditionNotLike = 26
        MenuColumnSortAscending = 39
        MenuColumnSortDescending = 40
        MenuColumnGroup = 41
        MenuColumnUnGroup = 42
        MenuColumnColumnCustomization = 43
        MenuColumnBestFit = 44
        MenuColumnFilter = 45
        MenuColumnClearFilter = 46
        MenuColumnBestFitAllColumns = 47
        MenuGroupPanelFullExpand = 48
        MenuGroupPanelFullCollapse = 49
        MenuGroupPanelClearGrouping = 50
        MenuColumnGroupBox = 55
        GridGroupPanelText = 60
    End Enum

    ''' <summary>
    ''' An application installs its localizer in Active; a control reads every caption through it.
    ''' </summary>
    Public MustInherit Class GridLocalizer

        Public Shared Property Active As GridLocalizer

        Public MustOverride ReadOnly Property Language() As String

        ''' <summary>
        ''' The default text for an id that a localizer leaves to its base class. The stand-in has
        ''' none of the real wording, so it answers with the id's name.
        ''' </summary>
        Public Overridable Function GetLocalizedString(ByVal id As GridStringId) As String
            Return id.ToString()
        End Function

    End Class

End Namespace
