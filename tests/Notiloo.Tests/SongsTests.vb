Imports System.IO

'Pesquisa, tocar e gravar musicas (jobs 13, 14 e 15)
Public Class SongsTests

    ''' <summary>
    ''' Selects the songs tab, types the query and clicks search.
    ''' </summary>
    Private Sub Procura(ByVal f As Notiloo.Form1, ByVal consulta As String)
        f.TabControl1.SelectedTab = f.TabPage3
        f.txt_mp3.Text = consulta
        f.btn_mp3.PerformClick()
    End Sub

    <Fact>
    Public Sub ListsTheHitsOfThreePagesNumberedOn()
        Prepara()
        Dim p = Servidor()
        Dim f = Abre()
        Assert.False(f.memu_mp3.Enabled)
        Procura(f, "ana moura")
        ' The server returns 3 hits per page, so these 7 rows come from three pages (3, 3 and 1),
        ' numbered on from 1 without restarting at each page.
        Assert.Equal({"1", "2", "3", "4", "5", "6", "7"}, f.mp3list.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
        Assert.Equal("Ana Moura", f.mp3list.Rows(4).Cells(1).Value)
        Assert.Equal("Até ao Verão", f.mp3list.Rows(4).Cells(2).Value)
        ' The number in the link is the song's line in the server's song catalogue, not its row
        ' here, so row 6 points to song 6.
        Assert.Equal("http://www.downloads.nl/songs/6.mp3", f.mp3list.Rows(6).Cells(3).Value)
        Assert.Equal("Songs found: 7", f.lbl_songfound.Text)
        Assert.True(f.memu_mp3.Enabled)
        Procura(f, "moura mariza")
        ' Each word must appear in the same song; no song matches both names, so the grid is
        ' emptied and the menu is disabled again.
        Assert.Equal(0, f.mp3list.Rows.Count)
        Assert.Equal("Songs found: 0", f.lbl_songfound.Text)
        Assert.False(f.memu_mp3.Enabled)
        f.Close()
        Para(p)
    End Sub

    <Fact>
    Public Sub PlaysTheChosenSongFromTheMenu()
        Prepara()
        Dim p = Servidor()
        Dim f = Abre()
        Procura(f, "madredeus")
        f.mp3list.CurrentCell = f.mp3list.Rows(1).Cells(1)
        ' Plays the song in the current row, which is the second hit.
        f.ToolStripMenuItem7.PerformClick()
        Assert.Equal("http://www.downloads.nl/songs/8.mp3", f.mp.URL)
        ' The player goes through loading before Playing, so the label is polled rather than
        ' checked at once.
        Assert.True(Espera(Function() f.lbl_mpstatus.Text = "Playing"))
        Assert.Equal("Haja o Que Houver", f.lbl_biterate.Text)
        Assert.True(f.seekbar.Visible)
        Assert.True(f.btn_pause.Visible)
        f.Close()
        Para(p)
    End Sub

    <Fact>
    Public Sub SavesTheWholeSongIntoTheSongsFolder()
        Prepara()
        Dim p = Servidor()
        Dim musica As String = Path.Combine(Pasta, "Songs", "Mariza - Chuva.mp3")
        If File.Exists(musica) Then File.Delete(musica)
        Dim f = Abre()
        Procura(f, "chuva")
        f.ToolStripMenuItem8.PerformClick()
        Assert.True(f.savebox.Visible)
        Assert.Equal("Mariza - Chuva", f.lblsaving.Text)
        Assert.True(f.bntcancel.Enabled)
        ' The server sends the 1 MiB song in 32 KiB blocks with a 60 ms pause after each, which
        ' takes about two seconds and leaves time to see a value between 0 and 100.
        Assert.True(Espera(Function() f.pbProgress.Value > 0 AndAlso f.pbProgress.Value < 100))
        Assert.True(Espera(Function() f.lblstatus.Text = "Saved"))
        ' The saved file must match the server's song size byte for byte.
        Assert.Equal(1024 * 1024, New FileInfo(musica).Length)
        Assert.Equal("100%", f.lblPerc.Text)
        Assert.False(f.bntcancel.Enabled)
        f.Close()
        Para(p)
    End Sub

    <Fact>
    Public Sub CancelsASaveAndRefusesASecondWhileOneIsPending()
        Prepara()
        Dim p = Servidor()
        Dim f = Abre()
        Procura(f, "xutos")
        f.btn_moremp3.PerformClick()
        f.btn_moremp3.PerformClick()
        ' The second click only shows a message; just one message is expected, so the first save
        ' is not restarted or doubled.
        Assert.Equal({"Please wait until the song being saved is finished."}, Mensagens)
        f.bntcancel.PerformClick()
        Assert.True(Espera(Function() f.lblstatus.Text = "Cancelled"))
        Assert.False(f.bntcancel.Enabled)
        ' After a cancel a new save may start, so the pending save must have been cleared.
        f.btn_moremp3.PerformClick()
        Assert.Equal("Saving...", f.lblstatus.Text)
        f.bntcancel.PerformClick()
        Assert.True(Espera(Function() f.lblstatus.Text = "Cancelled"))
        f.Close()
        Para(p)
    End Sub
End Class
