Imports System.IO

'Estacoes por pais, pais por omissao, pesquisa, generos, favoritos e reports (jobs 4 a 7, 11 e 12)
Public Class StationsTests

    ''' <summary>
    ''' Reads column 0 of every grid row as the station name, so the asserts compare the listed
    ''' stations in display order.
    ''' </summary>
    Private Function Nomes(ByVal f As Notiloo.Form1) As String()
        Return f.lista.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' On open the form shows the stored default country's stations, joins a station's genres with
    ''' ", " in column 4, and shows the count as bare digits. Picking another country in paisbox
    ''' replaces the list, and column 1 then carries that country.
    ''' </summary>
    <Fact>
    Public Sub BrowsesTheDefaultCountryThenTheChosenOne()
        Prepara()
        Dim f = Abre()
        Assert.Equal({"Rádio Comercial", "RFM"}, Nomes(f))
        Assert.Equal("Pop, Hits", f.lista.Rows(0).Cells(4).Value)
        Assert.Equal("2", f.lblcontaestacoes.Text)
        f.paisbox.SelectedItem = "Spain"
        Assert.Equal({"Cadena SER", "Rock FM"}, Nomes(f))
        Assert.Equal("Spain", f.lista.Rows(1).Cells(1).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub OpensWithAnEmptyListWhenNoDefaultCountryIsStored()
        Prepara()
        ' Leaves radio.ini with a Settings section but no DefaultCountry key, so the form must
        ' start with an empty list.
        File.WriteAllText(Path.Combine(Pasta, "radio.ini"), "[Settings]" & vbCrLf)
        Dim f = Abre()
        Assert.Empty(Nomes(f))
        Assert.Equal("0", f.lblcontaestacoes.Text)
        ' With both grids empty, setting a default, adding a favourite and removing one must not
        ' throw and must leave the favourites count at zero.
        f.btn_setdefault.PerformClick()
        f.bntfav.PerformClick()
        f.TabControl1.SelectedTab = f.TabPage2
        f.bntremfav.PerformClick()
        Assert.Equal("Total Favorites: 0", f.lbl_fav.Text)
        f.paisbox.SelectedItem = "Spain"
        Assert.Equal({"Cadena SER", "Rock FM"}, Nomes(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub SetsTheShownCountryAsDefault()
        Prepara()
        Dim f = Abre()
        ' The default button is enabled only while the shown country differs from the stored one,
        ' and saving disables it again.
        Assert.False(f.btn_setdefault.Enabled)
        f.paisbox.SelectedItem = "Spain"
        Assert.True(f.btn_setdefault.Enabled)
        f.btn_setdefault.PerformClick()
        Assert.False(f.btn_setdefault.Enabled)
        ' Reads the ini back directly to check that the choice was written, then reopens the form
        ' to check that it is applied on start.
        Assert.Equal("Spain", New Notiloo.IniFile(Path.Combine(Pasta, "radio.ini")).GetString("Settings", "DefaultCountry", ""))
        f.Close()
        f = Abre()
        Assert.Equal("Spain", f.paisbox.SelectedItem)
        Assert.Equal({"Cadena SER", "Rock FM"}, Nomes(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchesEveryCountryByNameIgnoringShortQueries()
        Prepara()
        Dim f = Abre()
        ' A one-letter query does not search, so the default country's two stations stay listed.
        f.txtserach.Text = "r"
        f.bntsearch.PerformClick()
        Assert.Equal({"Rádio Comercial", "RFM"}, Nomes(f))
        ' Matching ignores case and accents: "RADIO" finds only "Rádio Comercial".
        f.txtserach.Text = "RADIO"
        f.bntsearch.PerformClick()
        Assert.Equal({"Rádio Comercial"}, Nomes(f))
        ' The search spans every country, so "fm" returns one default-country station and one
        ' Spanish station. Their order is not fixed, hence the sort.
        f.txtserach.Text = "fm"
        f.bntsearch.PerformClick()
        Assert.Equal({"RFM", "Rock FM"}, Nomes(f).OrderBy(Function(n) n).ToArray())
        Assert.Equal("2", f.lblcontaestacoes.Text)
        ' A query with no match leaves the list empty and disables its context menu until a
        ' country is chosen again.
        f.txtserach.Text = "zz"
        f.bntsearch.PerformClick()
        Assert.False(f.menu_lista.Enabled)
        f.paisbox.SelectedItem = "Spain"
        Assert.True(f.menu_lista.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub BrowsesByGenre()
        Prepara()
        Dim f = Abre()
        ' Genre entries carry a "- " prefix. Selecting one is not enough; the double-click
        ' browses, listing only the stations whose genres include it.
        f.generos.SelectedItem = "- Rock"
        Clica(f.generos, "OnMouseDoubleClick")
        Assert.Equal({"Rock FM"}, Nomes(f))
        Assert.Equal("Rock, Classic Rock", f.lista.Rows(0).Cells(4).Value)
        Assert.Equal("1", f.lblcontaestacoes.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddsRemovesSavesAndLoadsFavourites()
        Prepara()
        Dim f = Abre()
        ' Adding the same row twice must keep a single favourite. The menu item then adds row 0 as
        ' the second favourite.
        f.lista.CurrentCell = f.lista.Rows(1).Cells(0)
        f.bntfav.PerformClick()
        f.bntfav.PerformClick()
        Assert.Equal("Total Favorites: 1", f.lbl_fav.Text)
        f.lista.CurrentCell = f.lista.Rows(0).Cells(0)
        f.ToolStripMenuItem2.PerformClick()
        Assert.Equal(2, f.favoritos.Rows.Count)
        Assert.True(f.menu_fav.Enabled)
        ' Row 0 of the favourites is RFM, the first one added. Removing it leaves only Rádio
        ' Comercial, which the reload below expects.
        f.TabControl1.SelectedTab = f.TabPage2
        f.favoritos.CurrentCell = f.favoritos.Rows(0).Cells(0)
        f.bntremfav.PerformClick()
        Assert.Equal("Total Favorites: 1", f.lbl_fav.Text)
        ' Saving writes one line per favourite to fav.mar. On reopening, the name returns in
        ' column 0 and the URL in column 3.
        f.bntsavfav.PerformClick()
        Assert.Equal(1, File.ReadAllLines(Path.Combine(Pasta, "fav.mar")).Length)
        f.Close()
        f = Abre()
        Assert.Equal("Rádio Comercial", f.favoritos.Rows(0).Cells(0).Value)
        Assert.Equal("http://comercial.example", f.favoritos.Rows(0).Cells(3).Value)
        Assert.Equal("Total Favorites: 1", f.lbl_fav.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReportsANonWorkingStationAfterAYes()
        Prepara()
        Dim f = Abre()
        f.lista.CurrentCell = f.lista.Rows(1).Cells(0)
        ' With No the confirmation is the only message. With Yes the report adds a second one.
        Resposta = DialogResult.No
        f.ToolStripMenuItem9.PerformClick()
        Assert.Equal(1, Mensagens.Count)
        Resposta = DialogResult.Yes
        f.ToolStripMenuItem9.PerformClick()
        Assert.Equal(2, Mensagens.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub SimpleCryptEncodesWithoutCommasAndDecodesBack()
        Dim f As New Notiloo.Form1
        ' SimpleCrypt is its own inverse: applying it twice gives back the input, and its output
        ' holds no comma.
        Dim cifrado As String = f.SimpleCrypt("Rádio, Pop-Rock http://x.example")
        Assert.DoesNotContain(",", cifrado)
        Assert.NotEqual("Rádio, Pop-Rock http://x.example", cifrado)
        Assert.Equal("Rádio, Pop-Rock http://x.example", f.SimpleCrypt(cifrado))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub IniFileReadsMissingAndExistingKeysAndWritesNewOnes()
        Dim caminho As String = Path.Combine(Pasta, "teste.ini")
        ' Starts from a missing file, so GetString must return the supplied default.
        If File.Exists(caminho) Then File.Delete(caminho)
        Dim ini As New Notiloo.IniFile(caminho)
        Assert.Equal("x", ini.GetString("Settings", "DefaultCountry", "x"))
        ini.WriteString("Settings", "DefaultCountry", "Spain")
        ini.WriteString("Outra", "Chave", "1")
        ini.WriteString("Settings", "Newsletter", "1")
        ' Rewriting a key replaces its value in place. A new key joins the end of its existing
        ' section, and a new section goes at the end of the file, as the line-by-line check shows.
        ini.WriteString("Settings", "DefaultCountry", "Brazil")
        ' Section and key names match without regard to case, and a key is found only within its
        ' own section.
        Assert.Equal("Brazil", ini.GetString("settings", "defaultcountry", "x"))
        Assert.Equal("1", ini.GetString("Settings", "Newsletter", "x"))
        Assert.Equal("x", ini.GetString("Outra", "DefaultCountry", "x"))
        Assert.Equal({"[Settings]", "DefaultCountry=Brazil", "Newsletter=1", "[Outra]", "Chave=1"}, File.ReadAllLines(caminho))
    End Sub
End Class
