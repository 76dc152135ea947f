Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
''' <summary>
''' Supplies Persian text for editor controls by overriding the editors Localizer. Every string
''' comes from the project's resources, so the language shown follows My.Resources.Culture, which
''' FarsiGridLocalizer.Culture also sets.
''' </summary>
Public Class FarsiEditorsLocalizer
    Inherits DevExpress.XtraEditors.Controls.Localizer

    ''' <summary>
    ''' Each StringId maps to the resource property with the same name plus a "StringId_" prefix.
    ''' Adding an id needs both a Case here and the matching resource entry, since a reference to a
    ''' missing My.Resources property does not compile.
    ''' </summary>
    Public Overrides Function GetLocalizedString(ByVal id As DevExpress.XtraEditors.Controls.StringId) As String


        ' Cases are matched by enum member, not by number, so reordering them here leaves the
        ' mapping intact.
        Select Case id

            Case StringId.CalcButtonBack
                ' Select Case in Visual Basic runs only the first Case that matches and never
                ' falls through. A call with StringId.CalcButtonBack therefore returns here and
                ' tests no later clause.
                Return My.Resources.StringId_CalcButtonBack

            Case StringId.CalcButtonC
                Return My.Resources.StringId_CalcButtonC

            Case StringId.CalcButtonCE
                Return My.Resources.StringId_CalcButtonCE

            Case StringId.CalcButtonMC
                ' Each calculator button id has its own resource entry. Changing the text for one
                ' button leaves the others as they are, because no entry is built from another.
                Return My.Resources.StringId_CalcButtonMC

            Case StringId.CalcButtonMR
                Return My.Resources.StringId_CalcButtonMR

            Case StringId.CalcButtonMS
                Return My.Resources.StringId_CalcButtonMS

            Case StringId.CalcButtonMx
                ' A resource property named here must exist in the project's resources with this
                ' exact name. Otherwise the reference fails to compile, which catches a rename on
                ' either side.
                Return My.Resources.StringId_CalcButtonMx

            Case StringId.CalcButtonSqrt
                Return My.Resources.StringId_CalcButtonSqrt

            Case StringId.CalcError
                ' Each generated My.Resources property reads its value through the project's
                ' ResourceManager, using My.Resources.Culture. If that culture has no entry, the
                ' neutral resource value comes back instead.
                Return My.Resources.StringId_CalcError

            Case StringId.Cancel
                Return My.Resources.StringId_Cancel

            Case StringId.CaptionError
                ' Visual Basic permits overlapping Case values, so a second Case for an id already
                ' listed would compile but never run. Only the first matching clause ever returns.
                Return My.Resources.StringId_CaptionError

            Case StringId.CheckChecked
                Return My.Resources.StringId_CheckChecked

            Case StringId.CheckIndeterminate
                ' The checked, unchecked and indeterminate states each have a separate id and
                ' entry. Each of the three states shows its own stored text, with nothing shared
                ' between them.
                Return My.Resources.StringId_CheckIndeterminate

            Case StringId.CheckUnchecked
                Return My.Resources.StringId_CheckUnchecked

            Case StringId.ColorTabCustom
                Return My.Resources.StringId_ColorTabCustom

            Case StringId.ColorTabSystem
                Return My.Resources.StringId_ColorTabSystem

            Case StringId.ColorTabWeb
                Return My.Resources.StringId_ColorTabWeb

            Case StringId.DataEmpty
                ' As in every listed Case, the resource value is returned exactly as stored. The
                ' method does no trimming, formatting or culture-specific work of its own.
                Return My.Resources.StringId_DataEmpty

            Case StringId.DateEditClear
                Return My.Resources.StringId_DateEditClear

            Case StringId.DateEditToday
                ' For example, suppose My.Resources.Culture is set to a culture whose resources
                ' hold StringId_DateEditToday. A call with StringId.DateEditToday matches this
                ' Case and returns that culture's text. If that culture lacks the entry, the
                ' neutral text is returned.
                Return My.Resources.StringId_DateEditToday

            Case StringId.ImagePopupEmpty
                Return My.Resources.StringId_ImagePopupEmpty

            Case StringId.ImagePopupPicture
                Return My.Resources.StringId_ImagePopupPicture

            Case StringId.InvalidValueText
                ' The same rule applies to message texts: whatever the resource entry holds
                ' reaches the editor unchanged, because this method adds nothing to it.
                Return My.Resources.StringId_InvalidValueText

            Case StringId.LookUpColumnDefaultName
                Return My.Resources.StringId_LookUpColumnDefaultName

            Case StringId.LookUpEditValueIsNull
                Return My.Resources.StringId_LookUpEditValueIsNull

            Case StringId.LookUpInvalidEditValueType
                ' The lookup-editor messages come from resource entries like every other listed
                ' id. They follow My.Resources.Culture, not the base class's default texts.
                Return My.Resources.StringId_LookUpInvalidEditValueType

            Case StringId.MaskBoxValidateError
                Return My.Resources.StringId_MaskBoxValidateError

            Case StringId.NavigatorAppendButtonHint
                ' Each navigator hint id maps to its own entry, one to one. A hint for one button
                ' can be changed without affecting any other button's hint.
                Return My.Resources.StringId_NavigatorAppendButtonHint

            Case StringId.NavigatorCancelEditButtonHint
                Return My.Resources.StringId_NavigatorCancelEditButtonHint

            Case StringId.NavigatorEditButtonHint
                Return My.Resources.StringId_NavigatorEditButtonHint

            Case StringId.NavigatorEndEditButtonHint
                Return My.Resources.StringId_NavigatorEndEditButtonHint

            Case StringId.NavigatorFirstButtonHint
                Return My.Resources.StringId_NavigatorFirstButtonHint

            Case StringId.NavigatorLastButtonHint
                Return My.Resources.StringId_NavigatorLastButtonHint

            Case StringId.NavigatorNextButtonHint
                Return My.Resources.StringId_NavigatorNextButtonHint

            Case StringId.NavigatorNextPageButtonHint
                Return My.Resources.StringId_NavigatorNextPageButtonHint

            Case StringId.NavigatorPreviousButtonHint
                Return My.Resources.StringId_NavigatorPreviousButtonHint

            Case StringId.NavigatorPreviousPageButtonHint
                Return My.Resources.StringId_NavigatorPreviousPageButtonHint

            Case StringId.NavigatorRemoveButtonHint
                Return My.Resources.StringId_NavigatorRemoveButtonHint

            Case StringId.NavigatorTextStringFormat
                ' This text is returned unchanged, so any format placeholders in the resource
                ' entry reach the caller as written. Nothing here checks that they match what the
                ' caller supplies.
                Return My.Resources.StringId_NavigatorTextStringFormat

            ' The None id also gets a resource string instead of falling through to the empty
            ' default below.
            Case StringId.None
                Return My.Resources.StringId_None

            Case StringId.NotValidArrayLength
                ' Lookup for this id works like the others: the id selects the clause, and the
                ' clause selects the resource property. No other input changes the result.
                Return My.Resources.StringId_NotValidArrayLength

            Case StringId.OK
                Return My.Resources.StringId_OK

            Case StringId.PictureEditMenuCopy
                Return My.Resources.StringId_PictureEditMenuCopy

            Case StringId.PictureEditMenuCut
                Return My.Resources.StringId_PictureEditMenuCut

            Case StringId.PictureEditMenuDelete
                Return My.Resources.StringId_PictureEditMenuDelete

            Case StringId.PictureEditMenuLoad
                Return My.Resources.StringId_PictureEditMenuLoad

            Case StringId.PictureEditMenuPaste
                ' The six picture-edit menu ids (Copy, Cut, Delete, Load, Paste, Save) are
                ' separate from the text-edit menu ids below. Words such as Copy are therefore
                ' stored in two resource entries.
                Return My.Resources.StringId_PictureEditMenuPaste

            Case StringId.PictureEditMenuSave
                Return My.Resources.StringId_PictureEditMenuSave

            Case StringId.PictureEditOpenFileError
                Return My.Resources.StringId_PictureEditOpenFileError

            Case StringId.PictureEditOpenFileErrorCaption
                Return My.Resources.StringId_PictureEditOpenFileErrorCaption

            Case StringId.PictureEditOpenFileFilter
                ' The open and save dialogs have separate filter and title ids, and each id has
                ' its own entry. Editing the open dialog's filter leaves the save dialog's filter
                ' as it was.
                Return My.Resources.StringId_PictureEditOpenFileFilter

            Case StringId.PictureEditOpenFileTitle
                Return My.Resources.StringId_PictureEditOpenFileTitle

            Case StringId.PictureEditSaveFileFilter
                Return My.Resources.StringId_PictureEditSaveFileFilter

            Case StringId.PictureEditSaveFileTitle
                Return My.Resources.StringId_PictureEditSaveFileTitle

            Case StringId.TabHeaderButtonClose
                ' Like the other tab header ids, this one maps to the resource property whose name
                ' is the id with the StringId_ prefix.
                Return My.Resources.StringId_TabHeaderButtonClose

            Case StringId.TabHeaderButtonNext
                Return My.Resources.StringId_TabHeaderButtonNext

            Case StringId.TabHeaderButtonPrev
                Return My.Resources.StringId_TabHeaderButtonPrev

            Case StringId.TextEditMenuCopy
                Return My.Resources.StringId_TextEditMenuCopy

            Case StringId.TextEditMenuCut
                Return My.Resources.StringId_TextEditMenuCut

            Case StringId.TextEditMenuDelete
                Return My.Resources.StringId_TextEditMenuDelete

            Case StringId.TextEditMenuPaste
                ' The text-edit menu ids Copy, Cut, Delete, Paste, SelectAll and Undo each return
                ' their own entry. They do not reuse the picture-edit menu entries above.
                Return My.Resources.StringId_TextEditMenuPaste

            Case StringId.TextEditMenuSelectAll
                Return My.Resources.StringId_TextEditMenuSelectAll

            Case StringId.TextEditMenuUndo
                Return My.Resources.StringId_TextEditMenuUndo

            Case StringId.UnknownPictureFormat
                Return My.Resources.StringId_UnknownPictureFormat

            ' The message box button texts are separate ids from the OK and Cancel ids above, so
            ' each needs its own resource entry.
            Case StringId.XtraMessageBoxAbortButtonText
                Return My.Resources.StringId_XtraMessageBoxAbortButtonText

            Case StringId.XtraMessageBoxCancelButtonText
                Return My.Resources.StringId_XtraMessageBoxCancelButtonText

            Case StringId.XtraMessageBoxIgnoreButtonText
                Return My.Resources.StringId_XtraMessageBoxIgnoreButtonText

            Case StringId.XtraMessageBoxNoButtonText
                Return My.Resources.StringId_XtraMessageBoxNoButtonText

            Case StringId.XtraMessageBoxOkButtonText
                ' This message box id returns its own entry, independent of StringId.OK. A change
                ' to the plain OK text does not alter this button.
                Return My.Resources.StringId_XtraMessageBoxOkButtonText

            Case StringId.XtraMessageBoxRetryButtonText
                Return My.Resources.StringId_XtraMessageBoxRetryButtonText

            Case StringId.XtraMessageBoxYesButtonText
                ' This is the last listed id. Any StringId member not named in the clauses above
                ' goes on to Case Else.
                Return My.Resources.StringId_XtraMessageBoxYesButtonText

            ' Any id not listed gets the base class's text.
            Case Else
                ' Ids that reach this clause never touch My.Resources. Their text depends only on
                ' the base Localizer, whatever My.Resources.Culture is set to.
                Return MyBase.GetLocalizedString(id)
        End Select
    End Function

    ''' <summary>
    ''' Names this localizer's language. It always returns "Farsi", whatever My.Resources.Culture is
    ''' set to.
    ''' </summary>
    Public Overrides ReadOnly Property Language() As String
        Get
            ' Assigning to the property name sets the getter's return value in Visual Basic.
            Language = "Farsi"
        End Get
    End Property
End Class
