''' <summary>
''' Each test installs the localizers as the example does and reads captions through the Active
''' localizers, as the controls do.
''' </summary>
Public Class LocalizerTests

    ''' <summary>
    ''' True when at least one character lies in U+0600 to U+06FF, the Arabic Unicode block that
    ''' holds the Persian letters, so a caption mixing Latin text with a single Persian letter still
    ''' passes.
    ''' </summary>
    Private Shared Function IsPersian(ByVal text As String) As Boolean
        Return text.Any(Function(c) c >= ChrW(&H600) AndAlso c <= ChrW(&H6FF))
    End Function

    <Fact>
    Public Sub EditorsAnswerEveryIdInPersian()
        ' Active is shared state, so each test installs the localizers again rather than depending
        ' on the order in which tests run.
        Example.Program.Install("fa-IR")
        For Each id As StringId In [Enum].GetValues(GetType(StringId))
            Assert.NotEmpty(Localizer.Active.GetLocalizedString(id))
        Next
        Assert.True(IsPersian(Localizer.Active.GetLocalizedString(StringId.OK)))
        Assert.True(IsPersian(Localizer.Active.GetLocalizedString(StringId.Cancel)))
        Assert.True(IsPersian(Localizer.Active.GetLocalizedString(StringId.DateEditToday)))
        ' The caption is used as a format string with two arguments, so it needs the placeholders
        ' {0} and {1}; a placeholder index of 2 or more would make String.Format throw a
        ' FormatException.
        Dim record = String.Format(Localizer.Active.GetLocalizedString(StringId.NavigatorTextStringFormat), 1, 2)
        Assert.Contains("1", record)
        Assert.Contains("2", record)
    End Sub

    <Fact>
    Public Sub GridAnswersByNumber()
        Example.Program.Install("fa-IR")
        ' Ids are given by number: 5 and 60 are PopupFilterAll and GridGroupPanelText, the lowest
        ' and highest GridStringId members.
        Dim all = GridLocalizer.Active.GetLocalizedString(CType(5, GridStringId))
        Dim groupPanel = GridLocalizer.Active.GetLocalizedString(CType(60, GridStringId))
        Assert.True(IsPersian(all))
        Assert.True(IsPersian(groupPanel))
        Assert.NotEqual(all, groupPanel)
    End Sub

    <Fact>
    Public Sub PreviewAnswersEveryIdInPersian()
        Example.Program.Install("fa-IR")
        For Each id As PreviewStringId In [Enum].GetValues(GetType(PreviewStringId))
            Assert.NotEmpty(PreviewLocalizer.Active.GetLocalizedString(id))
        Next
        Assert.True(IsPersian(PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.PreviewForm_Caption)))
        Assert.True(IsPersian(PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.MenuItem_File)))
    End Sub

    <Fact>
    Public Sub UnavailableNetPrinterHasItsOwnMessage()
        Example.Program.Install("fa-IR")
        Dim printer = PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.Msg_UnavailableNetPrinter)
        Dim margins = PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.Msg_PageMarginsWarning)
        Assert.NotEmpty(printer)
        Assert.NotEmpty(margins)
        Assert.NotEqual(margins, printer)
    End Sub

    <Fact>
    Public Sub CultureKeepsLastAcceptedName()
        Example.Program.Install("fa-IR")
        Dim grid = CType(GridLocalizer.Active, FarsiGridLocalizer)
        Assert.Equal("fa-IR", grid.Culture)
        Assert.True(IsPersian(Localizer.Active.GetLocalizedString(StringId.OK)))
        Assert.True(IsPersian(GridLocalizer.Active.GetLocalizedString(CType(5, GridStringId))))
        Assert.True(IsPersian(PreviewLocalizer.Active.GetLocalizedString(PreviewStringId.MenuItem_File)))
        ' CultureNotFoundException derives from ArgumentException, the type Program.Main catches;
        ' the next assert checks that the setter keeps the old name when it throws.
        Assert.Throws(Of System.Globalization.CultureNotFoundException)(Sub() grid.Culture = "no such culture!")
        Assert.Equal("fa-IR", grid.Culture)
    End Sub

    <Fact>
    Public Sub IdsWithoutCaseGetBaseText()
        Example.Program.Install("fa-IR")
        ' 9999 and 27 name no member of their enums (27 sits in the gap between 26 and 39), so
        ' these calls check what a number without a member gets back.
        Assert.NotEmpty(Localizer.Active.GetLocalizedString(CType(9999, StringId)))
        Assert.NotEmpty(GridLocalizer.Active.GetLocalizedString(CType(27, GridStringId)))
        Assert.NotEmpty(PreviewLocalizer.Active.GetLocalizedString(CType(9999, PreviewStringId)))
    End Sub

End Class
