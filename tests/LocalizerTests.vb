''' <summary>
''' Each test installs the localizers as the example does and reads captions through the Active
''' localizers, as the controls do.
''' </summary>
Public Class LocalizerTests

    <Fact>
    Public Sub IdsWithoutCaseGetEmptyText()
        Example.Program.Install("fa-IR")
        Assert.Equal("", Localizer.Active.GetLocalizedString(CType(9999, StringId)))
        Assert.Equal("", GridLocalizer.Active.GetLocalizedString(CType(27, GridStringId)))
        Assert.Equal("", PreviewLocalizer.Active.GetLocalizedString(CType(9999, PreviewStringId)))
    End Sub

End Class
