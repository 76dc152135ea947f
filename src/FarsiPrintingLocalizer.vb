' Supplies Persian text for the DevExpress print preview by overriding the library's
' PreviewLocalizer. The library asks a localizer for each piece of interface text by passing a
' PreviewStringId value. GetLocalizedString answers with a string from the project's strongly
' typed resources, and hands any id without its own Case back to the base class. The class keeps
' no state between calls, so no call order is required and each call only reads resources.
Option Explicit On
Imports System.Resources

''' <summary>
''' Summary description for FarsiPrintingLocalizer.
''' </summary>
Public Class FarsiPrintingLocalizer
    Inherits DevExpress.XtraPrinting.Localization.PreviewLocalizer

    ''' <summary>
    ''' Name this localizer reports for its language. Nothing in this class reads it back; it only
    ''' identifies the localizer to whatever inspects the Language property.
    ''' </summary>
    Public Overrides ReadOnly Property Language() As String
        Get
            ' A fixed literal that stays the same whatever the thread's culture is, unlike the
            ' strings from GetLocalizedString, which are looked up through the resource culture on
            ' every call.
            Return "Farsi"
        End Get
    End Property

    ''' <summary>
    ''' Override called by the library with the id of one interface string. It touches no fields and
    ''' runs one Select Case per call, so the same id returns the same text as long as the resource
    ''' culture stays the same. Ids are matched as exact enum values. An integer cast to
    ''' PreviewStringId that equals no listed member matches no Case and goes to the base class.
    ''' </summary>
    Public Overrides Function GetLocalizedString(ByVal id As DevExpress.XtraPrinting.Localization.PreviewStringId) As String
        ' Each Case names one enum member, and its resource follows a single naming rule: the
        ' prefix PreviewStringId_ plus the member name. For example, Button_Ok maps to
        ' PreviewStringId_Button_Ok. Keep that rule when adding a Case. VB runs only the first
        ' matching Case, so a duplicated id further down would never be reached.
        Select Case id
            ' Button captions. Each generated My.Resources property reads its text through the
            ' project's ResourceManager. The value therefore comes from the resources for the
            ' current UI culture, falling back to the neutral resource file when no closer culture
            ' has the entry.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Button_Apply
                Return My.Resources.PreviewStringId_Button_Apply
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Button_Cancel
                Return My.Resources.PreviewStringId_Button_Cancel
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Button_Help
                Return My.Resources.PreviewStringId_Button_Help
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Button_Ok
                Return My.Resources.PreviewStringId_Button_Ok
            ' Of the EMail ids, only EMail_From has a Case here. Any other EMail member of the
            ' enum reaches Case Else and gets the base wording.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.EMail_From
                Return My.Resources.PreviewStringId_EMail_From
            ' Margin labels and unit names. For distinct ids the order of the Cases does not
            ' change which branch runs, so the alphabetical order kept here is for reading only.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Margin_BottomMargin
                Return My.Resources.PreviewStringId_Margin_BottomMargin
            ' Unit names are returned as stored. Nothing here converts between inches and
            ' millimetres, so the resource text changes labels only, never measurements.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Margin_Inch
                Return My.Resources.PreviewStringId_Margin_Inch
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Margin_LeftMargin
                Return My.Resources.PreviewStringId_Margin_LeftMargin
            ' Millimeter and Inch have separate resources. Swapping the two resource names would
            ' swap the labels without any compile error.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Margin_Millimeter
                Return My.Resources.PreviewStringId_Margin_Millimeter
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Margin_RightMargin
                Return My.Resources.PreviewStringId_Margin_RightMargin
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Margin_TopMargin
                Return My.Resources.PreviewStringId_Margin_TopMargin
            ' Menu item captions start here. If a resource entry is empty, the empty string is
            ' returned as is. A matched Case never falls back to the base class, so the library's
            ' own wording is lost for that id.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_BackgrColor
                Return My.Resources.PreviewStringId_MenuItem_BackgrColor
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_Background
                Return My.Resources.PreviewStringId_MenuItem_Background
            ' Export format entries, one per format. Adding a format needs both a Case and a
            ' resource entry. A Case that names a resource missing from the resource file will not
            ' compile, because My.Resources properties are generated from that file.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_CsvDocument
                Return My.Resources.PreviewStringId_MenuItem_CsvDocument
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_Exit
                Return My.Resources.PreviewStringId_MenuItem_Exit
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_Export
                Return My.Resources.PreviewStringId_MenuItem_Export
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_File
                Return My.Resources.PreviewStringId_MenuItem_File
            ' GraphicDocument is one id for image export in general. The separate image formats
            ' only appear later as save dialog filters.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_GraphicDocument
                Return My.Resources.PreviewStringId_MenuItem_GraphicDocument
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_HtmDocument
                Return My.Resources.PreviewStringId_MenuItem_HtmDocument
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_MhtDocument
                Return My.Resources.PreviewStringId_MenuItem_MhtDocument
            ' PageLayout and PageSetup are separate ids with separate resources even though their
            ' names look alike. Pointing both Cases at one resource would give two menu items the
            ' same caption.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_PageLayout
                Return My.Resources.PreviewStringId_MenuItem_PageLayout
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_PageSetup
                Return My.Resources.PreviewStringId_MenuItem_PageSetup
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_PdfDocument
                Return My.Resources.PreviewStringId_MenuItem_PdfDocument
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_Print
                Return My.Resources.PreviewStringId_MenuItem_Print
            ' Print and PrintDirect are distinct ids. Each keeps its own resource so the two
            ' captions can differ.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_PrintDirect
                Return My.Resources.PreviewStringId_MenuItem_PrintDirect
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_RtfDocument
                Return My.Resources.PreviewStringId_MenuItem_RtfDocument
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_Send
                Return My.Resources.PreviewStringId_MenuItem_Send
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_TxtDocument
                Return My.Resources.PreviewStringId_MenuItem_TxtDocument
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_View
                Return My.Resources.PreviewStringId_MenuItem_View
            ' View menu options. The returned text goes straight to the caller with no trimming or
            ' change of case.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_ViewContinuous
                Return My.Resources.PreviewStringId_MenuItem_ViewContinuous
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_ViewFacing
                Return My.Resources.PreviewStringId_MenuItem_ViewFacing
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_ViewStatusbar
                Return My.Resources.PreviewStringId_MenuItem_ViewStatusbar
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_ViewToolbar
                Return My.Resources.PreviewStringId_MenuItem_ViewToolbar
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_Watermark
                Return My.Resources.PreviewStringId_MenuItem_Watermark
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_XlsDocument
                Return My.Resources.PreviewStringId_MenuItem_XlsDocument
            ' The two zoom-width options are distinct ids, and each is answered from its own
            ' resource.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_ZoomPageWidth
                Return My.Resources.PreviewStringId_MenuItem_ZoomPageWidth
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MenuItem_ZoomTextWidth
                Return My.Resources.PreviewStringId_MenuItem_ZoomTextWidth
            ' The last label before the message ids; the comment below introduces the Msg_ group.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.MPForm_Lbl_Pages
                Return My.Resources.PreviewStringId_MPForm_Lbl_Pages
            ' Messages shown to the user during document creation and printing. Each id has its
            ' own resource.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_CreatingDocument
                Return My.Resources.PreviewStringId_Msg_CreatingDocument
            ' Nothing in this method fills in values, so any placeholders the stored message
            ' contains reach the caller exactly as written. A translation that drops or renumbers
            ' them changes what the caller receives.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_CustomDrawWarning
                Return My.Resources.PreviewStringId_Msg_CustomDrawWarning
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_EmptyDocument
                Return My.Resources.PreviewStringId_Msg_EmptyDocument
            ' Messages are chosen by id alone. The method is given no details of the value that
            ' failed, so the text it returns cannot depend on that value.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_FontInvalidNumber
                Return My.Resources.PreviewStringId_Msg_FontInvalidNumber
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_IncorrectPageRange
                Return My.Resources.PreviewStringId_Msg_IncorrectPageRange
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_NeedPrinter
                Return My.Resources.PreviewStringId_Msg_NeedPrinter
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_NotSupportedFont
                Return My.Resources.PreviewStringId_Msg_NotSupportedFont
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_PageMarginsWarning
                Return My.Resources.PreviewStringId_Msg_PageMarginsWarning
            ' The two printer messages, Msg_UnavailableNetPrinter and Msg_WrongPrinter, have
            ' separate resources and are not built from each other.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_UnavailableNetPrinter
                Return My.Resources.PreviewStringId_Msg_UnavailableNetPrinter
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_WrongPageSettings
                Return My.Resources.PreviewStringId_Msg_WrongPageSettings
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.Msg_WrongPrinter
                Return My.Resources.PreviewStringId_Msg_WrongPrinter
            ' Page information texts. As with every Case, the text is returned raw. If a page
            ' number or date is inserted into it, that happens after this method returns.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.PageInfo_PageDate
                Return My.Resources.PreviewStringId_PageInfo_PageDate
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.PageInfo_PageNumber
                Return My.Resources.PreviewStringId_PageInfo_PageNumber
            ' PageNumberOfTotal has its own resource, separate from PageNumber. The code does not
            ' combine the two.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.PageInfo_PageNumberOfTotal
                Return My.Resources.PreviewStringId_PageInfo_PageNumberOfTotal
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.PageInfo_PageTime
                Return My.Resources.PreviewStringId_PageInfo_PageTime
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.PageInfo_PageUserName
                Return My.Resources.PreviewStringId_PageInfo_PageUserName
            ' Caption of the preview window. It is looked up on each call like every other id, so
            ' a change of resource culture between calls shows on the next lookup.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.PreviewForm_Caption
                Return My.Resources.PreviewStringId_PreviewForm_Caption
            ' Save dialog filter texts, one resource per format. They are returned verbatim and
            ' nothing here checks their shape, so a malformed translated entry passes straight to
            ' whatever uses it.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterBmp
                Return My.Resources.PreviewStringId_SaveDlg_FilterBmp
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterCsv
                Return My.Resources.PreviewStringId_SaveDlg_FilterCsv
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterEmf
                Return My.Resources.PreviewStringId_SaveDlg_FilterEmf
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterGif
                Return My.Resources.PreviewStringId_SaveDlg_FilterGif
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterHtm
                Return My.Resources.PreviewStringId_SaveDlg_FilterHtm
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterJpeg
                Return My.Resources.PreviewStringId_SaveDlg_FilterJpeg
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterMht
                Return My.Resources.PreviewStringId_SaveDlg_FilterMht
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterPdf
                Return My.Resources.PreviewStringId_SaveDlg_FilterPdf
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterPng
                Return My.Resources.PreviewStringId_SaveDlg_FilterPng
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterRtf
                Return My.Resources.PreviewStringId_SaveDlg_FilterRtf
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterTiff
                Return My.Resources.PreviewStringId_SaveDlg_FilterTiff
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterTxt
                Return My.Resources.PreviewStringId_SaveDlg_FilterTxt
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterWmf
                Return My.Resources.PreviewStringId_SaveDlg_FilterWmf
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_FilterXls
                Return My.Resources.PreviewStringId_SaveDlg_FilterXls
            ' The save dialog title is its own id, separate from the filter ids above.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SaveDlg_Title
                Return My.Resources.PreviewStringId_SaveDlg_Title
            ' Status bar texts, all with the SB_ prefix. Each is answered from its own resource.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SB_CurrentPageNo
                Return My.Resources.PreviewStringId_SB_CurrentPageNo
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SB_PageInfo
                Return My.Resources.PreviewStringId_SB_PageInfo
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SB_PageNone
                Return My.Resources.PreviewStringId_SB_PageNone
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SB_TotalPageNo
                Return My.Resources.PreviewStringId_SB_TotalPageNo
            ' ZoomFactor is returned unformatted. Any zoom value shown with it is not supplied by
            ' this method.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.SB_ZoomFactor
                Return My.Resources.PreviewStringId_SB_ZoomFactor
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.ScrollingInfo_Page
                Return My.Resources.PreviewStringId_ScrollingInfo_Page
            ' Toolbar tooltip texts, prefix TB_TTip_. Each toolbar command has its own id and its
            ' own resource.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Backgr
                Return My.Resources.PreviewStringId_TB_TTip_Backgr
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Close
                Return My.Resources.PreviewStringId_TB_TTip_Close
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Customize
                Return My.Resources.PreviewStringId_TB_TTip_Customize
            ' EditPageHF follows the same naming rule as every other Case, so its resource is
            ' PreviewStringId_TB_TTip_EditPageHF.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_EditPageHF
                Return My.Resources.PreviewStringId_TB_TTip_EditPageHF
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Export
                Return My.Resources.PreviewStringId_TB_TTip_Export
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_FirstPage
                Return My.Resources.PreviewStringId_TB_TTip_FirstPage
            ' HandTool and Magnifier are separate ids. Changing one tooltip leaves the other as it
            ' was.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_HandTool
                Return My.Resources.PreviewStringId_TB_TTip_HandTool
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_LastPage
                Return My.Resources.PreviewStringId_TB_TTip_LastPage
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Magnifier
                Return My.Resources.PreviewStringId_TB_TTip_Magnifier
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Map
                Return My.Resources.PreviewStringId_TB_TTip_Map
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_MultiplePages
                Return My.Resources.PreviewStringId_TB_TTip_MultiplePages
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_NextPage
                Return My.Resources.PreviewStringId_TB_TTip_NextPage
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_PageSetup
                Return My.Resources.PreviewStringId_TB_TTip_PageSetup
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_PreviousPage
                Return My.Resources.PreviewStringId_TB_TTip_PreviousPage
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Print
                Return My.Resources.PreviewStringId_TB_TTip_Print
            ' The PrintDirect tooltip is separate from the PrintDirect menu caption above. The two
            ' ids share no resource, so editing one does not affect the other.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_PrintDirect
                Return My.Resources.PreviewStringId_TB_TTip_PrintDirect
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Search
                Return My.Resources.PreviewStringId_TB_TTip_Search
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Send
                Return My.Resources.PreviewStringId_TB_TTip_Send
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Watermark
                Return My.Resources.PreviewStringId_TB_TTip_Watermark
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_Zoom
                Return My.Resources.PreviewStringId_TB_TTip_Zoom
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_ZoomIn
                Return My.Resources.PreviewStringId_TB_TTip_ZoomIn
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.TB_TTip_ZoomOut
                Return My.Resources.PreviewStringId_TB_TTip_ZoomOut
            ' Watermark form texts, prefix WMForm_, start here with the four direction choices.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Direction_BackwardDiagonal
                Return My.Resources.PreviewStringId_WMForm_Direction_BackwardDiagonal
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Direction_ForwardDiagonal
                Return My.Resources.PreviewStringId_WMForm_Direction_ForwardDiagonal
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Direction_Horizontal
                Return My.Resources.PreviewStringId_WMForm_Direction_Horizontal
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Direction_Vertical
                Return My.Resources.PreviewStringId_WMForm_Direction_Vertical
            ' Alignment choices: three horizontal ones here and three vertical ones below, each
            ' with its own resource.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_HorzAlign_Center
                Return My.Resources.PreviewStringId_WMForm_HorzAlign_Center
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_HorzAlign_Left
                Return My.Resources.PreviewStringId_WMForm_HorzAlign_Left
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_HorzAlign_Right
                Return My.Resources.PreviewStringId_WMForm_HorzAlign_Right
            ' Image mode choices: clip, stretch and zoom, one resource each.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_ImageClip
                Return My.Resources.PreviewStringId_WMForm_ImageClip
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_ImageStretch
                Return My.Resources.PreviewStringId_WMForm_ImageStretch
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_ImageZoom
                Return My.Resources.PreviewStringId_WMForm_ImageZoom
            ' The two page range choices, All and Pages, map to separate resources.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_PageRangeRgrItem_All
                Return My.Resources.PreviewStringId_WMForm_PageRangeRgrItem_All
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_PageRangeRgrItem_Pages
                Return My.Resources.PreviewStringId_WMForm_PageRangeRgrItem_Pages
            ' Title text for the picture dialog. It is looked up like any other id, with no
            ' special handling.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_PictureDlg_Title
                Return My.Resources.PreviewStringId_WMForm_PictureDlg_Title
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_VertAlign_Bottom
                Return My.Resources.PreviewStringId_WMForm_VertAlign_Bottom
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_VertAlign_Middle
                Return My.Resources.PreviewStringId_WMForm_VertAlign_Middle
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_VertAlign_Top
                Return My.Resources.PreviewStringId_WMForm_VertAlign_Top
            ' The eleven WMForm_Watermark_ ids from here on each map to their own resource. Any
            ' text they hold is returned unchanged.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Asap
                Return My.Resources.PreviewStringId_WMForm_Watermark_Asap
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Confidential
                Return My.Resources.PreviewStringId_WMForm_Watermark_Confidential
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Copy
                Return My.Resources.PreviewStringId_WMForm_Watermark_Copy
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_DoNotCopy
                Return My.Resources.PreviewStringId_WMForm_Watermark_DoNotCopy
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Draft
                Return My.Resources.PreviewStringId_WMForm_Watermark_Draft
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Evaluation
                Return My.Resources.PreviewStringId_WMForm_Watermark_Evaluation
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Original
                Return My.Resources.PreviewStringId_WMForm_Watermark_Original
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Personal
                Return My.Resources.PreviewStringId_WMForm_Watermark_Personal
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Sample
                Return My.Resources.PreviewStringId_WMForm_Watermark_Sample
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_TopSecret
                Return My.Resources.PreviewStringId_WMForm_Watermark_TopSecret
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_Watermark_Urgent
                Return My.Resources.PreviewStringId_WMForm_Watermark_Urgent
            ' The z-order choices, Behind and InFront, end the list of ids this class translates
            ' itself.
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_ZOrderRgrItem_Behind
                Return My.Resources.PreviewStringId_WMForm_ZOrderRgrItem_Behind
            Case DevExpress.XtraPrinting.Localization.PreviewStringId.WMForm_ZOrderRgrItem_InFront
                Return My.Resources.PreviewStringId_WMForm_ZOrderRgrItem_InFront
            ' Any id without its own Case falls through to here and gets the library's built-in
            ' wording. A new id needs its own Case and resource entry to be shown in Persian.
            Case Else
                ' The id is passed on unchanged, so the base class answers for exactly the id the
                ' library asked about.
                Return MyBase.GetLocalizedString(id)
        End Select

    End Function
End Class
