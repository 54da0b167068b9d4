' Handlers for the main window of an internet radio player. Station lists come from per-country
' .mar files in the Stations folder, one station per line as five comma-separated fields encoded
' with SimpleCrypt; they fill the lista grid, and search by name or genre fills it the same way.
' Favorites live in the favoritos grid and in fav.mar, loaded at start and saved on close.
' Stations and found songs play through the mp control, and atocar holds the name now playing.
' Songs come from scraped result pages, and the shared client saves one song at a time, guarded by
' downloadstatus. Feedback, newsletter, tell-a-friend and report data go to the report server.
Imports System.IO
Imports System.Math
Imports System.Text


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'se modo=1 quer dizer que tocada as estacoes de radio, esconde as botoes

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Favorites are read first; ReadAllLines throws when fav.mar is missing, so that file must
        ' exist at start.
        carregafav()
        'Sem listas (primeiro arranque sem o servidor) a pasta fica vazia
        Directory.CreateDirectory(Application.StartupPath & "\Stations")
        ' The overload without an argument only fills paisbox with the country names; the overload
        ' with one loads stations.
        carregapais()
        Dim ini As IniFile
        Dim newsletter As String
        ini = New IniFile(Application.StartupPath & "\radio.ini")
        Dim pais As String = ini.GetString("Settings", "DefaultCountry", "")
        'Sem pais por omissao (ou sem a sua lista) a lista fica vazia ate se escolher um
        If File.Exists(Application.StartupPath & "\Stations\" & pais & ".mar") Then carregapais(pais) Else lblcontaestacoes.Text = "0"

        ' When pais is one of the items, this raises paisbox_SelectedIndexChanged, which clears
        ' lista, loads the same country again and sets btn_setdefault.
        paisbox.SelectedItem = pais

        memu_mp3.Enabled = False
        ' The favorites count is checked by comparing the label text, so the label format must
        ' match the string tested below.
        lbl_fav.Text = "Total Favorites: " & favoritos.Rows.Count.ToString
        If lbl_fav.Text = "Total Favorites: 0" Then
            menu_fav.Enabled = False
        Else
            menu_fav.Enabled = True
        End If

        'APAGA AQUI
        If File.Exists(Application.StartupPath & "\update.txt") Then
            File.Delete(Application.StartupPath & "\update.txt")
        End If

        'APAGA O FICHEIRO DAS RADIOS
        'APARTIR DA VERSAO 2.0 NAO È PRECISO
        If File.Exists(Application.StartupPath & "\stations.txt") Then
            File.Delete(Application.StartupPath & "\stations.txt")
        End If


        ' Index 0 of combo_subject is the entry btn_sendfeedback_Click treats as no subject
        ' chosen.
        combo_subject.SelectedIndex = 0

        ' The value "1" is written by btn_newsletter_Click after a subscription, so the newsletter
        ' fields stay disabled on later starts.
        newsletter = ini.GetString("Settings", "Newsletter", "")
        'Verifica se o utilizador ja se ragistou ou nao, se sim desactive
        If newsletter = "1" Then
            btn_newsletter.Enabled = False
            txt_namenewsletter.Enabled = False
            txt_newsletter.Enabled = False
        End If

        lbl_mpstatus.Text = "Stoped"
        ' The tray icon is shown only while the window is minimized; mainForm_Resize and
        ' NotifyIcon1_MouseClick switch it.
        NotifyIcon1.Visible = False

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Favorites are saved on every close, so changes persist even without pressing the save
        ' button.
        salvafav()
        NotifyIcon1.Visible = False
    End Sub

    ''' <summary>
    ''' Each line must split into at least five fields (name, country, stream URL, site, genres), or
    ''' indexing field 4 throws. Rows are appended to lista, so callers clear it first when they
    ''' want a fresh list.
    ''' </summary>
    Sub carregapais(ByVal paisstr As String)
        Dim splitstrings() As String = {""}
        Dim lines() As String = System.IO.File.ReadAllLines(Application.StartupPath & "\Stations\" & paisstr & ".mar", System.Text.Encoding.Default)
        For Each line In lines
            splitstrings = line.Split(New [Char]() {","c})


            ' SimpleCrypt maps character by character, so replacing the encoded dash with the
            ' encoded ", " turns dashes into ", " once decoded. For example, genres stored as
            ' rock-pop are shown as "rock, pop", keeping real commas out of the comma-separated
            ' line.
            splitstrings(4) = splitstrings(4).Replace(SimpleCrypt("-"), SimpleCrypt(", "))

            lista.Rows.Add(SimpleCrypt(splitstrings(0)), SimpleCrypt(splitstrings(1)), SimpleCrypt(splitstrings(2)), SimpleCrypt(splitstrings(3)), SimpleCrypt(splitstrings(4)))

        Next
        ' Setting this label raises lblcontaestacoes_TextChanged, which enables menu_lista only
        ' when the count is not "0".
        lblcontaestacoes.Text = lista.Rows.Count.ToString
    End Sub
    'Carrega a pais que foi escolhido no combobox
    Private Sub paisbox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles paisbox.SelectedIndexChanged
        ' carregapais only appends, so the previous country's rows are removed first.
        lista.Rows.Clear()
        Dim ini As IniFile
        carregapais(paisbox.SelectedItem.ToString)
        ini = New IniFile(Application.StartupPath & "\radio.ini")
        'Toda esta parte serve para verificar se already está definido como default ou não
        Dim pais As String = ini.GetString("Settings", "DefaultCountry", "")
        ' The button stays disabled while the shown country is already the saved default, so only
        ' a different choice can be saved.
        If pais = paisbox.SelectedItem.ToString Then
            btn_setdefault.Enabled = False
        Else
            btn_setdefault.Enabled = True
        End If
        '--------------------------------------
    End Sub
    Private Sub btn_setdefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_setdefault.Click
        ' With no country selected there is nothing to save.
        If paisbox.SelectedItem Is Nothing Then Exit Sub
        Dim ini As IniFile
        ini = New IniFile(Application.StartupPath & "\radio.ini")
        ini.WriteString("Settings", "DefaultCountry", paisbox.SelectedItem.ToString)
        btn_setdefault.Enabled = False
    End Sub

    'Procura em todas as estaçoes de radio
    Sub carregatudo(ByVal sstring As String)
        ' Runs search over every .mar file in turn, so matches from all countries accumulate in
        ' lista, which the callers clear beforehand.
        Dim dir = New DirectoryInfo(Application.StartupPath & "\Stations\")
        Dim files() As FileInfo = dir.GetFiles("*.mar")
        For Each f As FileInfo In files
            Dim pais As String
            ' The country name is the file name without its extension, the same form search uses
            ' to rebuild the path.
            pais = Replace(f.Name, f.Extension, "")
            search(pais, sstring)
        Next
    End Sub
    'Pesquisa as estações de radio
    Sub search(ByVal paisstr As String, ByVal sstring As String)
        Dim splitstrings() As String = {""}
        Dim verifica As String
        Dim lines() As String = System.IO.File.ReadAllLines(Application.StartupPath & "\Stations\" & paisstr & ".mar", System.Text.Encoding.Default)
        For Each line In lines
            splitstrings = line.Split(New [Char]() {","c})
            verifica = SimpleCrypt(splitstrings(0))

            verifica = verifica.Replace("á", "a")
            sstring = sstring.Replace("á", "a")

            If LCase(verifica).Contains(LCase(sstring)) Then
                splitstrings(4) = splitstrings(4).Replace(SimpleCrypt("-"), SimpleCrypt(", "))
                lista.Rows.Add(SimpleCrypt(splitstrings(0)), SimpleCrypt(splitstrings(1)), SimpleCrypt(splitstrings(2)), SimpleCrypt(splitstrings(3)), SimpleCrypt(splitstrings(4)))
            End If

        Next
        ' The count is written after each file, so the label ends with the total over all files
        ' searched.
        lblcontaestacoes.Text = lista.Rows.Count.ToString
    End Sub

    'Salva os favoritos
    Sub salvafav()
        Dim content As String
        If favoritos.Rows.Count = 0 Then
            For Each row As DataGridViewRow In favoritos.Rows
                ' Cell values are passed straight to SimpleCrypt as strings. An encoded comma is
                ' no longer a comma, so the ", " shown in the genre cell does not add fields.
                content += SimpleCrypt(row.Cells(0).Value) & "," & _
                SimpleCrypt(row.Cells(1).Value) & "," & _
                SimpleCrypt(row.Cells(2).Value) & "," & _
                SimpleCrypt(row.Cells(3).Value) & "," & _
                 SimpleCrypt(row.Cells(4).Value) & (ControlChars.NewLine)
            Next
            File.WriteAllText(Application.StartupPath & "\fav.mar", content, System.Text.Encoding.Default)
        Else
            For Each row As DataGridViewRow In favoritos.Rows
                content += SimpleCrypt(row.Cells(0).Value) & "," & _
                SimpleCrypt(row.Cells(1).Value) & "," & _
                SimpleCrypt(row.Cells(2).Value) & "," & _
                SimpleCrypt(row.Cells(3).Value) & "," & _
                 SimpleCrypt(row.Cells(4).Value) & (ControlChars.NewLine)
            Next
            File.WriteAllText(Application.StartupPath & "\fav.mar", content, System.Text.Encoding.Default)
        End If

    End Sub
    'Carrega os Favoritos Guardados
    Sub carregafav()
        Dim splitstrings() As String = {""}
        Dim lines() As String = System.IO.File.ReadAllLines(Application.StartupPath & "\fav.mar", System.Text.Encoding.Default)
        For Each line In lines
            splitstrings = line.Split(New [Char]() {","c})

            splitstrings(4) = splitstrings(4).Replace("-", ", ")
            favoritos.Rows.Add(SimpleCrypt(splitstrings(0)), SimpleCrypt(splitstrings(1)), SimpleCrypt(splitstrings(2)), SimpleCrypt(splitstrings(3)), SimpleCrypt(splitstrings(4)))
        Next

    End Sub
    'Adiciona o aos favoritos
    Private Sub bntfav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntfav.Click
        ' After adding, the count label and menu_fav are refreshed the same way Form1_Load does.
        adiciona_fav()
        lbl_fav.Text = "Total Favorites: " & favoritos.Rows.Count.ToString
        If lbl_fav.Text = "Total Favorites: 0" Then
            menu_fav.Enabled = False
        Else
            menu_fav.Enabled = True
        End If
    End Sub
    'Remove dos favoritos
    Private Sub bntremfav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntremfav.Click
        ' Without a selected favorite there is nothing to remove.
        If favoritos.CurrentRow Is Nothing Then Exit Sub
        favoritos.Rows.RemoveAt(favoritos.CurrentRow.Index)
        lbl_fav.Text = "Total Favorites: " & favoritos.Rows.Count.ToString
        If lbl_fav.Text = "Total Favorites: 0" Then
            menu_fav.Enabled = False
        Else
            menu_fav.Enabled = True
        End If
    End Sub

    Private Sub bntsavfav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntsavfav.Click
        salvafav()
    End Sub

    Sub lista_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lista.DoubleClick
        ' Errors inside this handler, for instance with no current row, do not propagate to the
        ' caller.
        On Error Resume Next
        Dim Myrow As Integer
        If lista.CurrentRow.Index <> -1 Then
            Dim Myidstr As String
            Myrow = lista.CurrentRow.Index
            ' CurrentCellAddress.X is the column of the clicked cell. Column 3 holds the station's
            ' site, and any other column starts playback.
            Select Case lista.CurrentCellAddress.X
                Case 3
                    Myidstr = lista.Item(3, Myrow).Value.ToString
                    vai_site(Myidstr)
                Case Else
                    ' play checks the column again and reads the stream URL from column 2.
                    play()
            End Select

        End If

    End Sub

    Private Sub favoritos_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles favoritos.DoubleClick
        On Error Resume Next
        Dim Myrow As Integer
        If favoritos.CurrentRow.Index <> -1 Then
            Dim Myidstr As String
            Myrow = favoritos.CurrentRow.Index
            Select Case favoritos.CurrentCellAddress.X
                Case 3
                    Myidstr = favoritos.Item(3, Myrow).Value.ToString
                    vai_site(Myidstr)
                Case Else
                    ' Same dispatch as lista_DoubleClick, but over the favorites grid and through
                    ' play2.
                    play2()
            End Select

        End If
    End Sub
    'Carrega todos os Paises para a combobox
    Sub carregapais()
        Dim myfile As String
        Dim dir = New DirectoryInfo(Application.StartupPath & "\Stations\")
        Dim files() As FileInfo = dir.GetFiles("*.mar")
        For Each f As FileInfo In files
            myfile = Replace(f.Name, f.Extension, "")
            paisbox.Items.Add(myfile)
        Next f
    End Sub

    Private Sub mainForm_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        'Minimizado vai para a tray
        If WindowState = FormWindowState.Minimized Then
            ' Hiding the window while minimized leaves only the tray icon, and a click on that
            ' icon restores the window.
            Visible = False
            NotifyIcon1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A single click and a double click both restore the window and hide the icon again.
    ''' </summary>
    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick, NotifyIcon1.MouseDoubleClick
        NotifyIcon1.Visible = False
        Visible = True
        WindowState = FormWindowState.Normal
    End Sub
    ''' <summary>
    ''' Each character is replaced through its code. Codes below 123 get 123 added and codes above
    ''' 123 get 123 subtracted, so applying the function twice returns the original for codes 0 to
    ''' 122 and 124 to 246. For example, "a" (97) becomes 220, and 220 becomes 97 again. The same
    ''' function both encodes and decodes.
    ''' </summary>
    Function SimpleCrypt(ByVal Text As String) As String
        Dim i As Long
        Dim EChar As String
        For i = 1 To Len(Text)
            If Asc(Mid(Text, i, 1)) < 123 Then
                EChar = Asc(Mid(Text, i, 1)) + 123
            ElseIf Asc(Mid(Text, i, 1)) > 123 Then
                EChar = Asc(Mid(Text, i, 1)) - 123
            End If
            ' The Mid statement replaces the character in place. Asc and Chr go through the system
            ' ANSI code page, matching the Encoding.Default used for the .mar files.
            Mid(Text, i, 1) = Chr(CLng(EChar))
        Next
        SimpleCrypt = Text
    End Function

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        play()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        adiciona_fav()
    End Sub

    ''' <summary>
    ''' Opens the site in column 3 of the selected station, the same as double-clicking that column.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim myrow As Integer
        Dim myidstr As String
        myrow = lista.CurrentRow.Index
        myidstr = lista.Item(3, myrow).Value.ToString
        vai_site(myidstr)
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim result As Integer
        ' The user confirms first, because a station that is silent now may only be off the air at
        ' this hour.
        result = MsgBox("Remember that the station maybe is not broadcasting at this time of the day." & vbCrLf _
               & "Report only if you see that is not working for several days." & vbCrLf _
               & "Report anyway?", _
                    MsgBoxStyle.YesNo, _
                    "Station Report")
        If result = MsgBoxResult.Yes Then
            Dim Myrow As Integer
            Dim nome As String
            Dim pais As String
            Myrow = lista.CurrentRow.Index
            nome = lista.Item(0, Myrow).Value.ToString
            pais = lista.Item(1, Myrow).Value.ToString

            ' Station name and country (columns 0 and 1) are escaped as query values and sent
            ' through the wb browser control.
            wb.Navigate("http://www.radioreports.example/report.php?vnome=" & Uri.EscapeDataString(nome) & "&vpais=" & Uri.EscapeDataString(pais))
        Else
        End If


    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        play2()
    End Sub

    ''' <summary>
    ''' Removes the selected favorite without saving; the change reaches fav.mar on the next save or
    ''' close.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If favoritos.CurrentRow Is Nothing Then Exit Sub
        favoritos.Rows.RemoveAt(favoritos.CurrentRow.Index)
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim myrow As Integer
        Dim myidstr As String
        myrow = favoritos.CurrentRow.Index
        myidstr = favoritos.Item(3, myrow).Value.ToString
        vai_site(myidstr)

    End Sub

    ''' <summary>
    ''' Column 3 opens the site in the default browser. Otherwise the stream URL in column 2 is
    ''' played, unless the station's name equals atocar. atocar is not reset by stopping, so
    ''' choosing the same station again does nothing, and btn_stop resumes it instead.
    ''' </summary>
    Sub play()
        On Error Resume Next
        Dim Myidstr As String
        Dim Myrow As Integer
        Myrow = lista.CurrentRow.Index
        Select Case lista.CurrentCellAddress.X
            Case 3
                Myidstr = lista.Item(3, Myrow).Value.ToString
                System.Diagnostics.Process.Start(Myidstr)
            Case Else
                If lista.Item(0, Myrow).Value.ToString = atocar Then
                    Exit Sub
                Else
                    mp.Ctlcontrols.stop()
                    Dim myurlstr As String
                    myurlstr = lista.Item(2, Myrow).Value.ToString
                    atocar = lista.Item(0, Myrow).Value.ToString
                    ' A live stream has no length, so the seek bar, the time label, the position
                    ' timer and the pause button are hidden and disabled. mode 1 marks radio
                    ' playback.
                    seekbar.Visible = False
                    lbl_tempo.Visible = False
                    pic_seek.Visible = False
                    mp.URL = myurlstr
                    Timer1.Enabled = False
                    btn_pause.Visible = False
                    mode = 1
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same as play, but reading the favorites grid, whose columns are laid out like lista's.
    ''' </summary>
    Sub play2()
        On Error Resume Next
        Dim Myidstr As String
        Dim Myrow As Integer
        Myrow = favoritos.CurrentRow.Index
        Select Case favoritos.CurrentCellAddress.X
            Case 3
                Myidstr = favoritos.Item(3, Myrow).Value.ToString
                System.Diagnostics.Process.Start(Myidstr)
            Case Else
                If favoritos.Item(0, Myrow).Value.ToString = atocar Then
                    Exit Sub
                Else
                    mp.Ctlcontrols.stop()
                    Dim myurlstr As String
                    myurlstr = favoritos.Item(2, Myrow).Value.ToString
                    atocar = favoritos.Item(0, Myrow).Value.ToString
                    seekbar.Visible = False
                    lbl_tempo.Visible = False
                    pic_seek.Visible = False
                    mp.URL = myurlstr
                    Timer1.Enabled = False
                    btn_pause.Visible = False
                    mode = 1

                End If
        End Select
    End Sub

    ''' <summary>
    ''' Plays the found song whose URL is in column 3 and stores its title from column 2 in atocar.
    ''' Unlike play, there is no same-name check, so choosing the song again restarts it.
    ''' </summary>
    Sub play3()
        On Error Resume Next
        Dim Myrow As Integer
        Dim Myidstr As String
        Myrow = mp3list.CurrentRow.Index
        mp.Ctlcontrols.stop()
        Myidstr = mp3list.Item(3, Myrow).Value.ToString
        atocar = mp3list.Item(2, Myrow).Value.ToString
        ' Songs have a length, so the seek bar, time label and pause button are shown. Timer1
        ' keeps them updated, and mode 2 marks song playback.
        seekbar.Visible = True
        mp.URL = Myidstr
        Timer1.Enabled = True
        lbl_tempo.Visible = True
        pic_seek.Visible = True
        btn_pause.Visible = True
        mode = 2
    End Sub

    ''' <summary>
    ''' Copies the selected station's five cells into the favorites. A station counts as already
    ''' there when some favorite has exactly the same name in column 0, compared case-sensitively,
    ''' and then nothing is added.
    ''' </summary>
    Sub adiciona_fav()
        Dim namestr As String
        Dim jatem As Long = 0
        If lista.CurrentRow Is Nothing Then Exit Sub
        If favoritos.Rows.Count = 0 Then
            favoritos.Rows.Add(lista.CurrentRow.Cells(0).Value, lista.CurrentRow.Cells(1).Value, lista.CurrentRow.Cells(2).Value, lista.CurrentRow.Cells(3).Value, lista.CurrentRow.Cells(4).Value)
        Else
            For Each row As DataGridViewRow In favoritos.Rows
                namestr = lista.CurrentRow.Cells(0).Value.ToString
                If row.Cells(0).Value.ToString = namestr Then
                    jatem = jatem + 1
                End If
            Next
            If jatem = 0 Then
                favoritos.Rows.Add(lista.CurrentRow.Cells(0).Value, lista.CurrentRow.Cells(1).Value, lista.CurrentRow.Cells(2).Value, lista.CurrentRow.Cells(3).Value, lista.CurrentRow.Cells(4).Value)
            End If
        End If
    End Sub

    Sub vai_site(ByVal surl As String)
        Dim fullurl As String = Nothing
        System.Diagnostics.Process.Start(surl)
        'Report URL
        surl = surl.Replace("http://", "")
        fullurl = "http://www.radioreports.example/vai.php?vsite=" & surl
        wb.Navigate(fullurl)
    End Sub

    Private Sub txtserach_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtserach.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key stops the Enter key press from being handled further by the text
            ' box. At least two characters are needed before a search runs.
            e.SuppressKeyPress = True
            If txtserach.Text.Length < 2 Then Return
            If txtserach.Text = "" Then Return

            ' carregatudo appends, so the grid is cleared first.
            lista.Rows.Clear()
            carregatudo(txtserach.Text)

        End If
    End Sub

    Private Sub bntsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntsearch.Click
        If txtserach.Text.Length < 2 Then Return
        If txtserach.Text = "" Then Return

        lista.Rows.Clear()
        carregatudo(txtserach.Text)
    End Sub

    Private Sub lblcontaestacoes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblcontaestacoes.TextChanged
        ' The station menu is disabled when a load or search finds nothing, and enabled again when
        ' one finds stations.
        If lblcontaestacoes.Text = "0" Then
            menu_lista.Enabled = False
        Else
            menu_lista.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Lists every station, from all countries, whose decoded genre field contains the
    ''' double-clicked genre, ignoring case. Any "- " is removed from the item text first. For
    ''' example, the item "- Pop" matches a field "Rock-Pop", which is then shown as "Rock, Pop".
    ''' </summary>
    Private Sub generos_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles generos.MouseDoubleClick

        Dim ficheiro As String
        Dim genero As String
        Dim myfile As String
        Dim splitstrings() As String = {""}
        '-------------------------------
        lista.Rows.Clear()
        Dim dir = New DirectoryInfo(Application.StartupPath & "\Stations\")
        Dim files() As FileInfo = dir.GetFiles("*.mar")
        For Each f As FileInfo In files
            myfile = Replace(f.Name, f.Extension, "")
            Dim lines() As String = System.IO.File.ReadAllLines(Application.StartupPath & "\Stations\" & myfile & ".mar", System.Text.Encoding.Default)
            For Each line In lines
                splitstrings = line.Split(New [Char]() {","c})
                genero = generos.SelectedItem.ToString
                genero = genero.Replace("- ", "")
                ficheiro = SimpleCrypt(splitstrings(4))

                If LCase(ficheiro).Contains(LCase(genero)) Then

                    ' Here the dash is replaced on the already decoded text, because the genre
                    ' field was decoded for the comparison.
                    ficheiro = ficheiro.Replace("-", ", ")

                    lista.Rows.Add(SimpleCrypt(splitstrings(0)), SimpleCrypt(splitstrings(1)), SimpleCrypt(splitstrings(2)), SimpleCrypt(splitstrings(3)), ficheiro)
                End If

            Next
        Next f
        lblcontaestacoes.Text = lista.Rows.Count.ToString
    End Sub

    Private Sub txt_mp3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_mp3.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            If txt_mp3.Text.Length < 2 Then Return
            If txt_mp3.Text = "" Then Return
            vaimp3()
        End If
    End Sub

    Private Sub btn_mp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_mp3.Click
        If txt_mp3.Text.Length < 2 Then Return
        If txt_mp3.Text = "" Then Return
        vaimp3()
    End Sub

    ''' <summary>
    ''' Spaces in the query become "+" in the URL path. The numero counter restarts at 1, and result
    ''' pages 1, 2 and 3 are fetched one after another. Each getHtml call blocks until its page is
    ''' downloaded, so the window does not respond meanwhile.
    ''' </summary>
    Sub vaimp3()
        stringactual = txt_mp3.Text
        stringactual = stringactual.Replace(" ", "+")
        numero = 1
        pagina = 1
        mp3list.Rows.Clear()

        getHtml("http://www.downloads.nl/results/mp3/1/" & stringactual)
        getHtml("http://www.downloads.nl/results/mp3/2/" & stringactual)
        getHtml("http://www.downloads.nl/results/mp3/3/" & stringactual)

    End Sub

    Private Sub btn_moremp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_moremp3.Click, ToolStripMenuItem8.Click
        baixamusica()
    End Sub

    ''' <summary>
    ''' Columns of mp3list are number, artist, song and URL. An empty URL cell means nothing to
    ''' save. getsong receives the URL, the artist and the song title, in that order.
    ''' </summary>
    Sub baixamusica()
        Dim Mystring As String
        Dim Myurlstr As String
        Dim nameurlstr As String
        Mystring = mp3list.CurrentRow.Cells(3).Value.ToString
        If Mystring = "" Then Exit Sub
        nameurlstr = mp3list.CurrentRow.Cells(1).Value.ToString
        Myurlstr = mp3list.CurrentRow.Cells(2).Value.ToString
        getsong(Mystring, nameurlstr, Myurlstr)
    End Sub

    Private Sub mp3list_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mp3list.DoubleClick, ToolStripMenuItem7.Click
        ' With no rows there is nothing to play, and play3 reads the current row.
        If mp3list.RowCount = 0 Then Exit Sub
        play3()
    End Sub

    'Le uma pagina de resultados e junta uma linha por musica: N., artista, musica e o URL
    Sub getHtml(ByVal url As String)
        ' In the pattern, group 1 is the link, group 2 the artist and group 3 the title. The
        ' artist ends at the first " - ", so "A - B - Live" gives artist "A" and title "B - Live".
        ' numero keeps counting across the three pages, so the numbering runs on.
        Dim wc As New System.Net.WebClient
        Dim html As String = wc.DownloadString(url)
        For Each m As RegularExpressions.Match In RegularExpressions.Regex.Matches(html, "<a class=""mp3"" href=""([^""]*)"">(.*?) - (.*?)</a>")
            mp3list.Rows.Add(numero, System.Net.WebUtility.HtmlDecode(m.Groups(2).Value), System.Net.WebUtility.HtmlDecode(m.Groups(3).Value), m.Groups(1).Value)
            numero = numero + 1
        Next
        lbl_songfound.Text = "Songs found: " & mp3list.Rows.Count
        ' The mp3 menu is usable only while there are songs in the list.
        memu_mp3.Enabled = mp3list.Rows.Count > 0
    End Sub

    'Guarda a musica na pasta Songs; o client so faz um pedido de cada vez
    Sub getsong(ByVal url As String, ByVal artista As String, ByVal musica As String)
        ' downloadstatus is 1 while client is saving and is set back to 0 in
        ' client_DownloadFileCompleted, so a second request is refused instead of starting another
        ' download on the same client.
        If downloadstatus = 1 Then
            MsgBox("Please wait until the song being saved is finished.")
            Exit Sub
        End If
        Directory.CreateDirectory(Application.StartupPath & "\Songs")
        savebox.Visible = True
        lblsaving.Text = artista & " - " & musica
        lblstatus.Text = "Saving..."
        pbProgress.Value = 0
        lblPerc.Text = "0%"
        bntcancel.Enabled = True
        downloadstatus = 1
        ' The file is named "artist - song.mp3" in the Songs folder, created just above. Progress
        ' and completion arrive through the two client handlers below.
        client.DownloadFileAsync(New Uri(url), Application.StartupPath & "\Songs\" & artista & " - " & musica & ".mp3")
    End Sub

    Private Sub client_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        ' ProgressPercentage is 0 to 100, matching the progress bar's range as set in getsong and
        ' on completion.
        pbProgress.Value = e.ProgressPercentage
        lblPerc.Text = e.ProgressPercentage & "%"
    End Sub

    Private Sub client_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        ' The flag and the cancel button are reset for every outcome (cancelled, failed or
        ' finished), so a new save is always allowed afterwards.
        downloadstatus = 0
        bntcancel.Enabled = False
        If e.Cancelled Then
            lblstatus.Text = "Cancelled"
        ElseIf e.Error IsNot Nothing Then
            lblstatus.Text = "Error: " & e.Error.Message
        Else
            lblstatus.Text = "Saved"
            pbProgress.Value = 100
            lblPerc.Text = "100%"
        End If
    End Sub

    Private Sub bntcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntcancel.Click
        ' After CancelAsync, client_DownloadFileCompleted runs with Cancelled set and shows
        ' "Cancelled".
        client.CancelAsync()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The folder is created first, so opening it works even before any song was saved.
        Directory.CreateDirectory(Application.StartupPath & "\Songs")
        Process.Start(Application.StartupPath & "\Songs")
    End Sub

    'Mostra o estado do player: 1 parado, 2 pausa, 3 a tocar, 6 a carregar, 8 fim
    Private Sub mp_PlayStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles mp.PlayStateChange
        Select Case e.newState
            Case 1
                lbl_mpstatus.Text = "Stoped"
            Case 2
                lbl_mpstatus.Text = "Paused"
            Case 3
                lbl_mpstatus.Text = "Playing"
            Case 6
                lbl_mpstatus.Text = "Buffering"
            Case 8
                lbl_mpstatus.Text = "Ended"
        End Select
        ' The second label shows the playing name from atocar in every state except stopped.
        If e.newState = 1 Then lbl_biterate.Text = "Stoped" Else lbl_biterate.Text = atocar
        pic_bufering.Visible = (e.newState = 6)
        pic_playing.Visible = (e.newState = 3)
        ' btn_stop's image follows the same states that btn_stop_Click uses to decide between
        ' stopping (playing or buffering) and playing.
        If e.newState = 3 Or e.newState = 6 Then btn_stop.ImageIndex = 11 Else btn_stop.ImageIndex = 10
        If e.newState = 2 Then btn_pause.ImageIndex = 13 Else btn_pause.ImageIndex = 12
    End Sub

    Private Sub btn_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stop.Click
        ' One button toggles: states 3 (playing) and 6 (buffering) stop, and any other state
        ' starts playback again.
        If mp.playState = 3 Or mp.playState = 6 Then
            mp.Ctlcontrols.stop()
        Else
            mp.Ctlcontrols.play()
        End If
    End Sub

    Private Sub btn_pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_pause.Click
        ' State 2 is paused, so pressing again resumes playback, and any other state pauses it.
        If mp.playState = 2 Then
            mp.Ctlcontrols.play()
        Else
            mp.Ctlcontrols.pause()
        End If
    End Sub

    Private Sub brn_mute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brn_mute.Click
        mp.settings.mute = Not mp.settings.mute
        ' The image index follows the new mute state: 9 when muted, 8 otherwise.
        If mp.settings.mute Then brn_mute.ImageIndex = 9 Else brn_mute.ImageIndex = 8
    End Sub

    'Musicas: a barra e o tempo seguem a posicao
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The seek bar shows the position as a percent of the duration, capped at 100. For
        ' example, 90 s of 180 s gives 50 and "01:30 / 03:00". While the duration is still 0, the
        ' bar is left unchanged.
        Dim total As Double = mp.currentMedia.duration
        Dim actual As Double = mp.Ctlcontrols.currentPosition
        If total > 0 Then seekbar.Value = Min(100, CInt(actual * 100 / total))
        lbl_tempo.Text = tempo(actual) & " / " & tempo(total)
    End Sub

    ''' <summary>
    ''' Whole minutes and seconds, two digits each. Minutes do not roll into hours, so 3725 s gives
    ''' "62:05".
    ''' </summary>
    Function tempo(ByVal segundos As Double) As String
        tempo = Format(Int(segundos) \ 60, "00") & ":" & Format(Int(segundos) Mod 60, "00")
    End Function

    Private Sub pic_facebooklogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_facebooklogo.Click
        Process.Start("http://www.facebook.example/notiloo")
    End Sub

    Private Sub pic_twitterlogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_twitterlogo.Click
        Process.Start("http://twitter.example/notiloo")
    End Sub

    Private Sub pic_superdownloads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_superdownloads.Click
        Process.Start("http://www.superdownloads.example/download/ytuber")
    End Sub

    Private Sub bnt_licence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnt_licence.Click
        Process.Start("http://www.fenmefen.example/notiloo/licence")
    End Sub

    Private Sub pic_paypal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_paypal.Click
        Process.Start("http://www.paypal.example/donate?business=notiloo@fenmefen.example&item_name=Notiloo")
    End Sub

    'Envia para o servidor dos reports com um WebClient proprio (o client pode estar a gravar)
    Sub envia(ByVal url As String)
        ' The response is discarded. The call blocks until the server answers, and any network
        ' exception reaches the handler that called it.
        Dim wc As New System.Net.WebClient
        wc.DownloadString(url)
    End Sub

    Private Sub btn_sendfeedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sendfeedback.Click
        ' Index 0 is not a real subject, so a subject must be chosen and a message written before
        ' anything is sent.
        If combo_subject.SelectedIndex = 0 Then
            MsgBox("Please choose a subject.")
            Exit Sub
        End If
        If txt_message.Text = "" Then
            MsgBox("Please write a message.")
            Exit Sub
        End If
        ' Every field is escaped as a query value. Name and email may be empty.
        envia("http://www.radioreports.example/feedback.php?vnome=" & Uri.EscapeDataString(txt_name.Text) & "&vemail=" & Uri.EscapeDataString(txt_email.Text) _
              & "&vassunto=" & Uri.EscapeDataString(combo_subject.SelectedItem.ToString) & "&vmensagem=" & Uri.EscapeDataString(txt_message.Text))
        MsgBox("Thank you for your feedback!")
    End Sub

    Private Sub btn_newsletter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_newsletter.Click
        envia("http://www.radioreports.example/newsletter.php?vnome=" & Uri.EscapeDataString(txt_namenewsletter.Text) & "&vemail=" & Uri.EscapeDataString(txt_newsletter.Text))
        Dim ini As New IniFile(Application.StartupPath & "\radio.ini")
        ' The flag is written only after envia returns, so a failed send leaves the fields enabled
        ' on the next start.
        ini.WriteString("Settings", "Newsletter", "1")
        btn_newsletter.Enabled = False
        txt_namenewsletter.Enabled = False
        txt_newsletter.Enabled = False
        MsgBox("Thank you for subscribing!")
    End Sub

    Private Sub btn_tellafriend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_tellafriend.Click
        ' The four fields are sent escaped and without checks, so empty values are sent as they
        ' are.
        envia("http://www.radioreports.example/tellafriend.php?vnome=" & Uri.EscapeDataString(txt_name2.Text) & "&vemail=" & Uri.EscapeDataString(txt_email2.Text) _
              & "&vamigo=" & Uri.EscapeDataString(txt_friendname.Text) & "&vemailamigo=" & Uri.EscapeDataString(txt_friendemail.Text))
        MsgBox("Thank you for recommending Notiloo Internet Radio!")
    End Sub

End Class
