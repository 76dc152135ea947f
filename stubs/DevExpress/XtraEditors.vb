' Stand-in for the DevExpress localization types, which no registry here serves. It holds only
' what this library's localizers and their callers use: no controls, and as default text only
' the id's name.
Namespace DevExpress.XtraEditors.Controls

    Public Enum StringId
        CalcButtonBack
        CalcButtonC
        CalcButtonCE
        CalcButtonMC
        CalcButtonMR
        CalcButtonMS
        CalcButtonMx
        CalcButtonSqrt
        CalcError
        Cancel
        CaptionError
        CheckChecked
        CheckIndeterminate
        CheckUnchecked
        ColorTabCustom
        ColorTabSystem
        ColorTabWeb
        DataEmpty
        DateEditClear
        DateEditToday
        ImagePopupEmpty
        ImagePopupPicture
        InvalidValueText
        LookUpColumnDefaultName
        LookUpEditValueIsNull
        LookUpInvalidEditValueType
        MaskBoxValidateError
        NavigatorAppendButtonHint
        NavigatorCancelEditButtonHint
        NavigatorEditButtonHint
        NavigatorEndEditButtonHint
        NavigatorFirstButtonHint
        NavigatorLastButtonHint
        NavigatorNextButtonHint
        NavigatorNextPageButtonHint
        NavigatorPreviousButtonHint
        NavigatorPreviousPageButtonHint
        NavigatorRemoveButtonHint
        NavigatorTextStringFormat
        None
        NotValidArrayLength
        OK
        PictureEditMenuCopy
        PictureEditMenuCut
        PictureEditMenuDelete
        PictureEditMenuLoad
        PictureEditMenuPaste
        PictureEditMenuSave
        PictureEditOpenFileError
        PictureEditOpenFileErrorCaption
        PictureEditOpenFileFilter
        PictureEditOpenFileTitle
        PictureEditSaveFileFilter
        PictureEditSaveFileTitle
        TabHeaderButtonClose
        TabHeaderButtonNext
        TabHeaderButtonPrev
        TextEditMenuCopy
        TextEditMenuCut
        TextEditMenuDelete
        TextEditMenuPaste
        TextEditMenuSelectAll
        TextEditMenuUndo
        UnknownPictureFormat
        XtraMessageBoxAbortButtonText
        XtraMessageBoxCancelButtonText
        XtraMessageBoxIgnoreButtonText
        XtraMessageBoxNoButtonText
        XtraMessageBoxOkButtonText
        XtraMessageBoxRetryButtonText
        XtraMessageBoxYesButtonText
    End Enum

    ''' <summary>
    ''' An application installs its localizer in Active; a control reads every caption through it.
    ''' </summary>
    Public MustInherit Class Localizer

        Public Shared Property Active As Localizer

        Public MustOverride ReadOnly Property Language() As String

        ''' <summary>
        ''' The default text for an id that a localizer leaves to its base class. The stand-in has
        ''' none of the real wording, so it answers with the id's name.
        ''' </summary>
        Public Overridable Function GetLocalizedString(ByVal id As StringId) As String
            Return id.ToString()
        End Function

    End Class

End Namespace
