' Fills a promotional dialog with text, an image, a link and colours taken from one of two
' sources, MSR or WCM, and opens that link in a browser on request. SetMSRContents or
' SetWCMContents has to run before the Tell-me-more button can do anything, because only they
' store the link. OpenLink checks the link and asks ReturnDefaultExplorer for the browser named by
' the registry's http handler. The two-argument OpenLink then starts that browser, and falls back
' step by step if it fails.
Imports Microsoft.Win32

Public Class MoreProducts
    ''' <summary>
    ''' Stays Nothing until a Set…Contents method assigns it; in that state OpenLink returns False
    ''' and nothing opens.
    ''' </summary>
    Private TellMeMoreLink As String

    Public ReadOnly Property TellMeMoreURL() As String
        Get
            Return TellMeMoreLink
        End Get
    End Property

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnTellMeMore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTellMeMore.Click
        OpenLink(TellMeMoreLink)
    End Sub

    ''' <summary>
    ''' Any exception is swallowed, so assignments before the failing one stay and the rest,
    ''' including the link, keep their earlier values.
    ''' </summary>
    Public Sub SetMSRContents()
        Try
            lblTitle.Text = MSR.Title
            lblSubTitle.Text = MSR.SubTitle
            lblText1.Text = MSR.Text1
            lblText2.Text = MSR.Text2
            lblText3.Text = MSR.Text3
            lblText4.Text = MSR.Text4
            lblText5.Text = MSR.Text5
            pbxMoreProducts.Image = MSR.promo_msr_text
            TellMeMoreLink = MSR.TellMeMoreLink
            Me.BackColor = System.Drawing.ColorTranslator.FromHtml("#D8F1D8")
            lblTitle.BackColor = ColorTranslator.FromHtml("#3C5E91")
            btnOK.BackColor = ColorTranslator.FromHtml("#D8F1D8")
            btnTellMeMore.BackColor = ColorTranslator.FromHtml("#D8F1D8")
        Catch ex As Exception

        End Try

    End Sub

    Public Sub SetWCMContents()
        Try
            lblTitle.Text = WCM.Title
            lblSubTitle.Text = WCM.SubTitle
            lblText1.Text = WCM.Text1
            lblText2.Text = WCM.Text2
            lblText3.Text = WCM.Text3
            lblText4.Text = WCM.Text4
            lblText5.Text = WCM.Text5
            pbxMoreProducts.Image = WCM.promo_wcm_text
            TellMeMoreLink = WCM.TellMeMoreLink
            Me.BackColor = System.Drawing.ColorTranslator.FromHtml("#E4E4E4")
            lblTitle.BackColor = ColorTranslator.FromHtml("#3C5E91")
            btnOK.BackColor = ColorTranslator.FromHtml("#E4E4E4")
            btnTellMeMore.BackColor = System.Drawing.ColorTranslator.FromHtml("#E4E4E4")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A Nothing, empty or whitespace-only link such as "  " returns False without starting
    ''' anything.
    ''' </summary>
    Public Function OpenLink(ByVal link As String) As Boolean
        Try
            If IsNothing(link) OrElse link.Trim = "" Then Return False

            ' The overload catches its first two failures, so only a failure of its last attempt
            ' gives False here.
            OpenLink(ReturnDefaultExplorer, link)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Reads the default value of HKEY_CLASSES_ROOT\http\shell\Open\ddeexec\Application.
    ''' </summary>
    Public Function ReturnDefaultExplorer() As String
        Dim reg As RegistryKey
        Dim defApp As String = ""
        reg = Registry.ClassesRoot
        Try
            ' A missing subkey yields Nothing and the next call on it throws; the catch below then
            ' falls back to "iexplore".
            Using httpKey = reg.OpenSubKey("http"), shellKey = httpKey.OpenSubKey("shell"), openKey = shellKey.OpenSubKey("Open"), ddeexecKey = openKey.OpenSubKey("ddeexec"), applicationKey = ddeexecKey.OpenSubKey("Application")
                ' A missing default value gives Nothing, so ToString throws and the catch picks
                ' "iexplore".
                defApp = applicationKey.GetValue("").ToString()
            End Using

            If String.IsNullOrEmpty(defApp) Then defApp = "iexplore"
        Catch ex As Exception
            defApp = "iexplore"
        End Try
        Return defApp
    End Function

    Public Sub OpenLink(ByVal explorer As String, ByVal link As String)
        Try
            Process.Start(explorer, link)
        Catch ex As Exception
            Try
                ' Hands the link to the shell so its own protocol association picks the program.
                Process.Start(link)
            Catch ex1 As Exception
                Process.Start("iexplore", link)
            End Try
        End Try
    End Sub

End Class
