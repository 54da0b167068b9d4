Imports System.IO

'O arranque: verificacao de versoes, atualizacao das listas e do programa (jobs 1, 2 e 3)
Public Class SplashTests
    Private ReadOnly ini As String = Path.Combine(Pasta, "radio.ini")

    ''' <summary>
    ''' The splash is expected to close itself within 20 seconds; the main window is then read from
    ''' the project's default Form1 instance.
    ''' </summary>
    Private Function Arranca() As Notiloo.Form1
        Dim s As New Notiloo.splash
        s.Show()
        Assert.True(Espera(Function() s.IsDisposed, 20))
        Return Notiloo.My.MyProject.Forms.Form1
    End Function

    Private Sub Fecha(ByVal f As Notiloo.Form1)
        f.Close()
        ' Clearing the default instance makes the next start build a fresh Form1 instead of
        ' reusing a closed one.
        Notiloo.My.MyProject.Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub OpensTheMainWindowWhenBothVersionsAreCurrent()
        Prepara()
        ' Local StationVersion 1 matches the server's 1, so no station list is fetched and
        ' stations.txt is never written.
        Call New Notiloo.IniFile(ini).WriteString("Settings", "StationVersion", "1")
        Dim p = Servidor("2", "1")
        Dim f = Arranca()
        Assert.True(f.Visible)
        Assert.Equal(2, f.lista.Rows.Count)
        Assert.False(File.Exists(Path.Combine(Pasta, "stations.txt")))
        Fecha(f)
        Para(p)
    End Sub

    <Fact>
    Public Sub FetchesEveryStationListWhenTheStationVersionChanged()
        Prepara()
        Call New Notiloo.IniFile(ini).WriteString("Settings", "StationVersion", "1")
        ' Server station version 7 differs from the local 1, so stations.txt and every .mar file
        ' it lists are downloaded, and the new version is stored.
        Dim p = Servidor("2", "7")
        Dim f = Arranca()
        Assert.Equal({"Brazil.mar", "Portugal.mar", "Spain.mar"}, Directory.GetFiles(Path.Combine(Pasta, "Stations")).Select(Function(n) Path.GetFileName(n)).OrderBy(Function(n) n).ToArray())
        Assert.Equal("7", New Notiloo.IniFile(ini).GetString("Settings", "StationVersion", ""))
        Assert.True(f.Visible)
        ' The main list now comes from the downloaded files, not from Prepara's two stations.
        Assert.Equal(4, f.lista.Rows.Count)
        Assert.Equal("Rádio Renascença", f.lista.Rows(3).Cells(0).Value)
        Fecha(f)
        Para(p)
    End Sub

    <Fact>
    Public Sub OpensTheMainWindowWithTheListsItHasWhenAnUpdateFails()
        Prepara()
        Call New Notiloo.IniFile(ini).WriteString("Settings", "StationVersion", "1")
        Dim p = Servidor("2", "7")
        ' The server is stopped before the splash starts, so the version check fails and the
        ' window opens with the lists already present.
        Para(p)
        Dim f = Arranca()
        Assert.Equal(2, f.lista.Rows.Count)
        Fecha(f)
        p = Servidor("2", "7")
        ' The two failures are a stations.txt download that ends with an error and a list naming a
        ' country the server has no stations for, which it answers with 404.
        For Each falha As String In {"stations.txt", "lista"}
            Dim s As New Notiloo.splash
            s.Show()
            If falha = "lista" Then
                File.WriteAllText(Path.Combine(Pasta, "stations.txt"), "http://updates.example/app/stations/Atlantis.mar")
                s.downloadstations()
            Else
                s.FileDownloadComplete(Nothing, New System.ComponentModel.AsyncCompletedEventArgs(New Net.WebException("404"), False, Nothing))
            End If
            Assert.True(Espera(Function() s.IsDisposed))
            Assert.Equal(2, Notiloo.My.MyProject.Forms.Form1.lista.Rows.Count)
            ' After either failure StationVersion stays at 1, so the update is tried again on the
            ' next start.
            Assert.Equal("1", New Notiloo.IniFile(ini).GetString("Settings", "StationVersion", ""))
            Fecha(Notiloo.My.MyProject.Forms.Form1)
        Next
        Para(p)
    End Sub

    <Fact>
    Public Sub FetchesTheUpdateNoticeWhenTheProgramVersionChanged()
        Prepara()
        Dim p = Servidor("3", "1")
        Dim aviso As String = Path.Combine(Pasta, "update.txt")
        Dim inicio As New ProcessStartInfo("mono", Path.Combine(Pasta, "Notiloo.exe")) With {.UseShellExecute = False}
        ' The program runs as a separate process, where DefaultWebProxy set in this process has no
        ' effect, so the proxy is given to it through http_proxy.
        inicio.EnvironmentVariables("http_proxy") = Proxy
        Dim programa As Process = Process.Start(inicio)
        Dim recebido As Boolean = Espera(Function() File.Exists(aviso) AndAlso File.ReadAllText(aviso) = "Notiloo Internet Radio 3", 20)
        ' The program is stopped before the assertion so that a failed check doesn't leave it
        ' running.
        programa.Kill()
        programa.WaitForExit()
        File.Delete(aviso)
        Para(p)
        Assert.True(recebido)
    End Sub
End Class
