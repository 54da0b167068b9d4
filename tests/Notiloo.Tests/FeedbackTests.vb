Imports System.IO

'Feedback, newsletter e tell-a-friend chegam ao servidor dos reports (jobs 17, 18 e 19)
Public Class FeedbackTests
    ''' <summary>
    ''' The server appends each .php request here, unescaped, as one line.
    ''' </summary>
    Private ReadOnly recebidos As String = Path.Combine(Pasta, "reports.log")

    <Fact>
    Public Sub SendsFeedbackOnlyOnceASubjectIsChosen()
        Prepara()
        Dim p = Servidor()
        Dim f = Abre()
        f.TabControl1.SelectedTab = f.TabPage4
        f.txt_name.Text = "Ana Silva"
        f.txt_email.Text = "ana@mail.example"
        f.txt_message.Text = "Great radio, thanks"
        f.btn_sendfeedback.PerformClick()
        Assert.Equal({"Please choose a subject."}, Mensagens)
        ' With no subject chosen, a prompt is shown and no request reaches the server.
        Assert.False(File.Exists(recebidos))
        ' Index 3 is the subject that appears as Suggestion in the request.
        f.combo_subject.SelectedIndex = 3
        f.btn_sendfeedback.PerformClick()
        ' Spaces and the @ appear as typed because the server unescapes the path and query before
        ' logging them.
        Assert.Equal({"/feedback.php?vnome=Ana Silva&vemail=ana@mail.example&vassunto=Suggestion&vmensagem=Great radio, thanks"}, File.ReadAllLines(recebidos))
        Assert.Equal("Thank you for your feedback!", Mensagens.Last())
        f.Close()
        Para(p)
    End Sub

    <Fact>
    Public Sub SubscribesToTheNewsletterOnce()
        Prepara()
        Dim p = Servidor()
        Dim f = Abre()
        f.TabControl1.SelectedTab = f.TabPage5
        f.txt_namenewsletter.Text = "Rui"
        f.txt_newsletter.Text = "rui@mail.example"
        f.btn_newsletter.PerformClick()
        Assert.Equal({"/newsletter.php?vnome=Rui&vemail=rui@mail.example"}, File.ReadAllLines(recebidos))
        ' The subscription is stored in radio.ini as Newsletter=1.
        Assert.Equal("1", New Notiloo.IniFile(Path.Combine(Pasta, "radio.ini")).GetString("Settings", "Newsletter", ""))
        Assert.False(f.btn_newsletter.Enabled)
        f.Close()
        ' Reopening the form checks that the disabled state comes from radio.ini and not from the
        ' form that was closed.
        f = Abre()
        Assert.False(f.btn_newsletter.Enabled)
        Assert.False(f.txt_namenewsletter.Enabled)
        Assert.False(f.txt_newsletter.Enabled)
        f.Close()
        Para(p)
    End Sub

    <Fact>
    Public Sub TellsAFriend()
        Prepara()
        Dim p = Servidor()
        Dim f = Abre()
        f.TabControl1.SelectedTab = f.TabPage6
        f.txt_name2.Text = "Rui"
        f.txt_email2.Text = "rui@mail.example"
        f.txt_friendname.Text = "Eva"
        f.txt_friendemail.Text = "eva@mail.example"
        f.btn_tellafriend.PerformClick()
        Assert.Equal({"/tellafriend.php?vnome=Rui&vemail=rui@mail.example&vamigo=Eva&vemailamigo=eva@mail.example"}, File.ReadAllLines(recebidos))
        f.Close()
        Para(p)
    End Sub
End Class
