''' <summary>
''' A small information window that shows the running .NET runtime version, a disclaimer and two
''' links, and can switch its texts among three languages. On load it fills the texts for the
''' current language and the version label. Clicking a language label stores that label's Tag as the
''' language code and refills the texts. Each link handler sets a fixed address and passes it to a
''' shared opener.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Starts at 0, so the form opens in English until a language label is clicked.
    ''' </summary>
    Dim varLang As Integer
    ' 0=English
    ' 1=Español
    ' 2=Català

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#Region "Inici"
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sbIdiomaAplicar()
        ' Shows the common language runtime version, for example 4.0.30319.42000.
        lblVersion.Text = Environment.Version.ToString
    End Sub

    Private Sub sbIdiomaAplicar()

        ' Any value outside 0 to 2 matches no case and leaves the texts unchanged.
        Select Case varLang
            Case 0
                'English
                lblDisclaimer.Text = "This program is freeware. It's offered ""as is"" without any warranties."
                lnkLlistat.Text = "Click here to obtain a download list to update your Framework version."
            Case 1
                'Spanish
                lblDisclaimer.Text = "Este programa es freeware. Se ofrece ""tal cual"" (""as is"")  sin ningún tipo de garantía."
                lnkLlistat.Text = "Pulse aquí para obtener una lista de descargas para actualizar su versión del Framework."
            Case 2
                'Català
                lblDisclaimer.Text = "Aquest programa és freeware. S'ofereix ""com és"" (""as is"") sense cap tipus de garantia."
                lnkLlistat.Text = "Premi aquí per a obtindre una llista de descàrregues per actualitzar la seva versió del Framework."
        End Select
    End Sub
#End Region

#Region "Clicks"
    Private Sub lnkKn_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkKn.LinkClicked
        ' LinkData is set on each click and read back at once, so it carries nothing between
        ' clicks.
        e.Link.LinkData = "http://www.korevnetwork.com"
        sbObrirUrl(e.Link.LinkData.ToString)
    End Sub

    Private Sub lnkLlistat_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLlistat.LinkClicked
        e.Link.LinkData = "http://www.korevnetwork.com/faq/framework.aspx"
        sbObrirUrl(e.Link.LinkData.ToString)
    End Sub

    ''' <summary>
    ''' Only a Win32Exception leads to the xdg-open attempt; other exceptions, and any failure of
    ''' that attempt, reach the caller.
    ''' </summary>
    Private Sub sbObrirUrl(ByVal varUrl As String)
        Try
            System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo(varUrl))
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono on Linux reports failure here even where xdg-open exists; hand the address to it.
            System.Diagnostics.Process.Start("xdg-open", varUrl)
        End Try
    End Sub

#End Region

    Private Sub lblLangClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLangEn.Click, lblLangCat.Click, lblLangEs.Click
        ' CInt on a Tag of Nothing gives 0 (English), and a Tag that is not numeric throws.
        varLang = CInt(CType(sender, System.Windows.Forms.Label).Tag)
        sbIdiomaAplicar()
    End Sub


End Class
