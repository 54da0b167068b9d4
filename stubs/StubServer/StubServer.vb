' STAND-IN for the servers Notiloo talks to, which can't be reached here: the update server
' (updates.example: ver.php, update.txt, stations.txt and each country's .mar list), the song
' site (www.downloads.nl: result pages and the songs) and the report server
' (www.radioreports.example: every .php, each request kept as a line of reports.log beside this
' program). It listens on 127.0.0.1 and answers by the Host it is asked for, so the program
' reaches it through http_proxy=http://127.0.0.1:PORT.
' Settings: StubServer.exe [PORT] [VERSION] [STATIONVERSION], by default 8088 2 1.
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Listens on the loopback port given as the first argument and serves each connection on a
''' thread-pool thread, reading a proxy-style request line and its headers and routing by the URL's
''' host. One host gets version text and per-country station lists built from
''' stations-catalogue.txt, with each field passed through Cifra. Another gets result pages of three
''' matches each from songs-catalogue.txt, and generated 1 MiB songs sent in 32 KiB blocks with a 60
''' ms pause after each. The third appends each unescaped .php request to reports.log under a lock
''' on the folder string. Resposta records whether a header was sent, so any unanswered path ends as
''' 404, and a HEAD request gets the header only.
''' </summary>
Module StubServer
    Private versao As String = "2"
    Private versaoEstacoes As String = "1"
    Private ReadOnly pasta As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly porPagina As Integer = 3
    Private ReadOnly tamanhoMusica As Integer = 1024 * 1024

    Sub Main(ByVal args() As String)
        Dim porta As String = "8088"
        If args.Length > 0 Then porta = args(0)
        If args.Length > 1 Then versao = args(1)
        If args.Length > 2 Then versaoEstacoes = args(2)
        Dim servidor As New Sockets.TcpListener(IPAddress.Loopback, CInt(porta))
        servidor.Start()
        Console.WriteLine("Stub server on 127.0.0.1:" & porta & ", version " & versao & ", station version " & versaoEstacoes & "; reports in " & Path.Combine(pasta, "reports.log"))
        Do
            Dim cliente As Sockets.TcpClient = servidor.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Responde(cliente))
        Loop
    End Sub

    ' Um pedido de proxy: GET http://host/caminho HTTP/1.1, os cabecalhos, uma linha vazia
    Private Sub Responde(ByVal cliente As Sockets.TcpClient)
        Using cliente
            Dim c As New Resposta With {.Fluxo = cliente.GetStream()}
            Dim leitor As New StreamReader(c.Fluxo, Encoding.ASCII)
            Dim linha As String = leitor.ReadLine()
            If linha Is Nothing Then Exit Sub 'ligacao fechada sem pedido
            Dim pedido As String() = linha.Split(" "c)
            Dim host As String = ""
            Dim cabecalho As String = leitor.ReadLine()
            Do While cabecalho <> ""
                If cabecalho.ToLower().StartsWith("host:") Then host = cabecalho.Substring(5).Trim()
                cabecalho = leitor.ReadLine()
            Loop
            c.SoCabecalho = (pedido(0) = "HEAD")
            Dim url As Uri = If(pedido(1).StartsWith("/"), New Uri("http://" & host & pedido(1)), New Uri(pedido(1)))
            Try
                Select Case url.Host.ToLower()
                    Case "updates.example"
                        Atualizacoes(c, url.AbsolutePath)
                    Case "www.downloads.nl"
                        Musicas(c, url.AbsolutePath)
                    Case "www.radioreports.example"
                        If url.AbsolutePath.EndsWith(".php") Then
                            SyncLock pasta
                                File.AppendAllText(Path.Combine(pasta, "reports.log"), Uri.UnescapeDataString(url.PathAndQuery) & vbLf)
                            End SyncLock
                            c.Texto("OK")
                        End If
                End Select
                If Not c.Enviada Then c.Cabecalho("404 Not Found", 0)
            Catch ex As IOException
                Console.WriteLine(url.ToString & ": " & ex.Message)
            End Try
        End Using
    End Sub

    Private Class Resposta
        Public Fluxo As Stream
        Public SoCabecalho As Boolean
        Public Enviada As Boolean

        Public Sub Cabecalho(ByVal estado As String, ByVal tamanho As Long, Optional ByVal tipo As String = "text/html; charset=utf-8")
            Dim linhas As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & estado & vbCrLf & "Content-Type: " & tipo & vbCrLf &
                                                           "Content-Length: " & tamanho & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            Fluxo.Write(linhas, 0, linhas.Length)
            Enviada = True
        End Sub

        Public Sub Texto(ByVal s As String)
            Dim dados As Byte() = Encoding.UTF8.GetBytes(s)
            Cabecalho("200 OK", dados.Length)
            If Not SoCabecalho Then Fluxo.Write(dados, 0, dados.Length)
        End Sub
    End Class

    ' Estacoes do catalogo: nome, pais, stream, site, generos
    Private Function Estacoes() As String()()
        Return File.ReadAllLines(Path.Combine(pasta, "stations-catalogue.txt"), Encoding.UTF8).Where(Function(l) l <> "").Select(Function(l) l.Split(","c)).ToArray()
    End Function

    Private Sub Atualizacoes(ByVal c As Resposta, ByVal caminho As String)
        Dim paises = Estacoes().Select(Function(e) e(1)).Distinct()
        If caminho = "/app/ver.php" Then
            c.Texto("<HTML>" & vbLf & "<HEAD>" & vbLf & "<TITLE>Notiloo</TITLE>" & vbLf & "</HEAD>" & vbLf & "<BODY>" & vbLf &
                  versao & "," & versaoEstacoes & vbLf & "</BODY>" & vbLf & "</HTML>" & vbLf)
        ElseIf caminho = "/app/update.txt" Then
            c.Texto("Notiloo Internet Radio " & versao)
        ElseIf caminho = "/app/stations.txt" Then
            c.Texto(String.Join(vbLf, paises.Select(Function(p) "http://updates.example/app/stations/" & Uri.EscapeDataString(p) & ".mar")))
        ElseIf caminho.StartsWith("/app/stations/") AndAlso caminho.EndsWith(".mar") Then
            Dim pais As String = Uri.UnescapeDataString(Path.GetFileNameWithoutExtension(caminho))
            Dim linhas = Estacoes().Where(Function(e) e(1) = pais).Select(Function(e) String.Join(",", e.Select(AddressOf Cifra)))
            If linhas.Any() Then c.Texto(String.Join(vbLf, linhas) & vbLf)
        End If
    End Sub

    ' A cifra das listas de estacoes: cada codigo abaixo de 123 ganha 123, acima perde 123.
    Private Function Cifra(ByVal texto As String) As String
        Dim s As New StringBuilder
        For Each ch As Char In texto
            Dim codigo As Integer = Asc(ch)
            If codigo < 123 Then codigo += 123 Else If codigo > 123 Then codigo -= 123
            s.Append(Chr(codigo))
        Next
        Return s.ToString()
    End Function

    Private Sub Musicas(ByVal c As Resposta, ByVal caminho As String)
        Dim musicas As String() = File.ReadAllLines(Path.Combine(pasta, "songs-catalogue.txt"), Encoding.UTF8).Where(Function(l) l <> "").ToArray()
        Dim partes As String() = caminho.Split("/"c)
        If caminho.StartsWith("/results/mp3/") AndAlso partes.Length = 5 Then
            ' /results/mp3/PAGINA/PALAVRA+PALAVRA: cada palavra no artista ou no titulo
            Dim palavras As String() = Uri.UnescapeDataString(partes(4)).ToLower().Split(New Char() {"+"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim encontradas = Enumerable.Range(0, musicas.Length).Where(Function(i) palavras.All(Function(p) musicas(i).ToLower().Contains(p)))
            Dim pagina As New StringBuilder("<html><body>" & vbLf)
            For Each i As Integer In encontradas.Skip((CInt(partes(3)) - 1) * porPagina).Take(porPagina)
                pagina.Append("<a class=""mp3"" href=""http://www.downloads.nl/songs/" & i & ".mp3"">" & WebUtility.HtmlEncode(musicas(i)) & "</a>" & vbLf)
            Next
            c.Texto(pagina.Append("</body></html>" & vbLf).ToString())
        ElseIf caminho.StartsWith("/songs/") AndAlso caminho.EndsWith(".mp3") Then
            ' Bytes feitos aqui, enviados aos poucos para se ver o progresso
            Dim indice As Integer = CInt(Path.GetFileNameWithoutExtension(caminho))
            If indice < 0 OrElse indice >= musicas.Length Then Exit Sub
            c.Cabecalho("200 OK", tamanhoMusica, "audio/mpeg")
            If c.SoCabecalho Then Exit Sub
            Dim bloco(32 * 1024 - 1) As Byte
            For enviado As Integer = 0 To tamanhoMusica - 1 Step bloco.Length
                For j As Integer = 0 To bloco.Length - 1
                    bloco(j) = CByte((enviado + j + indice) Mod 251)
                Next
                c.Fluxo.Write(bloco, 0, bloco.Length)
                Threading.Thread.Sleep(60)
            Next
        End If
    End Sub
End Module
