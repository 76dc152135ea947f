' Stand-in for the DevExpress localization types, which no registry here serves. It holds only
' what this library's localizers and their callers use: no controls, and as default text only
' the id's name.
Namespace DevExpress.XtraPrinting.Localization

    Public Enum PreviewStringId
        Button_Apply
        Button_Cancel
        Button_Help
        Button_Ok
        EMail_From
        MPForm_Lbl_Pages
        Margin_BottomMargin
        Margin_Inch
        Margin_LeftMargin
        Margin_Millimeter
        Margin_RightMargin
        Margin_TopMargin
        MenuItem_BackgrColor
        MenuItem_Background
        MenuItem_CsvDocument
        MenuItem_Exit
        MenuItem_Export
        MenuItem_File
        MenuItem_GraphicDocument
        MenuItem_HtmDocument
        MenuItem_MhtDocument
        MenuItem_PageLayout
        MenuItem_PageSetup
        MenuItem_PdfDocument
        MenuItem_Print
        MenuItem_PrintDirect
        MenuItem_RtfDocument
        MenuItem_Send
        MenuItem_TxtDocument
        MenuItem_View
        MenuItem_ViewContinuous
        MenuItem_ViewFacing
        MenuItem_ViewStatusbar
        MenuItem_ViewToolbar
        MenuItem_Watermark
        MenuItem_XlsDocument
        MenuItem_ZoomPageWidth
        MenuItem_ZoomTextWidth
        Msg_CreatingDocument
        Msg_CustomDrawWarning
        Msg_EmptyDocument
        Msg_FontInvalidNumber
        Msg_IncorrectPageRange
        Msg_NeedPrinter
        Msg_NotSupportedFont
        Msg_PageMarginsWarning
        Msg_UnavailableNetPrinter
        Msg_WrongPageSettings
        Msg_WrongPrinter
        PageInfo_PageDate
        PageInfo_PageNumber
        PageInfo_PageNumberOfTotal
        PageInfo_PageTime
        PageInfo_PageUserName
        PreviewForm_Caption
        SB_CurrentPageNo
        SB_PageInfo
        SB_PageNone
        SB_TotalPageNo
        SB_ZoomFactor
        SaveDlg_FilterBmp
        SaveDlg_FilterCsv
        SaveDlg_FilterEmf
        SaveDlg_FilterGif
        SaveDlg_FilterHtm
        SaveDlg_FilterJpeg
        SaveDlg_FilterMht
        SaveDlg_FilterPdf
        SaveDlg_FilterPng
        SaveDlg_FilterRtf
        SaveDlg_FilterTiff
        SaveDlg_FilterTxt
        SaveDlg_FilterWmf
        SaveDlg_FilterXls
        SaveDlg_Title
        ScrollingInfo_Page
        TB_TTip_Backgr
        TB_TTip_Close
        TB_TTip_Customize
        TB_TTip_EditPageHF
        TB_TTip_Export
        TB_TTip_FirstPage
        TB_TTip_HandTool
        TB_TTip_LastPage
        TB_TTip_Magnifier
        TB_TTip_Map
        TB_TTip_MultiplePages
        TB_TTip_NextPage
        TB_TTip_PageSetup
        TB_TTip_PreviousPage
        TB_TTip_Print
        TB_TTip_PrintDirect
        TB_TTip_Search
        TB_TTip_Send
        TB_TTip_Watermark
        TB_TTip_Zoom
        TB_TTip_ZoomIn
        TB_TTip_ZoomOut
        WMForm_Direction_BackwardDiagonal
        WMForm_Direction_ForwardDiagonal
        WMForm_Direction_Horizontal
        WMForm_Direction_Vertical
        WMForm_HorzAlign_Center
        WMForm_HorzAlign_Left
        WMForm_HorzAlign_Right
        WMForm_ImageClip
        WMForm_ImageStretch
        WMForm_ImageZoom
        WMForm_PageRangeRgrItem_All
        WMForm_PageRangeRgrItem_Pages
        WMForm_PictureDlg_Title
        WMForm_VertAlign_Bottom
        WMForm_VertAlign_Middle
        WMForm_VertAlign_Top
        WMForm_Watermark_Asap
        WMForm_Watermark_Confidential
        WMForm_Watermark_Copy
        WMForm_Watermark_DoNotCopy
        WMForm_Watermark_Draft
        WMForm_Watermark_Evaluation
        WMForm_Watermark_Original
        WMForm_Watermark_Personal
        WMForm_Watermark_Sample
        WMForm_Watermark_TopSecret
        WMForm_Watermark_Urgent
        WMForm_ZOrderRgrItem_Behind
        WMForm_ZOrderRgrItem_InFront
    End Enum

    ''' <summary>
    ''' An application installs its localizer in Active; a control reads every caption through it.
    ''' </summary>
    Public MustInherit Class PreviewLocalizer

        ''' <summary>
        ''' Here Active is Nothing until an application assigns it, whereas the library's Active
        ''' starts out holding its built-in English localizer.
        ''' </summary>
        Public Shared Property Active As PreviewLocalizer

        Public MustOverride ReadOnly Property Language() As String

        ''' <summary>
        ''' The default text for an id that a localizer leaves to its base class. The stand-in has
        ''' none of the real wording, so it answers with the id's name.
        ''' </summary>
        Public Overridable Function GetLocalizedString(ByVal id As PreviewStringId) As String
            ' The library answers an id that no localizer overrides with built-in English wording,
            ' but this stub returns the enum member's name instead (for example "MenuItem_File"),
            ' and for a number with no member, such as 9999, just its digits.
            Return id.ToString()
        End Function

    End Class

End Namespace
