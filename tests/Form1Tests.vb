''' <summary>
''' Tests cyviDor.Form1 by showing it and driving it like a user would. Clicks are raised through
''' the controls' protected On... methods via sbRaise, and label texts are then read back by control
''' name. Within each test, the cases run in order on one shown form, so each case starts from the
''' language or state the previous click left. Link clicks are checked through a log file that the
''' xdg-open found on PATH fills with each opened address.
''' </summary>
Public Class Form1Tests
    ' Raises an event the way Windows Forms does on a click: through the control's protected On... method.
    Private Shared Sub sbRaise(ByVal varControl As Control, ByVal varMethod As String, ByVal varArgs As EventArgs)
        ' GetMethod looks the method up by name on the control's runtime type; if no such instance
        ' method is found it returns Nothing, and Invoke then throws.
        varControl.GetType().GetMethod(varMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(varControl, New Object() {varArgs})
    End Sub

    <Fact>
    Public Sub StartShowsRuntimeVersionInEnglish()
        Using varForm As New cyviDor.Form1()
            varForm.Show()
            Assert.Equal(Environment.Version.ToString, varForm.Controls("lblVersion").Text)
            Assert.Equal("This program is freeware. It's offered ""as is"" without any warranties.", varForm.Controls("lblDisclaimer").Text)
            Assert.StartsWith("Click here", varForm.Controls("lnkLlistat").Text)
        End Using
    End Sub

    <Fact>
    Public Sub FlagsSwitchLanguage()
        Using varForm As New cyviDor.Form1()
            varForm.Show()
            ' Each case holds a flag label name, the expected disclaimer prefix and the expected
            ' link prefix. English runs last, so switching back from Catalan is also checked.
            For Each varCase In New String()() {
                    New String() {"lblLangEs", "Este programa", "Pulse"},
                    New String() {"lblLangCat", "Aquest programa", "Premi"},
                    New String() {"lblLangEn", "This program", "Click here"}}
                sbRaise(varForm.Controls(varCase(0)), "OnClick", EventArgs.Empty)
                Assert.StartsWith(varCase(1), varForm.Controls("lblDisclaimer").Text)
                Assert.StartsWith(varCase(2), varForm.Controls("lnkLlistat").Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LinksOpenTheirAddressesInTheDefaultBrowser()
        ' stubs/xdg-open, first on PATH, records each address it is asked to open in XDG_OPEN_LOG.
        Dim varLog As String = IO.Path.GetTempFileName()
        ' This is set before the form starts any process, so the launched xdg-open inherits it.
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", varLog)
        Using varForm As New cyviDor.Form1()
            varForm.Show()
            For Each varCase In New String()() {
                    New String() {"lnkKn", "http://www.korevnetwork.com"},
                    New String() {"lnkLlistat", "http://www.korevnetwork.com/faq/framework.aspx"}}
                ' Emptying the log makes each case see only its own address.
                IO.File.WriteAllText(varLog, "")
                Dim varLink As LinkLabel = CType(varForm.Controls(varCase(0)), LinkLabel)
                sbRaise(varLink, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(varLink.Links(0)))
                Dim varWait As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
                ' The address is opened asynchronously, so this polls every 50 ms for up to 10 s;
                ' after that the assertion below fails.
                While IO.File.ReadAllText(varLog) = "" AndAlso varWait.ElapsedMilliseconds < 10000
                    Threading.Thread.Sleep(50)
                End While
                ' Exactly one line is expected, so a second open would fail the case.
                Assert.Equal(varCase(1) & vbLf, IO.File.ReadAllText(varLog))
            Next
        End Using
    End Sub
End Class
