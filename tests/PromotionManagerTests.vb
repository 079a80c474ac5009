<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests run one at a time because they share PATH, IEXPLORE_LOG and a static field of the
''' library, all of which are process-wide.
''' </summary>
Public Class PromotionManagerTests

    <Fact>
    Public Sub ShowPromotionalDlgShowsARandomEnabledProductOverTheHost()
        ' A SortedSet keeps the links in order, so the final assertion matches no matter which
        ' product came up first.
        Dim seen As New SortedSet(Of String)
        Using host As New Form
            ' The product shown is picked at random, so the dialog is shown up to 20 times and the
            ' loop stops once both links have been seen.
            For attempt = 1 To 20
                Dim shown As Form = Nothing, owner As Form = Nothing
                ' Owner is read inside the callback, while the dialog is still open, before
                ' WhileModal closes it.
                WhileModal(Sub(dialog)
                               shown = dialog
                               owner = dialog.Owner
                           End Sub, Sub() Call New PromotionManager().ShowPromotionalDlg(host))
                Dim promotion = Assert.IsType(Of MoreProducts)(shown)
                Assert.Same(host, owner)
                seen.Add(promotion.TellMeMoreURL)
                If seen.Count = 2 Then Exit For
            Next
        End Using
        Assert.Equal({"https://example.com/msr", "https://example.com/wcm"}, seen)
    End Sub

    <Fact>
    Public Sub ShowPromotionalDlgShowsAFailureInAMessageBox()
        Dim host As New Form
        ' A disposed host makes the showing fail, and the test expects that failure to appear in a
        ' message box rather than escape as an exception.
        host.Dispose()
        Dim shown As Form = Nothing
        WhileModal(Sub(dialog) shown = dialog, Sub() Call New PromotionManager().ShowPromotionalDlg(host))
        Assert.Equal("MessageBoxForm", shown.GetType().Name)
    End Sub

    <Fact>
    Public Sub ShowPromotionalDlgShowsNothingWhenNoProductIsEnabled()
        ' Reaches the private static resourceMan field by reflection, so the product flags can be
        ' replaced for this test only.
        Dim flags = GetType(MoreProducts).Assembly.GetType("PromotionManager.DialogDisplayControler").GetField("resourceMan", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        ' NoProductEnabled answers "False" for every name, so every product reads as disabled.
        flags.SetValue(Nothing, New NoProductEnabled)
        Dim shown As Form = Nothing
        Try
            Using host As New Form
                WhileModal(Sub(dialog) shown = dialog, Sub() Call New PromotionManager().ShowPromotionalDlg(host))
            End Using
        Finally
            ' Restored in Finally so that later tests see the normal flags even if the showing
            ' throws.
            flags.SetValue(Nothing, Nothing)
        End Try
        ' If no modal form ever opened, the timer found nothing and shown is still Nothing.
        Assert.Null(shown)
    End Sub

    <Fact>
    Public Sub SetMSRContentsFillsTheDialogWithMSR()
        Using dialog As New MoreProducts
            dialog.SetMSRContents()
            AssertContents(dialog, "Try MSR|See what MSR can do for you|Easy to set up|Works with the files you already have|Saves you time every day|Free updates|Help when you need it", "https://example.com/msr", "#D8F1D8")
        End Using
    End Sub

    <Fact>
    Public Sub SetWCMContentsFillsTheDialogWithWCM()
        Using dialog As New MoreProducts
            dialog.SetWCMContents()
            AssertContents(dialog, "Try WCM|See what WCM can do for you|Ready in minutes|Fits the way you work|Does the routine work for you|Free updates|Help when you need it", "https://example.com/wcm", "#E4E4E4")
        End Using
    End Sub

    <Fact>
    Public Sub OKClosesTheDialogWithOK()
        Using dialog As New MoreProducts
            Dim result As DialogResult
            ' The OK button closes the dialog itself, so WhileModal's own Close is skipped. result
            ' is taken from ShowDialog once it returns.
            WhileModal(Sub(shown) DirectCast(Find(shown, "btnOK"), Button).PerformClick(), Sub() result = dialog.ShowDialog())
            Assert.Equal(DialogResult.OK, result)
        End Using
    End Sub

    <Fact>
    Public Sub TellMeMoreOpensTheShownProductsLinkInTheBrowser()
        ' Each test gets its own log path, which the started browser inherits through the
        ' environment.
        Dim log = UseBrowserStandIn()
        Using dialog As New MoreProducts
            dialog.SetMSRContents()
            ClickTellMeMore(dialog)
        End Using
        Assert.Equal({"https://example.com/msr"}, OpenedLinks(log))
    End Sub

    <Fact>
    Public Sub OpenLinkFallsBackToIexploreWhenTheBrowserIsMissing()
        Dim log = UseBrowserStandIn()
        ' No desktop handler for links is installed either, so the last fallback is the one taken.
        Using dialog As New MoreProducts
            ' A browser name that is not on PATH forces the fallback chain to run.
            dialog.OpenLink("no-such-browser", "https://example.com/msr")
        End Using
        Assert.Equal({"https://example.com/msr"}, OpenedLinks(log))
    End Sub

    <Fact>
    Public Sub TellMeMoreStartsNothingWithoutALink()
        Dim log = UseBrowserStandIn()
        Using dialog As New MoreProducts
            ClickTellMeMore(dialog)
            Assert.False(dialog.OpenLink(" "))
        End Using
        ' A browser would run as a separate process, so the test waits a second before concluding
        ' that no log was written.
        Threading.Thread.Sleep(1000)
        Assert.False(File.Exists(log))
    End Sub

    Private Shared Sub AssertContents(dialog As MoreProducts, texts As String, link As String, backColor As String)
        Dim labels = {"lblTitle", "lblSubTitle", "lblText1", "lblText2", "lblText3", "lblText4", "lblText5"}
        Assert.Equal(texts, String.Join("|", labels.Select(Function(name) Find(dialog, name).Text)))
        Assert.NotNull(DirectCast(Find(dialog, "pbxMoreProducts"), PictureBox).Image)
        Assert.Equal(link, dialog.TellMeMoreURL)
        ' Colours are compared by ToArgb because Color equality also compares names, so equal
        ' values from FromHtml and from a control could otherwise differ.
        Dim back = ColorTranslator.FromHtml(backColor).ToArgb()
        ' The form and both buttons take the product's colour, while the title label's colour is
        ' the same for both products.
        Assert.Equal({back, back, back, ColorTranslator.FromHtml("#3C5E91").ToArgb()},
                     {dialog.BackColor.ToArgb(), Find(dialog, "btnOK").BackColor.ToArgb(), Find(dialog, "btnTellMeMore").BackColor.ToArgb(), Find(dialog, "lblTitle").BackColor.ToArgb()})
    End Sub

    ''' <summary>Product flags with every product switched off.</summary>
    Private Class NoProductEnabled
        Inherits System.Resources.ResourceManager
        Public Overrides Function GetString(name As String, culture As Globalization.CultureInfo) As String
            Return "False"
        End Function
    End Class

    Private Shared Function Find(dialog As Form, name As String) As Control
        ' Single throws on zero or several matches, so a renamed or duplicated control fails here.
        Return dialog.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Shows the dialog as a user sees it, clicks Tell Me More, and closes it.</summary>
    Private Shared Sub ClickTellMeMore(dialog As Form)
        WhileModal(Sub(shown) DirectCast(Find(shown, "btnTellMeMore"), Button).PerformClick(), Sub() dialog.ShowDialog())
    End Sub

    ''' <summary>Runs show, and once a modal form is open runs onOpen on it from the UI thread, then closes it.</summary>
    Private Shared Sub WhileModal(onOpen As Action(Of Form), show As Action)
        ' A Forms Timer ticks on the UI thread's message loop, which ShowDialog keeps running. The
        ' timer is started before show because show blocks until the dialog closes.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       ' Until a modal form is visible the tick returns, and a
                                       ' later tick tries again.
                                       Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(form) form.Modal AndAlso form.Visible)
                                       If dialog Is Nothing Then Return
                                       ' Stopping first makes onOpen run only once per call.
                                       timer.Stop()
                                       onOpen(dialog)
                                       ' onOpen may already have closed the dialog, so Close is
                                       ' called only if it is still visible.
                                       If dialog.Visible Then dialog.Close()
                                   End Sub
            timer.Start()
            show()
        End Using
    End Sub

    ''' <summary>The addresses that the browser stand-in recorded, once it has written them.</summary>
    Private Shared Function OpenedLinks(log As String) As String()
        ' Polls for about five seconds in 100 ms steps for a non-empty log. If none ever appears,
        ' ReadAllLines throws FileNotFoundException.
        For waited = 0 To 5000 Step 100
            If File.Exists(log) AndAlso New FileInfo(log).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return File.ReadAllLines(log)
    End Function

    ''' <summary>Puts stubs/ first on PATH, once for all tests, so that the browser the library starts is the stand-in.</summary>
    Shared Sub New()
        ' From a base directory such as repo/tests/bin/Debug/x/, four levels up reaches repo, so
        ' stubs sits beside the test project.
        Dim stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        ' Prepending makes the stubs folder win over any real browser elsewhere on PATH.
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>Returns a new file in which the browser stand-in records the addresses it is given.</summary>
    Private Shared Function UseBrowserStandIn() As String
        ' GetTempFileName creates an empty file. Deleting it leaves a unique unused path, so
        ' File.Exists later shows whether anything was written.
        Dim log = Path.GetTempFileName()
        File.Delete(log)
        ' Set before the browser starts so that the started process inherits it.
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        Return log
    End Function

End Class
