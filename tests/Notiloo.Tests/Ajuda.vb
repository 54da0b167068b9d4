Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Ajudas dos testes: os ficheiros de dados, o Form1 aberto como o programa o abre, o servidor
'stub, e as caixas de mensagem respondidas.
Module Ajuda
    ''' <summary>
    ''' Folder the program under test starts from; radio.ini, fav.mar, the Stations folder,
    ''' reports.log and the server executable are all looked up here.
    ''' </summary>
    Public ReadOnly Pasta As String = Application.StartupPath
    ''' <summary>
    ''' File whose path is handed to child processes in XDG_OPEN_LOG by the module constructor.
    ''' </summary>
    Public ReadOnly Browser As String = Path.Combine(Pasta, "xdg-open.log")
    ''' <summary>
    ''' Text of each message box the timer has answered, in the order they appeared; Prepara empties
    ''' it.
    ''' </summary>
    Public Mensagens As New List(Of String)
    ''' <summary>
    ''' Result given to every message box the timer finds; Prepara sets it back to OK.
    ''' </summary>
    Public Resposta As DialogResult = DialogResult.OK
    ''' <summary>
    ''' Proxy address set by Servidor, kept so a test can pass it on to a separate process.
    ''' </summary>
    Public Proxy As String
    Private WithEvents relogio As Timer

    Private ReadOnly servidores As New List(Of Process)

    ''' <summary>
    ''' Runs once, before the module is first used: putting Pasta first on PATH, with the Unix ':'
    ''' separator, means an executable placed there is found before any other of the same name.
    ''' </summary>
    Sub New()
        Environment.SetEnvironmentVariable("PATH", Pasta & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", Browser)
        'Um teste que falha nao chega a parar o seu servidor: param todos no fim
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() servidores.Where(Function(s) Not s.HasExited).ToList().ForEach(Sub(s) s.Kill())
    End Sub

    'Estacoes de Portugal e Espanha, radio.ini com Portugal por omissao e favoritos vazios
    Sub Prepara()
        ' This Form1 is built only so its SimpleCrypt can encode the station files, and it is
        ' disposed once they are written.
        Dim cifra As New Notiloo.Form1
        ' Deleting the whole folder removes lists left by earlier tests, such as the extra country
        ' fetched in a splash test, so each test starts with just these two countries.
        If Directory.Exists(Path.Combine(Pasta, "Stations")) Then Directory.Delete(Path.Combine(Pasta, "Stations"), True)
        Directory.CreateDirectory(Path.Combine(Pasta, "Stations"))
        Escreve(cifra, "Portugal", "Rádio Comercial,Portugal,http://stream.example/comercial,http://comercial.example,Pop-Hits",
                                   "RFM,Portugal,http://stream.example/rfm,http://rfm.example,Dance")
        Escreve(cifra, "Spain", "Cadena SER,Spain,http://stream.example/ser,http://ser.example,News",
                                "Rock FM,Spain,http://stream.example/rockfm,http://rockfm.example,Rock-Classic Rock")
        ' radio.ini is rewritten with only DefaultCountry, so StationVersion and Newsletter from a
        ' previous test are gone.
        File.WriteAllText(Path.Combine(Pasta, "radio.ini"), "[Settings]" & vbCrLf & "DefaultCountry=Portugal" & vbCrLf)
        File.WriteAllText(Path.Combine(Pasta, "fav.mar"), "")
        cifra.Dispose()
        Mensagens.Clear()
        Resposta = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Each line is split at commas, each field is passed through SimpleCrypt on its own, and the
    ''' fields are joined again with commas; a field that contains a comma would therefore be split
    ''' in two.
    ''' </summary>
    Sub Escreve(ByVal cifra As Notiloo.Form1, ByVal pais As String, ParamArray linhas() As String)
        File.WriteAllLines(Path.Combine(Pasta, "Stations", pais & ".mar"),
                           linhas.Select(Function(l) String.Join(",", l.Split(","c).Select(Function(c) cifra.SimpleCrypt(c)))), Text.Encoding.Default)
    End Sub

    Function Abre() As Notiloo.Form1
        Dim f As New Notiloo.Form1
        f.Show()
        ' DoEvents lets the form's pending startup messages run before the test touches it.
        Application.DoEvents()
        ' The timer is made on the first Abre and then left running for the whole run, so message
        ' boxes opened later are still answered.
        If relogio Is Nothing Then relogio = New Timer With {.Interval = 100, .Enabled = True}
        Return f
    End Function

    'Processa os eventos ate a condicao se cumprir
    Function Espera(ByVal condicao As Func(Of Boolean), Optional ByVal segundos As Integer = 15) As Boolean
        ' Pumps events every 20 ms until the condition holds or the time runs out, and returns the
        ' condition's last value, so the caller asserts on the result instead of on a timeout.
        Dim fim As Date = Now.AddSeconds(segundos)
        Do Until condicao() OrElse Now > fim
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condicao()
    End Function

    'Responde as caixas de mensagem abertas e guarda o texto
    Private Sub relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles relogio.Tick
        ' ToArray takes a copy because giving a form a DialogResult closes it, which changes
        ' OpenForms while it is being looped over.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                ' The type name and the text field are private members of the WinForms
                ' implementation the tests run on, so they are read by reflection.
                Mensagens.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Resposta
            End If
        Next
    End Sub

    ''' <summary>
    ''' Calls a protected On... handler by reflection; any method whose name starts with OnMouse
    ''' gets a single left click at 0,0, every other method gets EventArgs.Empty.
    ''' </summary>
    Sub Clica(ByVal c As Object, Optional ByVal metodo As String = "OnClick")
        Dim args As Object = EventArgs.Empty
        If metodo.StartsWith("OnMouse") Then args = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        c.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(c, {args})
    End Sub

    'O servidor stub numa porta livre, usado como proxy
    Function Servidor(Optional ByVal versao As String = "2", Optional ByVal versaoEstacoes As String = "1") As Process
        ' Port 0 makes the system choose a free port; the listener is stopped at once so the
        ' server process can bind to that port.
        Dim livre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        livre.Start()
        Dim porta As Integer = CType(livre.LocalEndpoint, Net.IPEndPoint).Port
        livre.Stop()
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", String.Join(" ", Path.Combine(Pasta, "StubServer.exe"), porta, versao, versaoEstacoes)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Waiting for the server's first output line means it is already listening before any
        ' request is sent.
        p.StandardOutput.ReadLine()
        servidores.Add(p)
        Proxy = "http://127.0.0.1:" & porta
        ' This routes WebRequest calls made in this test process through the server; a child
        ' process needs Proxy passed to it separately.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy(Proxy)
        ' Removing the old log means a test sees only the reports made after its own server
        ' started.
        If File.Exists(Path.Combine(Pasta, "reports.log")) Then File.Delete(Path.Combine(Pasta, "reports.log"))
        Return p
    End Function

    Sub Para(ByVal p As Process)
        p.Kill()
        ' Waiting for the exit ensures the old server is gone before the next test starts another
        ' one.
        p.WaitForExit()
    End Sub
End Module
