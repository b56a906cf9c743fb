Module Program
    ''' <summary>
    ''' Picks the page and its mode from the command line: bsodPage unless "bsodPage2" is given,
    ''' in preview only when "/preview" is given.
    ''' </summary>
    Function CreatePage(ByVal args As String()) As Form
        Dim preview As Boolean = args.Contains("/preview")
        If args.Contains("bsodPage2") Then
            Return New bsodPage2 With {.isPreview = preview}
        End If
        Return New bsodPage With {.isPreview = preview}
    End Function

    Sub Main(ByVal args As String())
        Application.Run(CreatePage(args))
    End Sub
End Module
