' Supplies Farsi text for DevExpress grid captions and menus by overriding the grid localizer's
' string lookup. GetLocalizedString maps a set of filter-dialog, filter-popup, column-menu and
' group-panel ids to strings in the project resources, and passes every other id to the base
' localizer. Setting Culture first changes the shared My.Resources.Culture, so later resource
' strings come from that culture's resources.
Imports DevExpress.XtraGrid
Public Class FarsiGridLocalizer
    Inherits DevExpress.XtraGrid.Localization.GridLocalizer
    ''' <summary>
    ''' Holds the name last accepted by the Culture setter. It is Nothing until the setter succeeds,
    ''' and the getter returns it as stored without reading My.Resources.Culture.
    ''' </summary>
    Private Cul As String
    Public Property Culture() As String
        Get
            Return Cul
        End Get
        Set(ByVal Value As String)
            ' The CultureInfo is built before the name is stored. If the constructor throws for
            ' Nothing or an unknown culture name, Culture and the resource culture both stay as
            ' they were.
            My.Resources.Culture = New System.Globalization.CultureInfo(Value)
            Cul = Value
        End Set
    End Property
    ''' <summary>
    ''' Each call matches the id's integer value against the listed cases and reads that case's
    ''' resource property at call time. A culture change made through Culture therefore shows up on
    ''' the next lookup.
    ''' </summary>
    Public Overrides Function GetLocalizedString(ByVal id As DevExpress.XtraGrid.Localization.GridStringId) As String

        ' Matching is on the number, not the enum name, so each Case value must stay equal to the
        ' GridStringId value whose text its resource holds.
        Dim Check As Integer = id
        Select Case Check
            Case 15
                Return My.Resources.GridStringId_CustomFilterDialog2FieldCheck
            Case 16
                Return My.Resources.GridStringId_CustomFilterDialogCancelButton
            Case 10
                Return My.Resources.GridStringId_CustomFilterDialogCaption
            Case 14
                Return My.Resources.GridStringId_CustomFilterDialogClearFilter
            Case 23
                Return My.Resources.GridStringId_CustomFilterDialogConditionBlanks
            Case 17
                Return My.Resources.GridStringId_CustomFilterDialogConditionEQU
            Case 19
                Return My.Resources.GridStringId_CustomFilterDialogConditionGT
            Case 20
                Return My.Resources.GridStringId_CustomFilterDialogConditionGTE
            Case 25
                Return My.Resources.GridStringId_CustomFilterDialogConditionLike
            Case 21
                Return My.Resources.GridStringId_CustomFilterDialogConditionLT
            Case 22
                Return My.Resources.GridStringId_CustomFilterDialogConditionLTE
            Case 18
                Return My.Resources.GridStringId_CustomFilterDialogConditionNEQ
            Case 24
                Return My.Resources.GridStringId_CustomFilterDialogConditionNonBlanks
            Case 26
                Return My.Resources.GridStringId_CustomFilterDialogConditionNotLike
            Case 9
                Return My.Resources.GridStringId_CustomFilterDialogFormCaption
            Case 13
                Return My.Resources.GridStringId_CustomFilterDialogOkButton
            Case 11
                Return My.Resources.GridStringId_CustomFilterDialogRadioAnd
            Case 12
                Return My.Resources.GridStringId_CustomFilterDialogRadioOr
            Case 5
                Return My.Resources.GridStringId_PopupFilterAll
            Case 7
                Return My.Resources.GridStringId_PopupFilterBlanks
            Case 6
                Return My.Resources.GridStringId_PopupFilterCustom
            Case 8
                Return My.Resources.GridStringId_PopupFilterNonBlanks

            ' The remaining cases cover column-header menu items and group-panel text. Their
            ' numbers do not continue on from the filter cases above, and because every value is
            ' distinct, case order does not affect which one matches.
            Case 55
                Return My.Resources.GridStringId_MenuColumnGroupBox
            Case 39
                Return My.Resources.GridStringId_MenuColumnSortAscending
            Case 40
                Return My.Resources.GridStringId_MenuColumnSortDescending
            Case 41
                Return My.Resources.GridStringId_MenuColumnGroup
            Case 42
                Return My.Resources.GridStringId_MenuColumnUnGroup
            Case 43
                Return My.Resources.GridStringId_MenuColumnColumnCustomization
            Case 44
                Return My.Resources.GridStringId_MenuColumnBestFit
            Case 45
                Return My.Resources.GridStringId_MenuColumnFilter
            Case 46
                Return My.Resources.GridStringId_MenuColumnClearFilter
            Case 47
                Return My.Resources.GridStringId_MenuColumnBestFitAllColumns
            Case 60
                Return My.Resources.GridStringId_GridGroupPanelText
            Case 50
                Return My.Resources.GridStringId_MenuGroupPanelClearGrouping
            Case 49
                Return My.Resources.GridStringId_MenuGroupPanelFullCollapse
            Case 48
                Return My.Resources.GridStringId_MenuGroupPanelFullExpand
            ' Unlisted ids, including any added to the enum later, get the base class's text.
            Case Else
                Return MyBase.GetLocalizedString(id)
        End Select
    End Function

    ''' <summary>
    ''' Always reports "Farsi", whatever name Culture holds, so the reported language and the
    ''' resource culture can disagree.
    ''' </summary>
    Public Overrides ReadOnly Property Language() As String
        Get
            Language = "Farsi"
        End Get
    End Property
End Class
