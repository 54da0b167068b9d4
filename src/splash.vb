Imports System
Imports System.IO
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Text
Imports System.Windows.Forms
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Diagnostics
Imports Notiloo.Bn.Classes

''' <summary>
''' Startup splash form that compares the server's app and station-list versions with local ones,
''' then either offers the updater, refreshes the station files, or opens Form1.
''' </summary>
Public Class splash
    Dim source As String
    Dim temparray() As String
    Dim curstation As String
    Dim curversion As String
    Dim station As String
    Dim version As String
    ''' <summary>
    ''' Shared by updateversion and updatestation; validar calls only one of them per start, so the
    ''' client only ever gets one completion handler.
    ''' </summary>
    Dim client As New WebClient
    Private WithEvents downloader As New FileDownloader(False)
    Dim opcao As Integer
    ''' <summary>
    ''' Counts Timer1 ticks until start runs.
    ''' </summary>
    Dim s As Integer

    Private Sub validar()
        ' The app version is checked before the stations; a mismatch starts an async download and
        ' returns, and the completion handler decides what opens next.
        If curversion = version Then
        Else
            updateversion()
            Exit Sub
        End If
        If curstation = station Then
        Else
            updatestation()
            Exit Sub
        End If
        Form1.Show()
        Me.Close()
    End Sub

    Public Sub updateversion()
        Dim uri2 As New Uri("http://updates.example/app/update.txt")
        AddHandler client.DownloadFileCompleted, AddressOf FileDownloadComplete2
        client.DownloadFileAsync(uri2, Application.StartupPath() & "\update.txt")
    End Sub

    Sub FileDownloadComplete2(ByVal sender As System.Object, _
        ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Both answers end the process: Yes launches update.exe from the startup folder, and No
        ' deletes the downloaded update.txt first.
        opcao = MsgBox("New Version of Notiloo! Download Now?", vbYesNo)
        If opcao = vbYes Then
            Dim ps As New Process
            ps.StartInfo.WindowStyle = ProcessWindowStyle.Normal
            ps.StartInfo.FileName = Application.StartupPath() & "\update.exe"
            ps.Start()
            Me.Close()
            End
        Else
            If File.Exists(Application.StartupPath() & "\update.txt") Then
                File.Delete(Application.StartupPath() & "\update.txt")
            End If
            End
        End If
    End Sub

    Public Function TrimEmptySpace(ByVal mySrc As String) As String
        Dim newStr As String

        ' Check for an empty string.
        If mySrc = "" Then
            TrimEmptySpace = Nothing
            Exit Function
        End If

        newStr = mySrc
        ' Strips whitespace one character at a time from each end, e.g. "  2,5 " becomes "2,5"; an
        ' all-whitespace string ends as empty because Left and Right of "" never match.
        While Regex.IsMatch(Microsoft.VisualBasic.Left(newStr, 1), "[\s]")
            newStr = Mid(newStr, 2)
        End While

        While Regex.IsMatch(Microsoft.VisualBasic.Right(newStr, 1), "[\s]")
            newStr = Mid(newStr, 1, Len(newStr) - 1)
        End While

        TrimEmptySpace = newStr
    End Function

    Private Sub start()
        Dim ToCheck As HttpWebRequest = CType(System.Net.WebRequest.Create("http://updates.example/app/ver.php"), System.Net.HttpWebRequest)
        ToCheck.UserAgent = "Mozilla/5.0 (Windows; U; Windows NT 5.1; zh-TW; rv:1.9.2.12) Gecko/20101026 Firefox/3.6.12 GTB7.1 ( .NET CLR 3.5.30729)"
        ToCheck.Method = "GET"
        lbl_splash.Text = "Version Checking..."
        Dim myresponse As System.Net.HttpWebResponse
        Try
            ' Synchronous request on the UI thread; any WebException skips every version check and
            ' opens Form1 with the files already on disk.
            myresponse = CType(ToCheck.GetResponse, System.Net.HttpWebResponse)
        Catch ex As WebException
            'Sem resposta do servidor: abre com as listas que ja tem
            Form1.Show()
            Me.Close()
            Exit Sub
        End Try
        Dim sr As New System.IO.StreamReader(myresponse.GetResponseStream)
        source = sr.ReadToEnd
        myresponse.Close()
        source = source.Replace("<HTML>", "")
        source = source.Replace("<HEAD>", "")
        source = source.Replace("</HEAD>", "")
        source = source.Replace("<BODY>", "")
        source = source.Replace("</BODY>", "")
        source = source.Replace("</HTML>", "")
        Dim startPos As Integer
        startPos = InStr(startPos + 1, source, "<TITLE>")
        Dim final As Long = InStr(startPos + 1, source, "</TITLE>")
        ' InStr is 1-based and "</TITLE>" is 8 characters, so with "<TITLE>x</TITLE>3,7" startPos
        ' is 1, final is 9, and 16 characters are removed from index 0, leaving "3,7".
        If startPos > 0 Then source = source.Remove(startPos - 1, final - startPos + 8)
        source = Replace(source, vbCrLf, "dd")
        source = TrimEmptySpace(source)
        ' The body must hold "appversion,stationversion"; without a comma temparray(1) throws.
        temparray = source.Split(",")
        version = temparray(0)
        station = temparray(1)
        ' Built-in version of this build, compared as a string with the server value.
        curversion = "2"
        Dim ini As New IniFile(Application.StartupPath() & "\radio.ini")
        ' A missing key returns the default, which only avoids a download if the server's station
        ' version is the same value.
        curstation = ini.GetString("Settings", "StationVersion", "")
        lbl_splash.Text = "Checking Stations Version..."
        validar()
    End Sub

    Public Sub updatestation()
        Dim uri2 As New Uri("http://updates.example/app/stations.txt")
        lbl_splash.Text = "Updating Stations list..."
        AddHandler client.DownloadFileCompleted, AddressOf FileDownloadComplete
        client.DownloadFileAsync(uri2, Application.StartupPath() & "\stations.txt")
    End Sub

    Sub FileDownloadComplete(ByVal sender As System.Object, _
        ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        'Sem a lista dos paises: abre com as listas que ja tem e tenta no proximo arranque
        If e.Error IsNot Nothing Then
            Form1.Show()
            Me.Close()
            Exit Sub
        End If
        downloadstations()
    End Sub

    Public Sub downloadstations()
        ' stations.txt lists one file entry per line for the downloader.
        Me.txtFilesToDownload.LoadFile(Application.StartupPath() & "\stations.txt", RichTextBoxStreamType.PlainText)
        Me.downloader.SupportsProgress = True
        downn()
    End Sub

    Public Sub downn()
        With Me.downloader
            Dim TempBoxRTB As String
            ' Clearing first keeps entries from a previous run out of the queue.
            .Files.Clear()
            .LocalDirectory = (Application.StartupPath() & "\Stations\")
            For Each TempBoxRTB In Me.txtFilesToDownload.Lines
                ' Every line, including blank ones, becomes a download entry.
                .Files.Add(New FileDownloader.FileInfo(TempBoxRTB))
            Next
            .Start()
        End With
    End Sub

    Private Sub downloader_Completed(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles downloader.Completed
        lbl_splash.Text = "Stations list updated."
        Dim ini As New IniFile(Application.StartupPath() & "\radio.ini")
        'Se uma lista falhou a versao fica, para o proximo arranque as descarregar de novo
        If e.Error Is Nothing Then ini.WriteString("Settings", "StationVersion", station)
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_splash.Text = "Initializing..."
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        s += 1
        ' start runs on the third tick, giving the splash time to show; disabling the timer keeps
        ' it from running again.
        If s = 3 Then
            start()
            Timer1.Enabled = False
        End If
    End Sub
End Class
