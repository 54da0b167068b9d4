Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento que se segue é solicitado pelo Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique utilizando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lista = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.menu_lista = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.bntsearch = New System.Windows.Forms.Button
        Me.mp = New AxWMPLib.AxWindowsMediaPlayer
        Me.bntfav = New System.Windows.Forms.Button
        Me.paisbox = New System.Windows.Forms.ComboBox
        Me.lblcontaestacoes = New System.Windows.Forms.Label
        Me.txtserach = New System.Windows.Forms.TextBox
        Me.bntremfav = New System.Windows.Forms.Button
        Me.bntsavfav = New System.Windows.Forms.Button
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.generos = New System.Windows.Forms.ListBox
        Me.favoritos = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewLinkColumn1 = New System.Windows.Forms.DataGridViewLinkColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.menu_fav = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.lbl_stationsfound = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.countrybox = New System.Windows.Forms.GroupBox
        Me.btn_setdefault = New System.Windows.Forms.Button
        Me.lbl_stationsearch = New System.Windows.Forms.Label
        Me.genresbox = New System.Windows.Forms.GroupBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ico_favoritestations = New System.Windows.Forms.PictureBox
        Me.lbl_favoritestation = New System.Windows.Forms.Label
        Me.lbl_fav = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ico_songsearch = New System.Windows.Forms.PictureBox
        Me.lbl_songsearch = New System.Windows.Forms.Label
        Me.lbl_songfound = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.savebox = New System.Windows.Forms.GroupBox
        Me.bntcancel = New System.Windows.Forms.Button
        Me.lblstatus = New System.Windows.Forms.Label
        Me.lblsaving = New System.Windows.Forms.Label
        Me.pbProgress = New System.Windows.Forms.ProgressBar
        Me.lblPerc = New System.Windows.Forms.Label
        Me.btn_moremp3 = New System.Windows.Forms.Button
        Me.mp3list = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.memu_mp3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.txt_mp3 = New System.Windows.Forms.TextBox
        Me.btn_mp3 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.lbl_feedbackdescr = New System.Windows.Forms.Label
        Me.ico_feedback = New System.Windows.Forms.PictureBox
        Me.lbl_feedback = New System.Windows.Forms.Label
        Me.lbl_char = New System.Windows.Forms.Label
        Me.btn_sendfeedback = New System.Windows.Forms.Button
        Me.lbl_message = New System.Windows.Forms.Label
        Me.lbl_sub = New System.Windows.Forms.Label
        Me.lbl_email = New System.Windows.Forms.Label
        Me.lbl_name = New System.Windows.Forms.Label
        Me.txt_message = New System.Windows.Forms.TextBox
        Me.txt_email = New System.Windows.Forms.TextBox
        Me.txt_name = New System.Windows.Forms.TextBox
        Me.combo_subject = New System.Windows.Forms.ComboBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.lbl_subiscrinewsletter = New System.Windows.Forms.Label
        Me.lbl_joinus = New System.Windows.Forms.Label
        Me.ico_newsletter = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lbl_newsletter = New System.Windows.Forms.Label
        Me.lbl_social = New System.Windows.Forms.Label
        Me.lbl_emailnews = New System.Windows.Forms.Label
        Me.lbl_namenews = New System.Windows.Forms.Label
        Me.txt_namenewsletter = New System.Windows.Forms.TextBox
        Me.btn_newsletter = New System.Windows.Forms.Button
        Me.txt_newsletter = New System.Windows.Forms.TextBox
        Me.pic_twitterlogo = New System.Windows.Forms.PictureBox
        Me.pic_facebooklogo = New System.Windows.Forms.PictureBox
        Me.pic_dividersocial = New System.Windows.Forms.PictureBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txt_friendemail = New System.Windows.Forms.TextBox
        Me.txt_name2 = New System.Windows.Forms.TextBox
        Me.lbl_recommendfriend = New System.Windows.Forms.Label
        Me.txt_email2 = New System.Windows.Forms.TextBox
        Me.ico_tellafriend = New System.Windows.Forms.PictureBox
        Me.txt_friendname = New System.Windows.Forms.TextBox
        Me.lbl_tellafriend = New System.Windows.Forms.Label
        Me.btn_tellafriend = New System.Windows.Forms.Button
        Me.lbl_friendsemail = New System.Windows.Forms.Label
        Me.lbl_youremail = New System.Windows.Forms.Label
        Me.lbl_yourname = New System.Windows.Forms.Label
        Me.lbl_friendsname = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.ico_about = New System.Windows.Forms.PictureBox
        Me.pic_dividerabout = New System.Windows.Forms.PictureBox
        Me.bnt_licence = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_or = New System.Windows.Forms.Label
        Me.lbl_downloadnow = New System.Windows.Forms.Label
        Me.pic_fenmefen = New System.Windows.Forms.PictureBox
        Me.pic_superdownloads = New System.Windows.Forms.PictureBox
        Me.lbl_ytuberabout = New System.Windows.Forms.Label
        Me.lbl_ytuber = New System.Windows.Forms.Label
        Me.pic_ytuber = New System.Windows.Forms.PictureBox
        Me.lnl_fenmefen = New System.Windows.Forms.LinkLabel
        Me.lbl_morestuff = New System.Windows.Forms.Label
        Me.lbl_notiloo = New System.Windows.Forms.Label
        Me.lbl_copy = New System.Windows.Forms.Label
        Me.pic_logo = New System.Windows.Forms.PictureBox
        Me.lbl_about = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.icon_paypal = New System.Windows.Forms.PictureBox
        Me.lbl_donate = New System.Windows.Forms.Label
        Me.lbl_clickonimage = New System.Windows.Forms.Label
        Me.pic_paypal = New System.Windows.Forms.PictureBox
        Me.lbl_thankyou = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.wb = New System.Windows.Forms.WebBrowser
        Me.lbl_mpstatus = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.brn_mute = New System.Windows.Forms.Button
        Me.btn_stop = New System.Windows.Forms.Button
        Me.lbl_biterate = New System.Windows.Forms.Label
        Me.pic_playing = New System.Windows.Forms.PictureBox
        Me.pic_bufering = New System.Windows.Forms.PictureBox
        Me.btn_pause = New System.Windows.Forms.Button
        Me.seekbar = New System.Windows.Forms.TrackBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_tempo = New System.Windows.Forms.Label
        Me.pic_seek = New System.Windows.Forms.PictureBox
        Me.lbl_seachbysong = New System.Windows.Forms.Label
        Me.lblemail2 = New System.Windows.Forms.Label
        Me.lbl_status2 = New System.Windows.Forms.Label
        Me.lbl_playing = New System.Windows.Forms.Label
        CType(Me.lista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu_lista.SuspendLayout()
        CType(Me.mp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.favoritos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu_fav.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.countrybox.SuspendLayout()
        Me.genresbox.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ico_favoritestations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.ico_songsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.savebox.SuspendLayout()
        CType(Me.mp3list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.memu_mp3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.ico_feedback, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.ico_newsletter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_twitterlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_facebooklogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_dividersocial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.ico_tellafriend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.ico_about, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_dividerabout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_fenmefen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_superdownloads, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_ytuber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.icon_paypal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_paypal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_playing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_bufering, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seekbar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_seek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lista
        '
        Me.lista.AllowUserToAddRows = False
        Me.lista.AllowUserToDeleteRows = False
        Me.lista.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lista.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lista.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.lista.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lista.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lista.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.lista.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.[Disable]
        Me.lista.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lista.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.lista.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.lista.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.lista.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.lista.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.lista.Location = New System.Drawing.Point(155, 44)
        Me.lista.MultiSelect = False
        Me.lista.Name = "lista"
        Me.lista.ReadOnly = True
        Me.lista.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lista.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.lista.RowHeadersVisible = False
        Me.lista.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.lista.RowTemplate.ContextMenuStrip = Me.menu_lista
        Me.lista.RowTemplate.ReadOnly = True
        Me.lista.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lista.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lista.ShowCellErrors = False
        Me.lista.ShowCellToolTips = False
        Me.lista.ShowEditingIcon = False
        Me.lista.ShowRowErrors = False
        Me.lista.Size = New System.Drawing.Size(609, 296)
        Me.lista.TabIndex = 0
        Me.lista.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.HeaderText = "Radio Station"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column2.HeaderText = "Country"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Width = 68
        '
        'Column3
        '
        Me.Column3.HeaderText = "stream"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Visible = False
        '
        'Column4
        '
        Me.Column4.HeaderText = "Web Site"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'Column5
        '
        Me.Column5.HeaderText = "Genre"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'menu_lista
        '
        Me.menu_lista.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem9})
        Me.menu_lista.Name = "menu_lista"
        Me.menu_lista.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.menu_lista.ShowItemToolTips = False
        Me.menu_lista.Size = New System.Drawing.Size(224, 92)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripMenuItem1.Text = "Play"
        Me.ToolStripMenuItem1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripMenuItem2.Text = "Add to Favorites"
        Me.ToolStripMenuItem2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripMenuItem3.Text = "Visit Website"
        Me.ToolStripMenuItem3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(223, 22)
        Me.ToolStripMenuItem9.Text = "Report Non-working Station"
        Me.ToolStripMenuItem9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bntsearch
        '
        Me.bntsearch.Image = CType(resources.GetObject("bntsearch.Image"), System.Drawing.Image)
        Me.bntsearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bntsearch.Location = New System.Drawing.Point(655, 10)
        Me.bntsearch.Name = "bntsearch"
        Me.bntsearch.Size = New System.Drawing.Size(73, 28)
        Me.bntsearch.TabIndex = 1
        Me.bntsearch.TabStop = False
        Me.bntsearch.Text = "Search"
        Me.bntsearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bntsearch.UseVisualStyleBackColor = True
        '
        'mp
        '
        Me.mp.Enabled = True
        Me.mp.Location = New System.Drawing.Point(17, 558)
        Me.mp.Name = "mp"
        Me.mp.OcxState = CType(resources.GetObject("mp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mp.Size = New System.Drawing.Size(90, 45)
        Me.mp.TabIndex = 2
        Me.mp.TabStop = False
        '
        'bntfav
        '
        Me.bntfav.Image = CType(resources.GetObject("bntfav.Image"), System.Drawing.Image)
        Me.bntfav.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bntfav.Location = New System.Drawing.Point(655, 343)
        Me.bntfav.Name = "bntfav"
        Me.bntfav.Size = New System.Drawing.Size(109, 25)
        Me.bntfav.TabIndex = 3
        Me.bntfav.TabStop = False
        Me.bntfav.Text = "Add to Favorites"
        Me.bntfav.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bntfav.UseVisualStyleBackColor = True
        '
        'paisbox
        '
        Me.paisbox.BackColor = System.Drawing.SystemColors.Window
        Me.paisbox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.paisbox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.paisbox.FormattingEnabled = True
        Me.paisbox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.paisbox.Location = New System.Drawing.Point(8, 19)
        Me.paisbox.Name = "paisbox"
        Me.paisbox.Size = New System.Drawing.Size(126, 21)
        Me.paisbox.Sorted = True
        Me.paisbox.TabIndex = 4
        Me.paisbox.TabStop = False
        '
        'lblcontaestacoes
        '
        Me.lblcontaestacoes.AutoSize = True
        Me.lblcontaestacoes.Location = New System.Drawing.Point(244, 346)
        Me.lblcontaestacoes.Name = "lblcontaestacoes"
        Me.lblcontaestacoes.Size = New System.Drawing.Size(39, 13)
        Me.lblcontaestacoes.TabIndex = 5
        Me.lblcontaestacoes.Text = "Label1"
        '
        'txtserach
        '
        Me.txtserach.Location = New System.Drawing.Point(330, 15)
        Me.txtserach.Name = "txtserach"
        Me.txtserach.Size = New System.Drawing.Size(314, 20)
        Me.txtserach.TabIndex = 6
        Me.txtserach.TabStop = False
        '
        'bntremfav
        '
        Me.bntremfav.Image = CType(resources.GetObject("bntremfav.Image"), System.Drawing.Image)
        Me.bntremfav.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bntremfav.Location = New System.Drawing.Point(487, 336)
        Me.bntremfav.Name = "bntremfav"
        Me.bntremfav.Size = New System.Drawing.Size(143, 25)
        Me.bntremfav.TabIndex = 8
        Me.bntremfav.TabStop = False
        Me.bntremfav.Text = "Remove from Favorites"
        Me.bntremfav.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bntremfav.UseVisualStyleBackColor = True
        '
        'bntsavfav
        '
        Me.bntsavfav.Image = CType(resources.GetObject("bntsavfav.Image"), System.Drawing.Image)
        Me.bntsavfav.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bntsavfav.Location = New System.Drawing.Point(636, 336)
        Me.bntsavfav.Name = "bntsavfav"
        Me.bntsavfav.Size = New System.Drawing.Size(100, 25)
        Me.bntsavfav.TabIndex = 9
        Me.bntsavfav.TabStop = False
        Me.bntsavfav.Text = "Save Favorites"
        Me.bntsavfav.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bntsavfav.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Notiloo Internet Radio"
        Me.NotifyIcon1.Visible = True
        '
        'generos
        '
        Me.generos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.generos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.generos.FormattingEnabled = True
        Me.generos.Items.AddRange(New Object() {"- Catholic", "- Country", "- Dance", "- Easy listening", "- Electronic", "- HipHop", "- Hits", "- Information", "- Jazz", "- News", "- Pop", "- Regional", "- RNB", "- Rock"})
        Me.generos.Location = New System.Drawing.Point(8, 15)
        Me.generos.Name = "generos"
        Me.generos.Size = New System.Drawing.Size(126, 182)
        Me.generos.Sorted = True
        Me.generos.TabIndex = 14
        Me.generos.TabStop = False
        Me.generos.UseTabStops = False
        '
        'favoritos
        '
        Me.favoritos.AllowUserToAddRows = False
        Me.favoritos.AllowUserToDeleteRows = False
        Me.favoritos.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.favoritos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.favoritos.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.favoritos.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.favoritos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.favoritos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.favoritos.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.[Disable]
        Me.favoritos.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.favoritos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.favoritos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.favoritos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewLinkColumn1, Me.DataGridViewTextBoxColumn4})
        Me.favoritos.ContextMenuStrip = Me.menu_fav
        Me.favoritos.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.favoritos.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.favoritos.Location = New System.Drawing.Point(34, 70)
        Me.favoritos.MultiSelect = False
        Me.favoritos.Name = "favoritos"
        Me.favoritos.ReadOnly = True
        Me.favoritos.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.favoritos.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.favoritos.RowHeadersVisible = False
        Me.favoritos.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.favoritos.RowTemplate.ReadOnly = True
        Me.favoritos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.favoritos.ShowCellErrors = False
        Me.favoritos.ShowCellToolTips = False
        Me.favoritos.ShowEditingIcon = False
        Me.favoritos.ShowRowErrors = False
        Me.favoritos.Size = New System.Drawing.Size(702, 242)
        Me.favoritos.TabIndex = 14
        Me.favoritos.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.HeaderText = "Radio Station"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn2.HeaderText = "Country"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 68
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "stream"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewLinkColumn1
        '
        Me.DataGridViewLinkColumn1.HeaderText = "Web Site"
        Me.DataGridViewLinkColumn1.Name = "DataGridViewLinkColumn1"
        Me.DataGridViewLinkColumn1.ReadOnly = True
        Me.DataGridViewLinkColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn1.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Genre"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'menu_fav
        '
        Me.menu_fav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.menu_fav.Name = "menu_lista"
        Me.menu_fav.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.menu_fav.ShowItemToolTips = False
        Me.menu_fav.Size = New System.Drawing.Size(197, 70)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem4.Text = "Play"
        Me.ToolStripMenuItem4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem5.Text = "Remove from Favorites"
        Me.ToolStripMenuItem5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem6.Text = "Visit Website"
        Me.ToolStripMenuItem6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_stationsfound
        '
        Me.lbl_stationsfound.AutoSize = True
        Me.lbl_stationsfound.Location = New System.Drawing.Point(152, 346)
        Me.lbl_stationsfound.Name = "lbl_stationsfound"
        Me.lbl_stationsfound.Size = New System.Drawing.Size(78, 13)
        Me.lbl_stationsfound.TabIndex = 15
        Me.lbl_stationsfound.Text = "Stations found:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.ItemSize = New System.Drawing.Size(60, 30)
        Me.TabControl1.Location = New System.Drawing.Point(-2, 47)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(7, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(778, 422)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.countrybox)
        Me.TabPage1.Controls.Add(Me.lbl_stationsearch)
        Me.TabPage1.Controls.Add(Me.genresbox)
        Me.TabPage1.Controls.Add(Me.lbl_stationsfound)
        Me.TabPage1.Controls.Add(Me.lblcontaestacoes)
        Me.TabPage1.Controls.Add(Me.txtserach)
        Me.TabPage1.Controls.Add(Me.bntsearch)
        Me.TabPage1.Controls.Add(Me.lista)
        Me.TabPage1.Controls.Add(Me.bntfav)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ImageIndex = 3
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(770, 384)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Radio Sations"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'countrybox
        '
        Me.countrybox.Controls.Add(Me.btn_setdefault)
        Me.countrybox.Controls.Add(Me.paisbox)
        Me.countrybox.Location = New System.Drawing.Point(7, 38)
        Me.countrybox.Name = "countrybox"
        Me.countrybox.Size = New System.Drawing.Size(142, 85)
        Me.countrybox.TabIndex = 19
        Me.countrybox.TabStop = False
        Me.countrybox.Text = "Country"
        '
        'btn_setdefault
        '
        Me.btn_setdefault.Image = CType(resources.GetObject("btn_setdefault.Image"), System.Drawing.Image)
        Me.btn_setdefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_setdefault.Location = New System.Drawing.Point(21, 56)
        Me.btn_setdefault.Name = "btn_setdefault"
        Me.btn_setdefault.Size = New System.Drawing.Size(100, 23)
        Me.btn_setdefault.TabIndex = 20
        Me.btn_setdefault.Text = "Set as default"
        Me.btn_setdefault.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_setdefault.UseVisualStyleBackColor = True
        '
        'lbl_stationsearch
        '
        Me.lbl_stationsearch.AutoSize = True
        Me.lbl_stationsearch.Location = New System.Drawing.Point(244, 18)
        Me.lbl_stationsearch.Name = "lbl_stationsearch"
        Me.lbl_stationsearch.Size = New System.Drawing.Size(80, 13)
        Me.lbl_stationsearch.TabIndex = 18
        Me.lbl_stationsearch.Text = "Station Search:"
        '
        'genresbox
        '
        Me.genresbox.BackColor = System.Drawing.Color.Transparent
        Me.genresbox.Controls.Add(Me.generos)
        Me.genresbox.Location = New System.Drawing.Point(7, 135)
        Me.genresbox.Name = "genresbox"
        Me.genresbox.Size = New System.Drawing.Size(142, 205)
        Me.genresbox.TabIndex = 17
        Me.genresbox.TabStop = False
        Me.genresbox.Text = "Genres"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ico_favoritestations)
        Me.TabPage2.Controls.Add(Me.lbl_favoritestation)
        Me.TabPage2.Controls.Add(Me.lbl_fav)
        Me.TabPage2.Controls.Add(Me.favoritos)
        Me.TabPage2.Controls.Add(Me.bntremfav)
        Me.TabPage2.Controls.Add(Me.bntsavfav)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ImageIndex = 4
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(770, 384)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Favorite Stations"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ico_favoritestations
        '
        Me.ico_favoritestations.Image = CType(resources.GetObject("ico_favoritestations.Image"), System.Drawing.Image)
        Me.ico_favoritestations.Location = New System.Drawing.Point(24, 11)
        Me.ico_favoritestations.Name = "ico_favoritestations"
        Me.ico_favoritestations.Size = New System.Drawing.Size(24, 24)
        Me.ico_favoritestations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ico_favoritestations.TabIndex = 35
        Me.ico_favoritestations.TabStop = False
        '
        'lbl_favoritestation
        '
        Me.lbl_favoritestation.AutoSize = True
        Me.lbl_favoritestation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_favoritestation.Location = New System.Drawing.Point(54, 11)
        Me.lbl_favoritestation.Name = "lbl_favoritestation"
        Me.lbl_favoritestation.Size = New System.Drawing.Size(147, 24)
        Me.lbl_favoritestation.TabIndex = 27
        Me.lbl_favoritestation.Text = "Favorite Stations"
        '
        'lbl_fav
        '
        Me.lbl_fav.AutoSize = True
        Me.lbl_fav.Location = New System.Drawing.Point(31, 324)
        Me.lbl_fav.Name = "lbl_fav"
        Me.lbl_fav.Size = New System.Drawing.Size(83, 13)
        Me.lbl_fav.TabIndex = 15
        Me.lbl_fav.Text = "Total Favorites: "
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.lbl_seachbysong)
        Me.TabPage3.Controls.Add(Me.ico_songsearch)
        Me.TabPage3.Controls.Add(Me.lbl_songsearch)
        Me.TabPage3.Controls.Add(Me.lbl_songfound)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.savebox)
        Me.TabPage3.Controls.Add(Me.btn_moremp3)
        Me.TabPage3.Controls.Add(Me.mp3list)
        Me.TabPage3.Controls.Add(Me.txt_mp3)
        Me.TabPage3.Controls.Add(Me.btn_mp3)
        Me.TabPage3.ImageIndex = 0
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(770, 384)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Song Search"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ico_songsearch
        '
        Me.ico_songsearch.Image = CType(resources.GetObject("ico_songsearch.Image"), System.Drawing.Image)
        Me.ico_songsearch.Location = New System.Drawing.Point(24, 11)
        Me.ico_songsearch.Name = "ico_songsearch"
        Me.ico_songsearch.Size = New System.Drawing.Size(24, 24)
        Me.ico_songsearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ico_songsearch.TabIndex = 34
        Me.ico_songsearch.TabStop = False
        '
        'lbl_songsearch
        '
        Me.lbl_songsearch.AutoSize = True
        Me.lbl_songsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_songsearch.Location = New System.Drawing.Point(54, 11)
        Me.lbl_songsearch.Name = "lbl_songsearch"
        Me.lbl_songsearch.Size = New System.Drawing.Size(120, 24)
        Me.lbl_songsearch.TabIndex = 26
        Me.lbl_songsearch.Text = "Song Search"
        '
        'lbl_songfound
        '
        Me.lbl_songfound.AutoSize = True
        Me.lbl_songfound.Location = New System.Drawing.Point(43, 279)
        Me.lbl_songfound.Name = "lbl_songfound"
        Me.lbl_songfound.Size = New System.Drawing.Size(73, 13)
        Me.lbl_songfound.TabIndex = 25
        Me.lbl_songfound.Text = "Songs found: "
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(634, 331)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 31)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "Saved Songs"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'savebox
        '
        Me.savebox.Controls.Add(Me.bntcancel)
        Me.savebox.Controls.Add(Me.lblstatus)
        Me.savebox.Controls.Add(Me.lblsaving)
        Me.savebox.Controls.Add(Me.pbProgress)
        Me.savebox.Controls.Add(Me.lblPerc)
        Me.savebox.Location = New System.Drawing.Point(154, 279)
        Me.savebox.Name = "savebox"
        Me.savebox.Size = New System.Drawing.Size(455, 76)
        Me.savebox.TabIndex = 23
        Me.savebox.TabStop = False
        Me.savebox.Visible = False
        '
        'bntcancel
        '
        Me.bntcancel.Enabled = False
        Me.bntcancel.Image = CType(resources.GetObject("bntcancel.Image"), System.Drawing.Image)
        Me.bntcancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bntcancel.Location = New System.Drawing.Point(365, 34)
        Me.bntcancel.Name = "bntcancel"
        Me.bntcancel.Size = New System.Drawing.Size(75, 31)
        Me.bntcancel.TabIndex = 25
        Me.bntcancel.Text = "Cancel"
        Me.bntcancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bntcancel.UseVisualStyleBackColor = True
        '
        'lblstatus
        '
        Me.lblstatus.AutoSize = True
        Me.lblstatus.Location = New System.Drawing.Point(9, 52)
        Me.lblstatus.Name = "lblstatus"
        Me.lblstatus.Size = New System.Drawing.Size(37, 13)
        Me.lblstatus.TabIndex = 24
        Me.lblstatus.Text = "Status"
        '
        'lblsaving
        '
        Me.lblsaving.AutoSize = True
        Me.lblsaving.Location = New System.Drawing.Point(9, 15)
        Me.lblsaving.Name = "lblsaving"
        Me.lblsaving.Size = New System.Drawing.Size(32, 13)
        Me.lblsaving.TabIndex = 23
        Me.lblsaving.Text = "Song"
        '
        'pbProgress
        '
        Me.pbProgress.Location = New System.Drawing.Point(11, 34)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(294, 13)
        Me.pbProgress.TabIndex = 22
        '
        'lblPerc
        '
        Me.lblPerc.AutoSize = True
        Me.lblPerc.Location = New System.Drawing.Point(312, 34)
        Me.lblPerc.Name = "lblPerc"
        Me.lblPerc.Size = New System.Drawing.Size(15, 13)
        Me.lblPerc.TabIndex = 21
        Me.lblPerc.Text = "%"
        '
        'btn_moremp3
        '
        Me.btn_moremp3.Image = CType(resources.GetObject("btn_moremp3.Image"), System.Drawing.Image)
        Me.btn_moremp3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_moremp3.Location = New System.Drawing.Point(634, 279)
        Me.btn_moremp3.Name = "btn_moremp3"
        Me.btn_moremp3.Size = New System.Drawing.Size(91, 29)
        Me.btn_moremp3.TabIndex = 20
        Me.btn_moremp3.Text = "Save Song"
        Me.btn_moremp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_moremp3.UseVisualStyleBackColor = True
        '
        'mp3list
        '
        Me.mp3list.AllowUserToAddRows = False
        Me.mp3list.AllowUserToDeleteRows = False
        Me.mp3list.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.mp3list.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.mp3list.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.mp3list.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.mp3list.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mp3list.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.mp3list.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.[Disable]
        Me.mp3list.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.mp3list.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.mp3list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.mp3list.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn7})
        Me.mp3list.ContextMenuStrip = Me.memu_mp3
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.mp3list.DefaultCellStyle = DataGridViewCellStyle15
        Me.mp3list.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.mp3list.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.mp3list.Location = New System.Drawing.Point(46, 79)
        Me.mp3list.MultiSelect = False
        Me.mp3list.Name = "mp3list"
        Me.mp3list.ReadOnly = True
        Me.mp3list.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.mp3list.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.mp3list.RowHeadersVisible = False
        Me.mp3list.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.mp3list.RowTemplate.ReadOnly = True
        Me.mp3list.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.mp3list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.mp3list.ShowCellErrors = False
        Me.mp3list.ShowCellToolTips = False
        Me.mp3list.ShowEditingIcon = False
        Me.mp3list.ShowRowErrors = False
        Me.mp3list.Size = New System.Drawing.Size(679, 194)
        Me.mp3list.TabIndex = 19
        Me.mp3list.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn5.HeaderText = "N."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 24
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn6.HeaderText = "Artist"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Song"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn7.HeaderText = "stream"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'memu_mp3
        '
        Me.memu_mp3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.memu_mp3.Name = "menu_lista"
        Me.memu_mp3.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.memu_mp3.ShowItemToolTips = False
        Me.memu_mp3.Size = New System.Drawing.Size(129, 48)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(128, 22)
        Me.ToolStripMenuItem7.Text = "Play"
        Me.ToolStripMenuItem7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(128, 22)
        Me.ToolStripMenuItem8.Text = "Save Song"
        Me.ToolStripMenuItem8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_mp3
        '
        Me.txt_mp3.Location = New System.Drawing.Point(309, 49)
        Me.txt_mp3.Name = "txt_mp3"
        Me.txt_mp3.Size = New System.Drawing.Size(300, 20)
        Me.txt_mp3.TabIndex = 18
        '
        'btn_mp3
        '
        Me.btn_mp3.Image = CType(resources.GetObject("btn_mp3.Image"), System.Drawing.Image)
        Me.btn_mp3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_mp3.Location = New System.Drawing.Point(627, 44)
        Me.btn_mp3.Name = "btn_mp3"
        Me.btn_mp3.Size = New System.Drawing.Size(98, 29)
        Me.btn_mp3.TabIndex = 17
        Me.btn_mp3.Text = "Search Song"
        Me.btn_mp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_mp3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lbl_feedbackdescr)
        Me.TabPage4.Controls.Add(Me.ico_feedback)
        Me.TabPage4.Controls.Add(Me.lbl_feedback)
        Me.TabPage4.Controls.Add(Me.lbl_char)
        Me.TabPage4.Controls.Add(Me.btn_sendfeedback)
        Me.TabPage4.Controls.Add(Me.lbl_message)
        Me.TabPage4.Controls.Add(Me.lbl_sub)
        Me.TabPage4.Controls.Add(Me.lbl_email)
        Me.TabPage4.Controls.Add(Me.lbl_name)
        Me.TabPage4.Controls.Add(Me.txt_message)
        Me.TabPage4.Controls.Add(Me.txt_email)
        Me.TabPage4.Controls.Add(Me.txt_name)
        Me.TabPage4.Controls.Add(Me.combo_subject)
        Me.TabPage4.ImageIndex = 2
        Me.TabPage4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(770, 384)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Feedback"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'lbl_feedbackdescr
        '
        Me.lbl_feedbackdescr.AutoSize = True
        Me.lbl_feedbackdescr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_feedbackdescr.Location = New System.Drawing.Point(55, 56)
        Me.lbl_feedbackdescr.Name = "lbl_feedbackdescr"
        Me.lbl_feedbackdescr.Size = New System.Drawing.Size(524, 32)
        Me.lbl_feedbackdescr.TabIndex = 34
        Me.lbl_feedbackdescr.Text = "The effectiveness of the Notiloo Internet Radio depends, in part, on feedback fro" & _
            "m you!. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " We are proud of what we are trying to achieve and recogn" & _
            "ise we can always do better."
        '
        'ico_feedback
        '
        Me.ico_feedback.Image = CType(resources.GetObject("ico_feedback.Image"), System.Drawing.Image)
        Me.ico_feedback.Location = New System.Drawing.Point(24, 11)
        Me.ico_feedback.Name = "ico_feedback"
        Me.ico_feedback.Size = New System.Drawing.Size(24, 24)
        Me.ico_feedback.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ico_feedback.TabIndex = 33
        Me.ico_feedback.TabStop = False
        '
        'lbl_feedback
        '
        Me.lbl_feedback.AutoSize = True
        Me.lbl_feedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_feedback.Location = New System.Drawing.Point(54, 11)
        Me.lbl_feedback.Name = "lbl_feedback"
        Me.lbl_feedback.Size = New System.Drawing.Size(95, 24)
        Me.lbl_feedback.TabIndex = 11
        Me.lbl_feedback.Text = "Feedback"
        '
        'lbl_char
        '
        Me.lbl_char.AutoSize = True
        Me.lbl_char.Location = New System.Drawing.Point(499, 300)
        Me.lbl_char.Name = "lbl_char"
        Me.lbl_char.Size = New System.Drawing.Size(99, 13)
        Me.lbl_char.TabIndex = 9
        Me.lbl_char.Text = "Characters left: 150"
        '
        'btn_sendfeedback
        '
        Me.btn_sendfeedback.Image = CType(resources.GetObject("btn_sendfeedback.Image"), System.Drawing.Image)
        Me.btn_sendfeedback.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_sendfeedback.Location = New System.Drawing.Point(536, 326)
        Me.btn_sendfeedback.Name = "btn_sendfeedback"
        Me.btn_sendfeedback.Size = New System.Drawing.Size(62, 31)
        Me.btn_sendfeedback.TabIndex = 8
        Me.btn_sendfeedback.Text = "Send"
        Me.btn_sendfeedback.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_sendfeedback.UseVisualStyleBackColor = True
        '
        'lbl_message
        '
        Me.lbl_message.AutoSize = True
        Me.lbl_message.Location = New System.Drawing.Point(202, 191)
        Me.lbl_message.Name = "lbl_message"
        Me.lbl_message.Size = New System.Drawing.Size(53, 13)
        Me.lbl_message.TabIndex = 7
        Me.lbl_message.Text = "Message:"
        '
        'lbl_sub
        '
        Me.lbl_sub.AutoSize = True
        Me.lbl_sub.Location = New System.Drawing.Point(202, 167)
        Me.lbl_sub.Name = "lbl_sub"
        Me.lbl_sub.Size = New System.Drawing.Size(46, 13)
        Me.lbl_sub.TabIndex = 6
        Me.lbl_sub.Text = "Subject:"
        '
        'lbl_email
        '
        Me.lbl_email.AutoSize = True
        Me.lbl_email.Location = New System.Drawing.Point(202, 141)
        Me.lbl_email.Name = "lbl_email"
        Me.lbl_email.Size = New System.Drawing.Size(35, 13)
        Me.lbl_email.TabIndex = 5
        Me.lbl_email.Text = "Email:"
        '
        'lbl_name
        '
        Me.lbl_name.AutoSize = True
        Me.lbl_name.Location = New System.Drawing.Point(201, 115)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(38, 13)
        Me.lbl_name.TabIndex = 4
        Me.lbl_name.Text = "Name:"
        '
        'txt_message
        '
        Me.txt_message.Location = New System.Drawing.Point(300, 191)
        Me.txt_message.MaxLength = 150
        Me.txt_message.Multiline = True
        Me.txt_message.Name = "txt_message"
        Me.txt_message.Size = New System.Drawing.Size(298, 101)
        Me.txt_message.TabIndex = 3
        '
        'txt_email
        '
        Me.txt_email.Location = New System.Drawing.Point(300, 138)
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New System.Drawing.Size(201, 20)
        Me.txt_email.TabIndex = 2
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(299, 112)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(201, 20)
        Me.txt_name.TabIndex = 1
        '
        'combo_subject
        '
        Me.combo_subject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_subject.FormattingEnabled = True
        Me.combo_subject.Items.AddRange(New Object() {"- Choose -", "Question", "Complaint", "Suggestion", "Error Report", "Thank You!"})
        Me.combo_subject.Location = New System.Drawing.Point(300, 164)
        Me.combo_subject.Name = "combo_subject"
        Me.combo_subject.Size = New System.Drawing.Size(201, 21)
        Me.combo_subject.TabIndex = 0
        Me.combo_subject.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.lbl_subiscrinewsletter)
        Me.TabPage5.Controls.Add(Me.lbl_joinus)
        Me.TabPage5.Controls.Add(Me.ico_newsletter)
        Me.TabPage5.Controls.Add(Me.PictureBox2)
        Me.TabPage5.Controls.Add(Me.lbl_newsletter)
        Me.TabPage5.Controls.Add(Me.lbl_social)
        Me.TabPage5.Controls.Add(Me.lbl_emailnews)
        Me.TabPage5.Controls.Add(Me.lbl_namenews)
        Me.TabPage5.Controls.Add(Me.txt_namenewsletter)
        Me.TabPage5.Controls.Add(Me.btn_newsletter)
        Me.TabPage5.Controls.Add(Me.txt_newsletter)
        Me.TabPage5.Controls.Add(Me.pic_twitterlogo)
        Me.TabPage5.Controls.Add(Me.pic_facebooklogo)
        Me.TabPage5.Controls.Add(Me.pic_dividersocial)
        Me.TabPage5.ImageIndex = 1
        Me.TabPage5.Location = New System.Drawing.Point(4, 34)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(770, 384)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Social"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'lbl_subiscrinewsletter
        '
        Me.lbl_subiscrinewsletter.AutoSize = True
        Me.lbl_subiscrinewsletter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_subiscrinewsletter.Location = New System.Drawing.Point(69, 242)
        Me.lbl_subiscrinewsletter.Name = "lbl_subiscrinewsletter"
        Me.lbl_subiscrinewsletter.Size = New System.Drawing.Size(514, 16)
        Me.lbl_subiscrinewsletter.TabIndex = 34
        Me.lbl_subiscrinewsletter.Text = "Subscribe to our newsletter to receive updates and news about Notiloo Internet Ra" & _
            "dio."
        '
        'lbl_joinus
        '
        Me.lbl_joinus.AutoSize = True
        Me.lbl_joinus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_joinus.Location = New System.Drawing.Point(69, 49)
        Me.lbl_joinus.Name = "lbl_joinus"
        Me.lbl_joinus.Size = New System.Drawing.Size(288, 16)
        Me.lbl_joinus.TabIndex = 33
        Me.lbl_joinus.Text = "Join Notiloo Internet Radio On Social Networks:"
        '
        'ico_newsletter
        '
        Me.ico_newsletter.Image = CType(resources.GetObject("ico_newsletter.Image"), System.Drawing.Image)
        Me.ico_newsletter.Location = New System.Drawing.Point(24, 202)
        Me.ico_newsletter.Name = "ico_newsletter"
        Me.ico_newsletter.Size = New System.Drawing.Size(24, 24)
        Me.ico_newsletter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ico_newsletter.TabIndex = 32
        Me.ico_newsletter.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(24, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'lbl_newsletter
        '
        Me.lbl_newsletter.AutoSize = True
        Me.lbl_newsletter.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_newsletter.Location = New System.Drawing.Point(55, 202)
        Me.lbl_newsletter.Name = "lbl_newsletter"
        Me.lbl_newsletter.Size = New System.Drawing.Size(98, 24)
        Me.lbl_newsletter.TabIndex = 11
        Me.lbl_newsletter.Text = "Newsletter"
        '
        'lbl_social
        '
        Me.lbl_social.AutoSize = True
        Me.lbl_social.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_social.Location = New System.Drawing.Point(55, 11)
        Me.lbl_social.Name = "lbl_social"
        Me.lbl_social.Size = New System.Drawing.Size(61, 24)
        Me.lbl_social.TabIndex = 10
        Me.lbl_social.Text = "Social"
        '
        'lbl_emailnews
        '
        Me.lbl_emailnews.AutoSize = True
        Me.lbl_emailnews.Location = New System.Drawing.Point(241, 327)
        Me.lbl_emailnews.Name = "lbl_emailnews"
        Me.lbl_emailnews.Size = New System.Drawing.Size(59, 13)
        Me.lbl_emailnews.TabIndex = 6
        Me.lbl_emailnews.Text = "Your email:"
        '
        'lbl_namenews
        '
        Me.lbl_namenews.AutoSize = True
        Me.lbl_namenews.Location = New System.Drawing.Point(239, 287)
        Me.lbl_namenews.Name = "lbl_namenews"
        Me.lbl_namenews.Size = New System.Drawing.Size(61, 13)
        Me.lbl_namenews.TabIndex = 5
        Me.lbl_namenews.Text = "Your name:"
        '
        'txt_namenewsletter
        '
        Me.txt_namenewsletter.Location = New System.Drawing.Point(323, 280)
        Me.txt_namenewsletter.Name = "txt_namenewsletter"
        Me.txt_namenewsletter.Size = New System.Drawing.Size(167, 20)
        Me.txt_namenewsletter.TabIndex = 4
        '
        'btn_newsletter
        '
        Me.btn_newsletter.Location = New System.Drawing.Point(507, 315)
        Me.btn_newsletter.Name = "btn_newsletter"
        Me.btn_newsletter.Size = New System.Drawing.Size(76, 28)
        Me.btn_newsletter.TabIndex = 3
        Me.btn_newsletter.Text = "Subscribe"
        Me.btn_newsletter.UseVisualStyleBackColor = True
        '
        'txt_newsletter
        '
        Me.txt_newsletter.Location = New System.Drawing.Point(323, 320)
        Me.txt_newsletter.Name = "txt_newsletter"
        Me.txt_newsletter.Size = New System.Drawing.Size(167, 20)
        Me.txt_newsletter.TabIndex = 2
        '
        'pic_twitterlogo
        '
        Me.pic_twitterlogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_twitterlogo.Image = CType(resources.GetObject("pic_twitterlogo.Image"), System.Drawing.Image)
        Me.pic_twitterlogo.Location = New System.Drawing.Point(469, 90)
        Me.pic_twitterlogo.Name = "pic_twitterlogo"
        Me.pic_twitterlogo.Size = New System.Drawing.Size(211, 56)
        Me.pic_twitterlogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_twitterlogo.TabIndex = 1
        Me.pic_twitterlogo.TabStop = False
        '
        'pic_facebooklogo
        '
        Me.pic_facebooklogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_facebooklogo.Image = CType(resources.GetObject("pic_facebooklogo.Image"), System.Drawing.Image)
        Me.pic_facebooklogo.Location = New System.Drawing.Point(84, 90)
        Me.pic_facebooklogo.Name = "pic_facebooklogo"
        Me.pic_facebooklogo.Size = New System.Drawing.Size(211, 53)
        Me.pic_facebooklogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_facebooklogo.TabIndex = 0
        Me.pic_facebooklogo.TabStop = False
        '
        'pic_dividersocial
        '
        Me.pic_dividersocial.Image = CType(resources.GetObject("pic_dividersocial.Image"), System.Drawing.Image)
        Me.pic_dividersocial.Location = New System.Drawing.Point(72, 166)
        Me.pic_dividersocial.Name = "pic_dividersocial"
        Me.pic_dividersocial.Size = New System.Drawing.Size(627, 21)
        Me.pic_dividersocial.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_dividersocial.TabIndex = 12
        Me.pic_dividersocial.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txt_friendemail)
        Me.TabPage6.Controls.Add(Me.txt_name2)
        Me.TabPage6.Controls.Add(Me.lbl_recommendfriend)
        Me.TabPage6.Controls.Add(Me.txt_email2)
        Me.TabPage6.Controls.Add(Me.ico_tellafriend)
        Me.TabPage6.Controls.Add(Me.txt_friendname)
        Me.TabPage6.Controls.Add(Me.lbl_tellafriend)
        Me.TabPage6.Controls.Add(Me.btn_tellafriend)
        Me.TabPage6.Controls.Add(Me.lbl_friendsemail)
        Me.TabPage6.Controls.Add(Me.lbl_youremail)
        Me.TabPage6.Controls.Add(Me.lbl_yourname)
        Me.TabPage6.Controls.Add(Me.lbl_friendsname)
        Me.TabPage6.ImageIndex = 5
        Me.TabPage6.Location = New System.Drawing.Point(4, 34)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(770, 384)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Tell-a-Friend"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txt_friendemail
        '
        Me.txt_friendemail.Location = New System.Drawing.Point(349, 236)
        Me.txt_friendemail.Name = "txt_friendemail"
        Me.txt_friendemail.Size = New System.Drawing.Size(193, 20)
        Me.txt_friendemail.TabIndex = 3
        '
        'txt_name2
        '
        Me.txt_name2.Location = New System.Drawing.Point(349, 140)
        Me.txt_name2.Name = "txt_name2"
        Me.txt_name2.Size = New System.Drawing.Size(193, 20)
        Me.txt_name2.TabIndex = 0
        '
        'lbl_recommendfriend
        '
        Me.lbl_recommendfriend.AutoSize = True
        Me.lbl_recommendfriend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_recommendfriend.Location = New System.Drawing.Point(62, 56)
        Me.lbl_recommendfriend.Name = "lbl_recommendfriend"
        Me.lbl_recommendfriend.Size = New System.Drawing.Size(320, 16)
        Me.lbl_recommendfriend.TabIndex = 31
        Me.lbl_recommendfriend.Text = "Recommend Notiloo Internet Radio To Your Friends."
        '
        'txt_email2
        '
        Me.txt_email2.Location = New System.Drawing.Point(349, 166)
        Me.txt_email2.Name = "txt_email2"
        Me.txt_email2.Size = New System.Drawing.Size(193, 20)
        Me.txt_email2.TabIndex = 1
        '
        'ico_tellafriend
        '
        Me.ico_tellafriend.Image = CType(resources.GetObject("ico_tellafriend.Image"), System.Drawing.Image)
        Me.ico_tellafriend.Location = New System.Drawing.Point(24, 11)
        Me.ico_tellafriend.Name = "ico_tellafriend"
        Me.ico_tellafriend.Size = New System.Drawing.Size(24, 24)
        Me.ico_tellafriend.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ico_tellafriend.TabIndex = 30
        Me.ico_tellafriend.TabStop = False
        '
        'txt_friendname
        '
        Me.txt_friendname.Location = New System.Drawing.Point(349, 210)
        Me.txt_friendname.Name = "txt_friendname"
        Me.txt_friendname.Size = New System.Drawing.Size(193, 20)
        Me.txt_friendname.TabIndex = 2
        '
        'lbl_tellafriend
        '
        Me.lbl_tellafriend.AutoSize = True
        Me.lbl_tellafriend.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tellafriend.Location = New System.Drawing.Point(54, 11)
        Me.lbl_tellafriend.Name = "lbl_tellafriend"
        Me.lbl_tellafriend.Size = New System.Drawing.Size(118, 24)
        Me.lbl_tellafriend.TabIndex = 9
        Me.lbl_tellafriend.Text = "Tell-a-Friend"
        '
        'btn_tellafriend
        '
        Me.btn_tellafriend.Location = New System.Drawing.Point(444, 276)
        Me.btn_tellafriend.Name = "btn_tellafriend"
        Me.btn_tellafriend.Size = New System.Drawing.Size(98, 25)
        Me.btn_tellafriend.TabIndex = 4
        Me.btn_tellafriend.Text = "Recommend"
        Me.btn_tellafriend.UseVisualStyleBackColor = True
        '
        'lbl_friendsemail
        '
        Me.lbl_friendsemail.AutoSize = True
        Me.lbl_friendsemail.Location = New System.Drawing.Point(230, 239)
        Me.lbl_friendsemail.Name = "lbl_friendsemail"
        Me.lbl_friendsemail.Size = New System.Drawing.Size(73, 13)
        Me.lbl_friendsemail.TabIndex = 8
        Me.lbl_friendsemail.Text = "Friend's email:"
        '
        'lbl_youremail
        '
        Me.lbl_youremail.AutoSize = True
        Me.lbl_youremail.Location = New System.Drawing.Point(244, 169)
        Me.lbl_youremail.Name = "lbl_youremail"
        Me.lbl_youremail.Size = New System.Drawing.Size(59, 13)
        Me.lbl_youremail.TabIndex = 6
        Me.lbl_youremail.Text = "Your email:"
        '
        'lbl_yourname
        '
        Me.lbl_yourname.AutoSize = True
        Me.lbl_yourname.Location = New System.Drawing.Point(244, 143)
        Me.lbl_yourname.Name = "lbl_yourname"
        Me.lbl_yourname.Size = New System.Drawing.Size(61, 13)
        Me.lbl_yourname.TabIndex = 5
        Me.lbl_yourname.Text = "Your name:"
        '
        'lbl_friendsname
        '
        Me.lbl_friendsname.AutoSize = True
        Me.lbl_friendsname.Location = New System.Drawing.Point(228, 213)
        Me.lbl_friendsname.Name = "lbl_friendsname"
        Me.lbl_friendsname.Size = New System.Drawing.Size(75, 13)
        Me.lbl_friendsname.TabIndex = 7
        Me.lbl_friendsname.Text = "Friend's name:"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.lblemail2)
        Me.TabPage7.Controls.Add(Me.ico_about)
        Me.TabPage7.Controls.Add(Me.pic_dividerabout)
        Me.TabPage7.Controls.Add(Me.bnt_licence)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.lbl_or)
        Me.TabPage7.Controls.Add(Me.lbl_downloadnow)
        Me.TabPage7.Controls.Add(Me.pic_fenmefen)
        Me.TabPage7.Controls.Add(Me.pic_superdownloads)
        Me.TabPage7.Controls.Add(Me.lbl_ytuberabout)
        Me.TabPage7.Controls.Add(Me.lbl_ytuber)
        Me.TabPage7.Controls.Add(Me.pic_ytuber)
        Me.TabPage7.Controls.Add(Me.lnl_fenmefen)
        Me.TabPage7.Controls.Add(Me.lbl_morestuff)
        Me.TabPage7.Controls.Add(Me.lbl_notiloo)
        Me.TabPage7.Controls.Add(Me.lbl_copy)
        Me.TabPage7.Controls.Add(Me.pic_logo)
        Me.TabPage7.Controls.Add(Me.lbl_about)
        Me.TabPage7.ImageIndex = 6
        Me.TabPage7.Location = New System.Drawing.Point(4, 34)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(770, 384)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "About"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ico_about
        '
        Me.ico_about.Image = CType(resources.GetObject("ico_about.Image"), System.Drawing.Image)
        Me.ico_about.Location = New System.Drawing.Point(24, 11)
        Me.ico_about.Name = "ico_about"
        Me.ico_about.Size = New System.Drawing.Size(24, 24)
        Me.ico_about.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ico_about.TabIndex = 29
        Me.ico_about.TabStop = False
        '
        'pic_dividerabout
        '
        Me.pic_dividerabout.Image = CType(resources.GetObject("pic_dividerabout.Image"), System.Drawing.Image)
        Me.pic_dividerabout.Location = New System.Drawing.Point(72, 173)
        Me.pic_dividerabout.Name = "pic_dividerabout"
        Me.pic_dividerabout.Size = New System.Drawing.Size(627, 21)
        Me.pic_dividerabout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_dividerabout.TabIndex = 15
        Me.pic_dividerabout.TabStop = False
        '
        'bnt_licence
        '
        Me.bnt_licence.Location = New System.Drawing.Point(668, 128)
        Me.bnt_licence.Name = "bnt_licence"
        Me.bnt_licence.Size = New System.Drawing.Size(89, 24)
        Me.bnt_licence.TabIndex = 14
        Me.bnt_licence.Text = "View Licence"
        Me.bnt_licence.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(444, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 52)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Next Updates:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- More Ra" & _
            "dio Stations, including Brazil." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Multi-language interface." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lbl_or
        '
        Me.lbl_or.AutoSize = True
        Me.lbl_or.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_or.Location = New System.Drawing.Point(650, 297)
        Me.lbl_or.Name = "lbl_or"
        Me.lbl_or.Size = New System.Drawing.Size(23, 20)
        Me.lbl_or.TabIndex = 12
        Me.lbl_or.Text = "or"
        '
        'lbl_downloadnow
        '
        Me.lbl_downloadnow.AutoSize = True
        Me.lbl_downloadnow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_downloadnow.Location = New System.Drawing.Point(374, 297)
        Me.lbl_downloadnow.Name = "lbl_downloadnow"
        Me.lbl_downloadnow.Size = New System.Drawing.Size(153, 20)
        Me.lbl_downloadnow.TabIndex = 11
        Me.lbl_downloadnow.Text = "Download now from:"
        '
        'pic_fenmefen
        '
        Me.pic_fenmefen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_fenmefen.Image = CType(resources.GetObject("pic_fenmefen.Image"), System.Drawing.Image)
        Me.pic_fenmefen.Location = New System.Drawing.Point(573, 325)
        Me.pic_fenmefen.Name = "pic_fenmefen"
        Me.pic_fenmefen.Size = New System.Drawing.Size(174, 48)
        Me.pic_fenmefen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_fenmefen.TabIndex = 10
        Me.pic_fenmefen.TabStop = False
        '
        'pic_superdownloads
        '
        Me.pic_superdownloads.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_superdownloads.Image = CType(resources.GetObject("pic_superdownloads.Image"), System.Drawing.Image)
        Me.pic_superdownloads.Location = New System.Drawing.Point(564, 245)
        Me.pic_superdownloads.Name = "pic_superdownloads"
        Me.pic_superdownloads.Size = New System.Drawing.Size(193, 48)
        Me.pic_superdownloads.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_superdownloads.TabIndex = 9
        Me.pic_superdownloads.TabStop = False
        '
        'lbl_ytuberabout
        '
        Me.lbl_ytuberabout.AutoSize = True
        Me.lbl_ytuberabout.Location = New System.Drawing.Point(100, 294)
        Me.lbl_ytuberabout.Name = "lbl_ytuberabout"
        Me.lbl_ytuberabout.Size = New System.Drawing.Size(221, 39)
        Me.lbl_ytuberabout.TabIndex = 8
        Me.lbl_ytuberabout.Text = "Download your favorite videos from YouTube" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and convert them to AVI, FLV, MP3 and MP4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for FREE!"
        '
        'lbl_ytuber
        '
        Me.lbl_ytuber.AutoSize = True
        Me.lbl_ytuber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ytuber.Location = New System.Drawing.Point(96, 265)
        Me.lbl_ytuber.Name = "lbl_ytuber"
        Me.lbl_ytuber.Size = New System.Drawing.Size(57, 20)
        Me.lbl_ytuber.TabIndex = 7
        Me.lbl_ytuber.Text = "Ytuber"
        '
        'pic_ytuber
        '
        Me.pic_ytuber.Image = CType(resources.GetObject("pic_ytuber.Image"), System.Drawing.Image)
        Me.pic_ytuber.Location = New System.Drawing.Point(26, 265)
        Me.pic_ytuber.Name = "pic_ytuber"
        Me.pic_ytuber.Size = New System.Drawing.Size(64, 64)
        Me.pic_ytuber.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_ytuber.TabIndex = 6
        Me.pic_ytuber.TabStop = False
        '
        'lnl_fenmefen
        '
        Me.lnl_fenmefen.AutoSize = True
        Me.lnl_fenmefen.Location = New System.Drawing.Point(100, 108)
        Me.lnl_fenmefen.Name = "lnl_fenmefen"
        Me.lnl_fenmefen.Size = New System.Drawing.Size(126, 13)
        Me.lnl_fenmefen.TabIndex = 5
        Me.lnl_fenmefen.TabStop = True
        Me.lnl_fenmefen.Text = "http://www.fenmefen.example"
        '
        'lbl_morestuff
        '
        Me.lbl_morestuff.AutoSize = True
        Me.lbl_morestuff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_morestuff.Location = New System.Drawing.Point(22, 207)
        Me.lbl_morestuff.Name = "lbl_morestuff"
        Me.lbl_morestuff.Size = New System.Drawing.Size(363, 24)
        Me.lbl_morestuff.TabIndex = 4
        Me.lbl_morestuff.Text = "More cool and free software from Fenmefen"
        '
        'lbl_notiloo
        '
        Me.lbl_notiloo.AutoSize = True
        Me.lbl_notiloo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_notiloo.Location = New System.Drawing.Point(99, 57)
        Me.lbl_notiloo.Name = "lbl_notiloo"
        Me.lbl_notiloo.Size = New System.Drawing.Size(164, 20)
        Me.lbl_notiloo.TabIndex = 3
        Me.lbl_notiloo.Text = "Notiloo Internet Radio"
        '
        'lbl_copy
        '
        Me.lbl_copy.AutoSize = True
        Me.lbl_copy.Location = New System.Drawing.Point(100, 77)
        Me.lbl_copy.Name = "lbl_copy"
        Me.lbl_copy.Size = New System.Drawing.Size(268, 26)
        Me.lbl_copy.TabIndex = 2
        Me.lbl_copy.Text = "V2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright © 2010 -2011 Fenmefen.example / Jane Doe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'pic_logo
        '
        Me.pic_logo.Image = CType(resources.GetObject("pic_logo.Image"), System.Drawing.Image)
        Me.pic_logo.Location = New System.Drawing.Point(26, 57)
        Me.pic_logo.Name = "pic_logo"
        Me.pic_logo.Size = New System.Drawing.Size(64, 64)
        Me.pic_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic_logo.TabIndex = 1
        Me.pic_logo.TabStop = False
        '
        'lbl_about
        '
        Me.lbl_about.AutoSize = True
        Me.lbl_about.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_about.Location = New System.Drawing.Point(54, 11)
        Me.lbl_about.Name = "lbl_about"
        Me.lbl_about.Size = New System.Drawing.Size(60, 24)
        Me.lbl_about.TabIndex = 0
        Me.lbl_about.Text = "About"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.icon_paypal)
        Me.TabPage8.Controls.Add(Me.lbl_donate)
        Me.TabPage8.Controls.Add(Me.lbl_clickonimage)
        Me.TabPage8.Controls.Add(Me.pic_paypal)
        Me.TabPage8.Controls.Add(Me.lbl_thankyou)
        Me.TabPage8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage8.ImageIndex = 7
        Me.TabPage8.Location = New System.Drawing.Point(4, 34)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(770, 384)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Donate  "
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'icon_paypal
        '
        Me.icon_paypal.Image = CType(resources.GetObject("icon_paypal.Image"), System.Drawing.Image)
        Me.icon_paypal.Location = New System.Drawing.Point(24, 11)
        Me.icon_paypal.Name = "icon_paypal"
        Me.icon_paypal.Size = New System.Drawing.Size(24, 24)
        Me.icon_paypal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.icon_paypal.TabIndex = 28
        Me.icon_paypal.TabStop = False
        '
        'lbl_donate
        '
        Me.lbl_donate.AutoSize = True
        Me.lbl_donate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_donate.Location = New System.Drawing.Point(54, 11)
        Me.lbl_donate.Name = "lbl_donate"
        Me.lbl_donate.Size = New System.Drawing.Size(70, 24)
        Me.lbl_donate.TabIndex = 27
        Me.lbl_donate.Text = "Donate"
        '
        'lbl_clickonimage
        '
        Me.lbl_clickonimage.AutoSize = True
        Me.lbl_clickonimage.Location = New System.Drawing.Point(290, 295)
        Me.lbl_clickonimage.Name = "lbl_clickonimage"
        Me.lbl_clickonimage.Size = New System.Drawing.Size(150, 13)
        Me.lbl_clickonimage.TabIndex = 26
        Me.lbl_clickonimage.Text = "(click on the image to donate.)"
        '
        'pic_paypal
        '
        Me.pic_paypal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_paypal.Image = CType(resources.GetObject("pic_paypal.Image"), System.Drawing.Image)
        Me.pic_paypal.Location = New System.Drawing.Point(291, 235)
        Me.pic_paypal.Name = "pic_paypal"
        Me.pic_paypal.Size = New System.Drawing.Size(147, 47)
        Me.pic_paypal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic_paypal.TabIndex = 25
        Me.pic_paypal.TabStop = False
        '
        'lbl_thankyou
        '
        Me.lbl_thankyou.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_thankyou.AutoSize = True
        Me.lbl_thankyou.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_thankyou.Location = New System.Drawing.Point(191, 71)
        Me.lbl_thankyou.Name = "lbl_thankyou"
        Me.lbl_thankyou.Size = New System.Drawing.Size(388, 112)
        Me.lbl_thankyou.TabIndex = 24
        Me.lbl_thankyou.Text = resources.GetString("lbl_thankyou.Text")
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "music.png")
        Me.ImageList1.Images.SetKeyName(1, "1303916830_FaceBook_24x24.png")
        Me.ImageList1.Images.SetKeyName(2, "1303950181_misc_04.png")
        Me.ImageList1.Images.SetKeyName(3, "1303950310_radio.png")
        Me.ImageList1.Images.SetKeyName(4, "1303950392_heart.png")
        Me.ImageList1.Images.SetKeyName(5, "1303992484_People.png")
        Me.ImageList1.Images.SetKeyName(6, "1303992689_info-square-blue.png")
        Me.ImageList1.Images.SetKeyName(7, "1303992956_paypal.png")
        Me.ImageList1.Images.SetKeyName(8, "mute.png")
        Me.ImageList1.Images.SetKeyName(9, "volume.png")
        Me.ImageList1.Images.SetKeyName(10, "1304023537_player_play.png")
        Me.ImageList1.Images.SetKeyName(11, "1304023622_player_stop.png")
        Me.ImageList1.Images.SetKeyName(12, "1304024150_player_pause.png")
        Me.ImageList1.Images.SetKeyName(13, "unpause.png")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1000, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'wb
        '
        Me.wb.IsWebBrowserContextMenuEnabled = False
        Me.wb.Location = New System.Drawing.Point(745, 544)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.ScriptErrorsSuppressed = True
        Me.wb.ScrollBarsEnabled = False
        Me.wb.Size = New System.Drawing.Size(27, 20)
        Me.wb.TabIndex = 18
        Me.wb.Visible = False
        Me.wb.WebBrowserShortcutsEnabled = False
        '
        'lbl_mpstatus
        '
        Me.lbl_mpstatus.AutoSize = True
        Me.lbl_mpstatus.Location = New System.Drawing.Point(570, 503)
        Me.lbl_mpstatus.Name = "lbl_mpstatus"
        Me.lbl_mpstatus.Size = New System.Drawing.Size(41, 13)
        Me.lbl_mpstatus.TabIndex = 19
        Me.lbl_mpstatus.Text = "Stoped"
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.White
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(161, 482)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(111, 26)
        Me.TrackBar1.TabIndex = 20
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'brn_mute
        '
        Me.brn_mute.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.brn_mute.ImageIndex = 8
        Me.brn_mute.ImageList = Me.ImageList1
        Me.brn_mute.Location = New System.Drawing.Point(122, 475)
        Me.brn_mute.Name = "brn_mute"
        Me.brn_mute.Size = New System.Drawing.Size(33, 33)
        Me.brn_mute.TabIndex = 21
        Me.brn_mute.TabStop = False
        Me.brn_mute.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.brn_mute.UseVisualStyleBackColor = True
        '
        'btn_stop
        '
        Me.btn_stop.ImageIndex = 10
        Me.btn_stop.ImageList = Me.ImageList1
        Me.btn_stop.Location = New System.Drawing.Point(9, 475)
        Me.btn_stop.Name = "btn_stop"
        Me.btn_stop.Size = New System.Drawing.Size(46, 33)
        Me.btn_stop.TabIndex = 22
        Me.btn_stop.TabStop = False
        Me.btn_stop.UseVisualStyleBackColor = True
        '
        'lbl_biterate
        '
        Me.lbl_biterate.AutoSize = True
        Me.lbl_biterate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_biterate.Location = New System.Drawing.Point(570, 475)
        Me.lbl_biterate.Name = "lbl_biterate"
        Me.lbl_biterate.Size = New System.Drawing.Size(47, 13)
        Me.lbl_biterate.TabIndex = 23
        Me.lbl_biterate.Text = "Stoped"
        '
        'pic_playing
        '
        Me.pic_playing.Image = CType(resources.GetObject("pic_playing.Image"), System.Drawing.Image)
        Me.pic_playing.Location = New System.Drawing.Point(688, 498)
        Me.pic_playing.Name = "pic_playing"
        Me.pic_playing.Size = New System.Drawing.Size(67, 18)
        Me.pic_playing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic_playing.TabIndex = 24
        Me.pic_playing.TabStop = False
        Me.pic_playing.Visible = False
        '
        'pic_bufering
        '
        Me.pic_bufering.Image = CType(resources.GetObject("pic_bufering.Image"), System.Drawing.Image)
        Me.pic_bufering.Location = New System.Drawing.Point(688, 499)
        Me.pic_bufering.Name = "pic_bufering"
        Me.pic_bufering.Size = New System.Drawing.Size(67, 17)
        Me.pic_bufering.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic_bufering.TabIndex = 25
        Me.pic_bufering.TabStop = False
        Me.pic_bufering.Visible = False
        '
        'btn_pause
        '
        Me.btn_pause.ImageIndex = 12
        Me.btn_pause.ImageList = Me.ImageList1
        Me.btn_pause.Location = New System.Drawing.Point(61, 475)
        Me.btn_pause.Name = "btn_pause"
        Me.btn_pause.Size = New System.Drawing.Size(55, 33)
        Me.btn_pause.TabIndex = 26
        Me.btn_pause.TabStop = False
        Me.btn_pause.UseVisualStyleBackColor = True
        Me.btn_pause.Visible = False
        '
        'seekbar
        '
        Me.seekbar.AutoSize = False
        Me.seekbar.LargeChange = 0
        Me.seekbar.Location = New System.Drawing.Point(300, 544)
        Me.seekbar.Maximum = 100
        Me.seekbar.Name = "seekbar"
        Me.seekbar.Size = New System.Drawing.Size(111, 26)
        Me.seekbar.SmallChange = 0
        Me.seekbar.TabIndex = 27
        Me.seekbar.TabStop = False
        Me.seekbar.TickFrequency = 30
        Me.seekbar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.seekbar.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lbl_tempo
        '
        Me.lbl_tempo.AutoSize = True
        Me.lbl_tempo.Location = New System.Drawing.Point(292, 485)
        Me.lbl_tempo.Name = "lbl_tempo"
        Me.lbl_tempo.Size = New System.Drawing.Size(72, 13)
        Me.lbl_tempo.TabIndex = 28
        Me.lbl_tempo.Text = "00:00 / 00:00"
        Me.lbl_tempo.Visible = False
        '
        'pic_seek
        '
        Me.pic_seek.BackColor = System.Drawing.Color.Transparent
        Me.pic_seek.Image = CType(resources.GetObject("pic_seek.Image"), System.Drawing.Image)
        Me.pic_seek.Location = New System.Drawing.Point(273, 544)
        Me.pic_seek.Name = "pic_seek"
        Me.pic_seek.Size = New System.Drawing.Size(24, 24)
        Me.pic_seek.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pic_seek.TabIndex = 29
        Me.pic_seek.TabStop = False
        Me.pic_seek.Visible = False
        '
        'lbl_seachbysong
        '
        Me.lbl_seachbysong.AutoSize = True
        Me.lbl_seachbysong.Location = New System.Drawing.Point(163, 52)
        Me.lbl_seachbysong.Name = "lbl_seachbysong"
        Me.lbl_seachbysong.Size = New System.Drawing.Size(140, 13)
        Me.lbl_seachbysong.TabIndex = 35
        Me.lbl_seachbysong.Text = "Search by song title or artist:"
        '
        'lblemail2
        '
        Me.lblemail2.AutoSize = True
        Me.lblemail2.Location = New System.Drawing.Point(100, 128)
        Me.lblemail2.Name = "lblemail2"
        Me.lblemail2.Size = New System.Drawing.Size(110, 13)
        Me.lblemail2.TabIndex = 30
        Me.lblemail2.Text = "notiloo@fenmefen.example"
        '
        'lbl_status2
        '
        Me.lbl_status2.AutoSize = True
        Me.lbl_status2.Location = New System.Drawing.Point(523, 503)
        Me.lbl_status2.Name = "lbl_status2"
        Me.lbl_status2.Size = New System.Drawing.Size(40, 13)
        Me.lbl_status2.TabIndex = 30
        Me.lbl_status2.Text = "Status:"
        '
        'lbl_playing
        '
        Me.lbl_playing.AutoSize = True
        Me.lbl_playing.Location = New System.Drawing.Point(523, 475)
        Me.lbl_playing.Name = "lbl_playing"
        Me.lbl_playing.Size = New System.Drawing.Size(44, 13)
        Me.lbl_playing.TabIndex = 31
        Me.lbl_playing.Text = "Playing:"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(767, 520)
        Me.Controls.Add(Me.lbl_playing)
        Me.Controls.Add(Me.lbl_status2)
        Me.Controls.Add(Me.pic_seek)
        Me.Controls.Add(Me.btn_stop)
        Me.Controls.Add(Me.wb)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbl_tempo)
        Me.Controls.Add(Me.mp)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btn_pause)
        Me.Controls.Add(Me.brn_mute)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.pic_playing)
        Me.Controls.Add(Me.seekbar)
        Me.Controls.Add(Me.lbl_mpstatus)
        Me.Controls.Add(Me.lbl_biterate)
        Me.Controls.Add(Me.pic_bufering)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(783, 558)
        Me.MinimumSize = New System.Drawing.Size(783, 558)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Notiloo Internet Radio"
        CType(Me.lista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu_lista.ResumeLayout(False)
        CType(Me.mp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.favoritos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu_fav.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.countrybox.ResumeLayout(False)
        Me.genresbox.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ico_favoritestations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.ico_songsearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.savebox.ResumeLayout(False)
        Me.savebox.PerformLayout()
        CType(Me.mp3list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.memu_mp3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.ico_feedback, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.ico_newsletter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_twitterlogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_facebooklogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_dividersocial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.ico_tellafriend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.ico_about, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_dividerabout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_fenmefen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_superdownloads, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_ytuber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.icon_paypal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_paypal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_playing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_bufering, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seekbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_seek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
