Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("XtraFarsiLocalizer.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property GridStringId_CardViewNewCard() As String
            Get
                Return ResourceManager.GetString("GridStringId.CardViewNewCard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CardViewQuickCustomizationButton() As String
            Get
                Return ResourceManager.GetString("GridStringId.CardViewQuickCustomizationButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CardViewQuickCustomizationButtonFilter() As String
            Get
                Return ResourceManager.GetString("GridStringId.CardViewQuickCustomizationButtonFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CardViewQuickCustomizationButtonSort() As String
            Get
                Return ResourceManager.GetString("GridStringId.CardViewQuickCustomizationButtonSort", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_ColumnViewExceptionMessage() As String
            Get
                Return ResourceManager.GetString("GridStringId.ColumnViewExceptionMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialog2FieldCheck() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialog2FieldCheck", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogCancelButton() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogCancelButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogCaption() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogClearFilter() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogClearFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionBlanks() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionBlanks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionEQU() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionEQU", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionGT() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionGT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionGTE() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionGTE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionLike() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionLike", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionLT() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionLT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionLTE() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionLTE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionNEQ() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionNEQ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionNonBlanks() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionNonBlanks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogConditionNotLike() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogConditionNotLike", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogFormCaption() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogFormCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogOkButton() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogOkButton", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogRadioAnd() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogRadioAnd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomFilterDialogRadioOr() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomFilterDialogRadioOr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomizationBands() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomizationBands", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomizationCaption() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomizationCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_CustomizationColumns() As String
            Get
                Return ResourceManager.GetString("GridStringId.CustomizationColumns", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_FileIsNotFoundError() As String
            Get
                Return ResourceManager.GetString("GridStringId.FileIsNotFoundError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_GridGroupPanelText() As String
            Get
                Return ResourceManager.GetString("GridStringId.GridGroupPanelText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_GridNewRowText() As String
            Get
                Return ResourceManager.GetString("GridStringId.GridNewRowText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_GridOutlookIntervals() As String
            Get
                Return ResourceManager.GetString("GridStringId.GridOutlookIntervals", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnBestFit() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnBestFit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnBestFitAllColumns() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnBestFitAllColumns", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnClearFilter() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnClearFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnColumnCustomization() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnColumnCustomization", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnFilter() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnGroup() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnGroupBox() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnGroupBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnSortAscending() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnSortAscending", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnSortDescending() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnSortDescending", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuColumnUnGroup() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuColumnUnGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterAverage() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterAverage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterAverageFormat() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterAverageFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterCount() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterCountFormat() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterCountFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterMax() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterMax", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterMaxFormat() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterMaxFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterMin() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterMin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterMinFormat() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterMinFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterNone() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterNone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterSum() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterSum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuFooterSumFormat() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuFooterSumFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuGroupPanelClearGrouping() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuGroupPanelClearGrouping", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuGroupPanelFullCollapse() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuGroupPanelFullCollapse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_MenuGroupPanelFullExpand() As String
            Get
                Return ResourceManager.GetString("GridStringId.MenuGroupPanelFullExpand", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PopupFilterAll() As String
            Get
                Return ResourceManager.GetString("GridStringId.PopupFilterAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PopupFilterBlanks() As String
            Get
                Return ResourceManager.GetString("GridStringId.PopupFilterBlanks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PopupFilterCustom() As String
            Get
                Return ResourceManager.GetString("GridStringId.PopupFilterCustom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PopupFilterNonBlanks() As String
            Get
                Return ResourceManager.GetString("GridStringId.PopupFilterNonBlanks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PrintDesignerBandedView() As String
            Get
                Return ResourceManager.GetString("GridStringId.PrintDesignerBandedView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PrintDesignerBandHeader() As String
            Get
                Return ResourceManager.GetString("GridStringId.PrintDesignerBandHeader", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PrintDesignerCardView() As String
            Get
                Return ResourceManager.GetString("GridStringId.PrintDesignerCardView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PrintDesignerDescription() As String
            Get
                Return ResourceManager.GetString("GridStringId.PrintDesignerDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GridStringId_PrintDesignerGridView() As String
            Get
                Return ResourceManager.GetString("GridStringId.PrintDesignerGridView", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Button_Apply() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Button_Apply", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Button_Cancel() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Button_Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Button_Help() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Button_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Button_Ok() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Button_Ok", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_EMail_From() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.EMail_From", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Margin_BottomMargin() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Margin_BottomMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Margin_Inch() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Margin_Inch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Margin_LeftMargin() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Margin_LeftMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Margin_Millimeter() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Margin_Millimeter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Margin_RightMargin() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Margin_RightMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Margin_TopMargin() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Margin_TopMargin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_BackgrColor() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_BackgrColor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_Background() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_Background", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_CsvDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_CsvDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_Exit() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_Exit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_Export() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_Export", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_File() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_File", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_GraphicDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_GraphicDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_HtmDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_HtmDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_MhtDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_MhtDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_PageLayout() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_PageLayout", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_PageSetup() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_PageSetup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_PdfDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_PdfDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_Print() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_Print", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_PrintDirect() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_PrintDirect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_RtfDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_RtfDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_Send() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_Send", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_TxtDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_TxtDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_View() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_View", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_ViewContinuous() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_ViewContinuous", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_ViewFacing() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_ViewFacing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_ViewStatusbar() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_ViewStatusbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_ViewToolbar() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_ViewToolbar", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_Watermark() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_Watermark", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_XlsDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_XlsDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_ZoomPageWidth() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_ZoomPageWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MenuItem_ZoomTextWidth() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MenuItem_ZoomTextWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_MPForm_Lbl_Pages() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.MPForm_Lbl_Pages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_CreatingDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_CreatingDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_CustomDrawWarning() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_CustomDrawWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_EmptyDocument() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_EmptyDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_FontInvalidNumber() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_FontInvalidNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_IncorrectPageRange() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_IncorrectPageRange", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_NeedPrinter() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_NeedPrinter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_NotSupportedFont() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_NotSupportedFont", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_PageMarginsWarning() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_PageMarginsWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_UnavailableNetPrinter() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_UnavailableNetPrinter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_WrongPageSettings() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_WrongPageSettings", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_Msg_WrongPrinter() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.Msg_WrongPrinter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_PageInfo_PageDate() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.PageInfo_PageDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_PageInfo_PageNumber() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.PageInfo_PageNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_PageInfo_PageNumberOfTotal() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.PageInfo_PageNumberOfTotal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_PageInfo_PageTime() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.PageInfo_PageTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_PageInfo_PageUserName() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.PageInfo_PageUserName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_PreviewForm_Caption() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.PreviewForm_Caption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterBmp() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterBmp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterCsv() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterCsv", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterEmf() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterEmf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterGif() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterGif", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterHtm() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterHtm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterJpeg() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterJpeg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterMht() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterMht", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterPdf() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterPdf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterPng() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterPng", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterRtf() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterRtf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterTiff() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterTiff", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterTxt() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterTxt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterWmf() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterWmf", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_FilterXls() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_FilterXls", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SaveDlg_Title() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SaveDlg_Title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SB_CurrentPageNo() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SB_CurrentPageNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SB_PageInfo() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SB_PageInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SB_PageNone() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SB_PageNone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SB_TotalPageNo() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SB_TotalPageNo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_SB_ZoomFactor() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.SB_ZoomFactor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_ScrollingInfo_Page() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.ScrollingInfo_Page", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Backgr() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Backgr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Close() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Close", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Customize() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Customize", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_EditPageHF() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_EditPageHF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Export() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Export", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_FirstPage() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_FirstPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_HandTool() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_HandTool", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_LastPage() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_LastPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Magnifier() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Magnifier", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Map() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Map", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_MultiplePages() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_MultiplePages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_NextPage() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_NextPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_PageSetup() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_PageSetup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_PreviousPage() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_PreviousPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Print() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Print", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_PrintDirect() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_PrintDirect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Search() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Search", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Send() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Send", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Watermark() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Watermark", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_Zoom() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_Zoom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_ZoomIn() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_ZoomIn", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_TB_TTip_ZoomOut() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.TB_TTip_ZoomOut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Direction_BackwardDiagonal() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Direction_BackwardDiagonal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Direction_ForwardDiagonal() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Direction_ForwardDiagonal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Direction_Horizontal() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Direction_Horizontal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Direction_Vertical() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Direction_Vertical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_HorzAlign_Center() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_HorzAlign_Center", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_HorzAlign_Left() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_HorzAlign_Left", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_HorzAlign_Right() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_HorzAlign_Right", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_ImageClip() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_ImageClip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_ImageStretch() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_ImageStretch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_ImageZoom() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_ImageZoom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_PageRangeRgrItem_All() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_PageRangeRgrItem_All", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_PageRangeRgrItem_Pages() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_PageRangeRgrItem_Pages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_PictureDlg_Title() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_PictureDlg_Title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_VertAlign_Bottom() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_VertAlign_Bottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_VertAlign_Middle() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_VertAlign_Middle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_VertAlign_Top() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_VertAlign_Top", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Asap() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Asap", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Confidential() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Confidential", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Copy() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Copy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_DoNotCopy() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_DoNotCopy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Draft() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Draft", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Evaluation() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Evaluation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Original() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Original", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Personal() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Personal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Sample() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Sample", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_TopSecret() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_TopSecret", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_Watermark_Urgent() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_Watermark_Urgent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_ZOrderRgrItem_Behind() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_ZOrderRgrItem_Behind", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property PreviewStringId_WMForm_ZOrderRgrItem_InFront() As String
            Get
                Return ResourceManager.GetString("PreviewStringId.WMForm_ZOrderRgrItem_InFront", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonBack() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonBack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonC() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonCE() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonCE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonMC() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonMC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonMR() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonMR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonMS() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonMS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonMx() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonMx", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcButtonSqrt() As String
            Get
                Return ResourceManager.GetString("StringId.CalcButtonSqrt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CalcError() As String
            Get
                Return ResourceManager.GetString("StringId.CalcError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_Cancel() As String
            Get
                Return ResourceManager.GetString("StringId.Cancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CaptionError() As String
            Get
                Return ResourceManager.GetString("StringId.CaptionError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CheckChecked() As String
            Get
                Return ResourceManager.GetString("StringId.CheckChecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CheckIndeterminate() As String
            Get
                Return ResourceManager.GetString("StringId.CheckIndeterminate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_CheckUnchecked() As String
            Get
                Return ResourceManager.GetString("StringId.CheckUnchecked", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_ColorTabCustom() As String
            Get
                Return ResourceManager.GetString("StringId.ColorTabCustom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_ColorTabSystem() As String
            Get
                Return ResourceManager.GetString("StringId.ColorTabSystem", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_ColorTabWeb() As String
            Get
                Return ResourceManager.GetString("StringId.ColorTabWeb", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_DataEmpty() As String
            Get
                Return ResourceManager.GetString("StringId.DataEmpty", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_DateEditClear() As String
            Get
                Return ResourceManager.GetString("StringId.DateEditClear", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_DateEditToday() As String
            Get
                Return ResourceManager.GetString("StringId.DateEditToday", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_ImagePopupEmpty() As String
            Get
                Return ResourceManager.GetString("StringId.ImagePopupEmpty", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_ImagePopupPicture() As String
            Get
                Return ResourceManager.GetString("StringId.ImagePopupPicture", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_InvalidValueText() As String
            Get
                Return ResourceManager.GetString("StringId.InvalidValueText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_LookUpColumnDefaultName() As String
            Get
                Return ResourceManager.GetString("StringId.LookUpColumnDefaultName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_LookUpEditValueIsNull() As String
            Get
                Return ResourceManager.GetString("StringId.LookUpEditValueIsNull", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_LookUpInvalidEditValueType() As String
            Get
                Return ResourceManager.GetString("StringId.LookUpInvalidEditValueType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_MaskBoxValidateError() As String
            Get
                Return ResourceManager.GetString("StringId.MaskBoxValidateError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorAppendButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorAppendButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorCancelEditButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorCancelEditButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorEditButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorEditButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorEndEditButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorEndEditButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorFirstButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorFirstButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorLastButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorLastButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorNextButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorNextButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorNextPageButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorNextPageButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorPreviousButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorPreviousButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorPreviousPageButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorPreviousPageButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorRemoveButtonHint() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorRemoveButtonHint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NavigatorTextStringFormat() As String
            Get
                Return ResourceManager.GetString("StringId.NavigatorTextStringFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_None() As String
            Get
                Return ResourceManager.GetString("StringId.None", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_NotValidArrayLength() As String
            Get
                Return ResourceManager.GetString("StringId.NotValidArrayLength", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_OK() As String
            Get
                Return ResourceManager.GetString("StringId.OK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditMenuCopy() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditMenuCopy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditMenuCut() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditMenuCut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditMenuDelete() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditMenuDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditMenuLoad() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditMenuLoad", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditMenuPaste() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditMenuPaste", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditMenuSave() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditMenuSave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditOpenFileError() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditOpenFileError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditOpenFileErrorCaption() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditOpenFileErrorCaption", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditOpenFileFilter() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditOpenFileFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditOpenFileTitle() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditOpenFileTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditSaveFileFilter() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditSaveFileFilter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_PictureEditSaveFileTitle() As String
            Get
                Return ResourceManager.GetString("StringId.PictureEditSaveFileTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TabHeaderButtonClose() As String
            Get
                Return ResourceManager.GetString("StringId.TabHeaderButtonClose", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TabHeaderButtonNext() As String
            Get
                Return ResourceManager.GetString("StringId.TabHeaderButtonNext", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TabHeaderButtonPrev() As String
            Get
                Return ResourceManager.GetString("StringId.TabHeaderButtonPrev", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TextEditMenuCopy() As String
            Get
                Return ResourceManager.GetString("StringId.TextEditMenuCopy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TextEditMenuCut() As String
            Get
                Return ResourceManager.GetString("StringId.TextEditMenuCut", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TextEditMenuDelete() As String
            Get
                Return ResourceManager.GetString("StringId.TextEditMenuDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TextEditMenuPaste() As String
            Get
                Return ResourceManager.GetString("StringId.TextEditMenuPaste", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TextEditMenuSelectAll() As String
            Get
                Return ResourceManager.GetString("StringId.TextEditMenuSelectAll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_TextEditMenuUndo() As String
            Get
                Return ResourceManager.GetString("StringId.TextEditMenuUndo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_UnknownPictureFormat() As String
            Get
                Return ResourceManager.GetString("StringId.UnknownPictureFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_XtraMessageBoxAbortButtonText() As String
            Get
                Return ResourceManager.GetString("StringId.XtraMessageBoxAbortButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_XtraMessageBoxCancelButtonText() As String
            Get
                Return ResourceManager.GetString("StringId.XtraMessageBoxCancelButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_XtraMessageBoxIgnoreButtonText() As String
            Get
                Return ResourceManager.GetString("StringId.XtraMessageBoxIgnoreButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_XtraMessageBoxNoButtonText() As String
            Get
                Return ResourceManager.GetString("StringId.XtraMessageBoxNoButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_XtraMessageBoxOkButtonText() As String
            Get
                Return ResourceManager.GetString("StringId.XtraMessageBoxOkButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_XtraMessageBoxRetryButtonText() As String
            Get
                Return ResourceManager.GetString("StringId.XtraMessageBoxRetryButtonText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StringId_XtraMessageBoxYesButtonText() As String
            Get
                Return ResourceManager.GetString("StringId.XtraMessageBoxYesButtonText", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
