''' <summary>
''' Installs the three Farsi localizers as an application does, then reads every caption through
''' the Active localizers as the controls do.
''' </summary>
Public Module Program

    ''' <summary>
    ''' The application's part: installs the localizers and sets the grid localizer's Culture,
    ''' which throws for a name that CultureInfo rejects.
    ''' </summary>
    Public Sub Install(ByVal culture As String)
        Localizer.Active = New FarsiEditorsLocalizer()
        GridLocalizer.Active = New FarsiGridLocalizer()
        PreviewLocalizer.Active = New FarsiPrintingLocalizer()
        CType(GridLocalizer.Active, FarsiGridLocalizer).Culture = culture
    End Sub

    Function Main(ByVal args As String()) As Integer
        Try
            Install(If(args.Length > 0, args(0), "fa-IR"))
        Catch ex As ArgumentException
            Console.WriteLine(ex.Message)
            Return 1
        End Try
        Show(Localizer.Active.Language, GetType(StringId), Function(id) Localizer.Active.GetLocalizedString(id))
        Show(GridLocalizer.Active.Language, GetType(GridStringId), Function(id) GridLocalizer.Active.GetLocalizedString(id))
        Show(PreviewLocalizer.Active.Language, GetType(PreviewStringId), Function(id) PreviewLocalizer.Active.GetLocalizedString(id))
        Return 0
    End Function

    ''' <summary>
    ''' The controls' part: prints a localizer's Language and the caption of every id it is asked for.
    ''' </summary>
    Private Sub Show(ByVal language As String, ByVal ids As Type, ByVal caption As Func(Of Integer, String))
        Console.WriteLine(language)
        For Each id In [Enum].GetValues(ids)
            Console.WriteLine("{0}: {1}", id, caption(id))
        Next
    End Sub

End Module
