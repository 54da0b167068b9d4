Imports System.IO

'Sites das estacoes, ligacoes das imagens e a tray (jobs 10, 16 e 20)
Public Class TrayAndLinksTests

    'O Mono 6.8 encontra o xdg-open mas devolve a falha da primeira tentativa: Process.Start de um URL falha
    Private Shared ReadOnly Abre_URLs As Boolean = Testa()

    ''' <summary>
    ''' Runs once per class to probe whether Process.Start can open a URL. Only a Win32Exception
    ''' counts as a failure; any other exception propagates.
    ''' </summary>
    Private Shared Function Testa() As Boolean
        Try
            Process.Start("http://probe.example/")
            Return True
        Catch ex As System.ComponentModel.Win32Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Waits, through Espera with a limit of 10, until the Browser file exists and holds the
    ''' address as one whole line.
    ''' </summary>
    Private Function Abriu(ByVal endereco As String) As Boolean
        Return Espera(Function() File.Exists(Browser) AndAlso File.ReadAllLines(Browser).Contains(endereco), 10)
    End Function

    <Fact>
    Public Sub OpensAStationsWebsiteFromTheList()
        ' Skipped rather than failed where URLs cannot be opened.
        Assert.SkipUnless(Abre_URLs, "This Mono cannot shell-execute a URL, so the browser stand-in is never reached")
        Prepara()
        If File.Exists(Browser) Then File.Delete(Browser)
        Dim f = Abre()
        ' Double-clicking with the current cell in column 3 of row 1 (RFM) must open that
        ' station's site.
        f.lista.CurrentCell = f.lista.Rows(1).Cells(3)
        Clica(f.lista, "OnDoubleClick")
        Assert.True(Abriu("http://rfm.example"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ImagesLicenceAndSavedSongsOpenTheirPages()
        Assert.SkipUnless(Abre_URLs, "This Mono cannot shell-execute a URL, so the browser stand-in is never reached")
        Prepara()
        If File.Exists(Browser) Then File.Delete(Browser)
        Dim f = Abre()
        ' Each picture and the licence button opens its own fixed page, and the button on the
        ' third tab opens the Songs folder under Pasta, joined with a backslash.
        Clica(f.pic_facebooklogo)
        Clica(f.pic_twitterlogo)
        Clica(f.pic_superdownloads)
        Clica(f.bnt_licence)
        Clica(f.pic_paypal)
        f.TabControl1.SelectedTab = f.TabPage3
        f.Button2.PerformClick()
        ' Each address is looked for as its own line, so the order in which the pages were opened
        ' does not matter.
        Assert.True(Abriu("http://www.facebook.example/notiloo"))
        Assert.True(Abriu("http://twitter.example/notiloo"))
        Assert.True(Abriu("http://www.superdownloads.example/download/ytuber"))
        Assert.True(Abriu("http://www.fenmefen.example/notiloo/licence"))
        Assert.True(Abriu("http://www.paypal.example/donate?business=notiloo@fenmefen.example&item_name=Notiloo"))
        Assert.True(Abriu(Pasta & "\Songs"))
        f.Close()
    End Sub

    'Sem gestor de janelas (Xvfb) uma janela nao minimiza: o estado e dado a um form por mostrar
    <Fact>
    Public Sub MinimizesToTheTrayAndComesBackOnAClick()
        Prepara()
        Dim minimizado As New Notiloo.Form1
        minimizado.WindowState = FormWindowState.Minimized
        ' The resize handler must hide a minimized form and show the tray icon in its place.
        Clica(minimizado, "OnResize")
        Assert.False(minimizado.Visible)
        Assert.True(minimizado.NotifyIcon1.Visible)
        minimizado.Dispose()
        Dim f = Abre()
        ' Both a single click and a double click on the icon must restore the form to Normal and
        ' hide the icon. The hidden state is set again before each pass, so the second pass cannot
        ' pass on the first one's result.
        For Each clique As String In {"OnMouseClick", "OnMouseDoubleClick"}
            f.Visible = False
            f.NotifyIcon1.Visible = True
            Clica(f.NotifyIcon1, clique)
            Assert.True(f.Visible)
            Assert.Equal(FormWindowState.Normal, f.WindowState)
            Assert.False(f.NotifyIcon1.Visible)
        Next
        f.Close()
    End Sub
End Class
