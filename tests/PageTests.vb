Imports System.Reflection

' Windows Forms under Mono wants one UI thread, so xunit runs these tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test opens a page as the start does and raises the form's own events on it.
''' </summary>
Public Class PageTests
    ''' <summary>
    ''' Looks up the control's non-public instance method by name on its runtime type and invokes it
    ''' with e, so the form's own protected On* handler runs as though Windows had raised the event.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Builds the page through the same CreatePage call that Main uses, but shows it without
    ''' Application.Run, so control returns to the test at once.
    ''' </summary>
    Private Shared Function Open(ParamArray args As String()) As Form
        Dim page As Form = Program.CreatePage(args)
        page.Show()
        Return page
    End Function

    <Fact>
    Public Sub ArgumentsPickPageAndMode()
        ' CType throws if CreatePage picked the other page class, so each cast also checks which
        ' page was chosen.
        Using page As Form = Program.CreatePage({"bsodPage2", "/preview"})
            Assert.True(CType(page, bsodPage2).isPreview)
        End Using
        Using page As Form = Program.CreatePage({})
            Assert.False(CType(page, bsodPage).isPreview)
        End Using
    End Sub

    <Fact>
    Public Sub BsodPageFullClosesOnlyOnEscape()
        Dim page As bsodPage = Open()
        Assert.True(page.TopMost)
        ' A plain key, a form click and a Panel1 click must all leave the full page open.
        Raise(page, "OnKeyDown", New KeyEventArgs(Keys.A))
        Raise(page, "OnClick", EventArgs.Empty)
        Raise(page.Panel1, "OnClick", EventArgs.Empty)
        Assert.False(page.IsDisposed)
        Raise(page, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(page.IsDisposed)
    End Sub

    <Fact>
    Public Sub BsodPagePreviewClosesOnAnyKeyOrClick()
        Dim page As bsodPage = Open("/preview")
        Assert.False(page.TopMost)
        Raise(page, "OnKeyDown", New KeyEventArgs(Keys.A))
        Assert.True(page.IsDisposed)
        ' The page closed above is disposed, so a fresh one is opened for the click case.
        page = Open("/preview")
        Raise(page.Panel1, "OnClick", EventArgs.Empty)
        Assert.True(page.IsDisposed)
    End Sub

    <Fact>
    Public Sub BsodPagePromptBlinksOnEachTick()
        Dim page As bsodPage = Open()
        Try
            For Each expected As String In {"Press any key to continue _", "Press any key to continue  "}
                ' Each text gets up to three seconds, and DoEvents pumps messages so the page's
                ' timer ticks can change Label3; on timeout the Assert.Equal below reports the
                ' actual text.
                Dim deadline As Date = Now.AddSeconds(3)
                Do While page.Label3.Text <> expected AndAlso Now < deadline
                    Application.DoEvents()
                Loop
                Assert.Equal(expected, page.Label3.Text)
            Next
        Finally
            ' Closing in Finally disposes the page even when an assertion fails.
            page.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BsodPage2FullClosesOnlyOnEscape()
        Dim page As bsodPage2 = Open("bsodPage2")
        Raise(page, "OnKeyDown", New KeyEventArgs(Keys.A))
        Assert.False(page.IsDisposed)
        Raise(page, "OnKeyDown", New KeyEventArgs(Keys.Escape))
        Assert.True(page.IsDisposed)
    End Sub

    <Fact>
    Public Sub BsodPage2PreviewClosesOnClickOrKey()
        Dim page As bsodPage2 = Open("bsodPage2", "/preview")
        ' In preview, a click on Label2 closes the page.
        Raise(page.Label2, "OnClick", EventArgs.Empty)
        Assert.True(page.IsDisposed)
        page = Open("bsodPage2", "/preview")
        Raise(page, "OnKeyDown", New KeyEventArgs(Keys.A))
        Assert.True(page.IsDisposed)
    End Sub
End Class
