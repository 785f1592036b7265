Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.InfoPercorsoFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriPercorsoFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RimuoviDallelencoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GestionePraticheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchivioPraticheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArchivioClientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpostazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuidaAllutilizzoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuSocialManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.WebView22 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.WebView23 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ProgressBar4 = New System.Windows.Forms.ProgressBar()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.WebView24 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ProgressBar5 = New System.Windows.Forms.ProgressBar()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.WebView25 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.WebView26 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.WebView27 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.WebView28 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.WebView21, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.WebView22, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.WebView23, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.WebView24, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.WebView25, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.WebView26, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.WebView27, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.WebView28, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(1033, 176)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(208, 124)
        Me.ListBox1.TabIndex = 0
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(1038, 343)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(199, 64)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(12, 144)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(204, 79)
        Me.ListBox3.TabIndex = 2
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(12, 251)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(204, 253)
        Me.ListView1.TabIndex = 3
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ListView2
        '
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView2.Location = New System.Drawing.Point(484, 182)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(329, 103)
        Me.ListView2.TabIndex = 4
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(12, 105)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 33)
        Me.Button1.TabIndex = 5
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(772, 140)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 36)
        Me.Button2.TabIndex = 6
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(1201, 129)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(37, 45)
        Me.Button3.TabIndex = 7
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(1038, 445)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(202, 117)
        Me.RichTextBox1.TabIndex = 8
        Me.RichTextBox1.Text = ""
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1111-78904578A", "333/15978909Bis"})
        Me.ComboBox1.Location = New System.Drawing.Point(124, 49)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(182, 23)
        Me.ComboBox1.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(428, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(188, 23)
        Me.TextBox1.TabIndex = 10
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1162, 591)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Salva"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.Location = New System.Drawing.Point(484, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Files di Scrittura"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label2.Location = New System.Drawing.Point(12, 233)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 15)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Files correlati alla pratica"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label3.Location = New System.Drawing.Point(1033, 149)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Normative di Interesse"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label4.Location = New System.Drawing.Point(1034, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 15)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Relativi alla pratica"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label5.Location = New System.Drawing.Point(1035, 421)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 15)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Note:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label6.Location = New System.Drawing.Point(28, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 15)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Numero Pratica"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label7.Location = New System.Drawing.Point(381, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 15)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Cliente"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoPercorsoFileToolStripMenuItem, Me.ApriPercorsoFileToolStripMenuItem, Me.RimuoviDallelencoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(179, 70)
        '
        'InfoPercorsoFileToolStripMenuItem
        '
        Me.InfoPercorsoFileToolStripMenuItem.Image = CType(resources.GetObject("InfoPercorsoFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InfoPercorsoFileToolStripMenuItem.Name = "InfoPercorsoFileToolStripMenuItem"
        Me.InfoPercorsoFileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.InfoPercorsoFileToolStripMenuItem.Text = "Info percorso file"
        '
        'ApriPercorsoFileToolStripMenuItem
        '
        Me.ApriPercorsoFileToolStripMenuItem.Image = CType(resources.GetObject("ApriPercorsoFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ApriPercorsoFileToolStripMenuItem.Name = "ApriPercorsoFileToolStripMenuItem"
        Me.ApriPercorsoFileToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ApriPercorsoFileToolStripMenuItem.Text = "Apri percorso file"
        '
        'RimuoviDallelencoToolStripMenuItem
        '
        Me.RimuoviDallelencoToolStripMenuItem.Image = CType(resources.GetObject("RimuoviDallelencoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RimuoviDallelencoToolStripMenuItem.Name = "RimuoviDallelencoToolStripMenuItem"
        Me.RimuoviDallelencoToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RimuoviDallelencoToolStripMenuItem.Text = "Rimuovi dall'elenco"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "pdf.png")
        Me.ImageList1.Images.SetKeyName(1, "word.png")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GestionePraticheToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1265, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'GestionePraticheToolStripMenuItem
        '
        Me.GestionePraticheToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivioPraticheToolStripMenuItem, Me.ArchivioClientiToolStripMenuItem})
        Me.GestionePraticheToolStripMenuItem.Name = "GestionePraticheToolStripMenuItem"
        Me.GestionePraticheToolStripMenuItem.Size = New System.Drawing.Size(111, 20)
        Me.GestionePraticheToolStripMenuItem.Text = "Gestione Pratiche"
        '
        'ArchivioPraticheToolStripMenuItem
        '
        Me.ArchivioPraticheToolStripMenuItem.Image = CType(resources.GetObject("ArchivioPraticheToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArchivioPraticheToolStripMenuItem.Name = "ArchivioPraticheToolStripMenuItem"
        Me.ArchivioPraticheToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ArchivioPraticheToolStripMenuItem.Text = "Archivio Pratiche"
        '
        'ArchivioClientiToolStripMenuItem
        '
        Me.ArchivioClientiToolStripMenuItem.Image = CType(resources.GetObject("ArchivioClientiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArchivioClientiToolStripMenuItem.Name = "ArchivioClientiToolStripMenuItem"
        Me.ArchivioClientiToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ArchivioClientiToolStripMenuItem.Text = "Archivio Clienti"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImpostazioniToolStripMenuItem, Me.GuidaAllutilizzoToolStripMenuItem, Me.InformazioniSuSocialManagerToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'ImpostazioniToolStripMenuItem
        '
        Me.ImpostazioniToolStripMenuItem.Image = CType(resources.GetObject("ImpostazioniToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImpostazioniToolStripMenuItem.Name = "ImpostazioniToolStripMenuItem"
        Me.ImpostazioniToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ImpostazioniToolStripMenuItem.Text = "Impostazioni"
        '
        'GuidaAllutilizzoToolStripMenuItem
        '
        Me.GuidaAllutilizzoToolStripMenuItem.Image = CType(resources.GetObject("GuidaAllutilizzoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GuidaAllutilizzoToolStripMenuItem.Name = "GuidaAllutilizzoToolStripMenuItem"
        Me.GuidaAllutilizzoToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.GuidaAllutilizzoToolStripMenuItem.Text = "Guida all'utilizzo"
        '
        'InformazioniSuSocialManagerToolStripMenuItem
        '
        Me.InformazioniSuSocialManagerToolStripMenuItem.Image = CType(resources.GetObject("InformazioniSuSocialManagerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InformazioniSuSocialManagerToolStripMenuItem.Name = "InformazioniSuSocialManagerToolStripMenuItem"
        Me.InformazioniSuSocialManagerToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.InformazioniSuSocialManagerToolStripMenuItem.Text = "Informazioni su Social Manager"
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
        Me.TabControl1.Location = New System.Drawing.Point(233, 91)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(783, 713)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ProgressBar1)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.WebView21)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(775, 685)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Sito personale"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar1.TabIndex = 22
        '
        'Button5
        '
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(14, 14)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'WebView21
        '
        Me.WebView21.AllowExternalDrop = True
        Me.WebView21.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView21.CreationProperties = Nothing
        Me.WebView21.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView21.Location = New System.Drawing.Point(0, 47)
        Me.WebView21.Name = "WebView21"
        Me.WebView21.Size = New System.Drawing.Size(772, 633)
        Me.WebView21.TabIndex = 0
        Me.WebView21.ZoomFactor = 1.0R
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ProgressBar2)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.WebView22)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(775, 685)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Facebook"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar2.TabIndex = 2
        '
        'Button6
        '
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(14, 14)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(28, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.UseVisualStyleBackColor = True
        '
        'WebView22
        '
        Me.WebView22.AllowExternalDrop = True
        Me.WebView22.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView22.CreationProperties = Nothing
        Me.WebView22.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView22.Location = New System.Drawing.Point(0, 47)
        Me.WebView22.Name = "WebView22"
        Me.WebView22.Size = New System.Drawing.Size(772, 633)
        Me.WebView22.TabIndex = 0
        Me.WebView22.ZoomFactor = 1.0R
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ProgressBar3)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.WebView23)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(775, 685)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Instagram"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar3.TabIndex = 2
        '
        'Button7
        '
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(14, 14)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(28, 23)
        Me.Button7.TabIndex = 1
        Me.Button7.UseVisualStyleBackColor = True
        '
        'WebView23
        '
        Me.WebView23.AllowExternalDrop = True
        Me.WebView23.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView23.CreationProperties = Nothing
        Me.WebView23.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView23.Location = New System.Drawing.Point(0, 47)
        Me.WebView23.Name = "WebView23"
        Me.WebView23.Size = New System.Drawing.Size(772, 633)
        Me.WebView23.TabIndex = 0
        Me.WebView23.ZoomFactor = 1.0R
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ProgressBar4)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.WebView24)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(775, 685)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Tik Tok"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ProgressBar4
        '
        Me.ProgressBar4.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar4.Name = "ProgressBar4"
        Me.ProgressBar4.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar4.TabIndex = 2
        '
        'Button8
        '
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(14, 14)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(28, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.UseVisualStyleBackColor = True
        '
        'WebView24
        '
        Me.WebView24.AllowExternalDrop = True
        Me.WebView24.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView24.CreationProperties = Nothing
        Me.WebView24.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView24.Location = New System.Drawing.Point(0, 47)
        Me.WebView24.Name = "WebView24"
        Me.WebView24.Size = New System.Drawing.Size(772, 633)
        Me.WebView24.TabIndex = 0
        Me.WebView24.ZoomFactor = 1.0R
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ProgressBar5)
        Me.TabPage5.Controls.Add(Me.Button9)
        Me.TabPage5.Controls.Add(Me.WebView25)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(775, 685)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Linkedin"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ProgressBar5
        '
        Me.ProgressBar5.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar5.Name = "ProgressBar5"
        Me.ProgressBar5.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar5.TabIndex = 2
        '
        'Button9
        '
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(14, 14)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(28, 23)
        Me.Button9.TabIndex = 1
        Me.Button9.UseVisualStyleBackColor = True
        '
        'WebView25
        '
        Me.WebView25.AllowExternalDrop = True
        Me.WebView25.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView25.CreationProperties = Nothing
        Me.WebView25.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView25.Location = New System.Drawing.Point(0, 47)
        Me.WebView25.Name = "WebView25"
        Me.WebView25.Size = New System.Drawing.Size(772, 633)
        Me.WebView25.TabIndex = 0
        Me.WebView25.ZoomFactor = 1.0R
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ProgressBar6)
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Controls.Add(Me.WebView26)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(775, 685)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Youtube"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar6.TabIndex = 2
        '
        'Button10
        '
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(14, 14)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 23)
        Me.Button10.TabIndex = 1
        Me.Button10.UseVisualStyleBackColor = True
        '
        'WebView26
        '
        Me.WebView26.AllowExternalDrop = True
        Me.WebView26.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView26.CreationProperties = Nothing
        Me.WebView26.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView26.Location = New System.Drawing.Point(0, 47)
        Me.WebView26.Name = "WebView26"
        Me.WebView26.Size = New System.Drawing.Size(772, 633)
        Me.WebView26.TabIndex = 0
        Me.WebView26.ZoomFactor = 1.0R
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.ProgressBar7)
        Me.TabPage7.Controls.Add(Me.Button11)
        Me.TabPage7.Controls.Add(Me.WebView27)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(775, 685)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "X (Twitter)"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar7.TabIndex = 2
        '
        'Button11
        '
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.Location = New System.Drawing.Point(14, 14)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(28, 23)
        Me.Button11.TabIndex = 1
        Me.Button11.UseVisualStyleBackColor = True
        '
        'WebView27
        '
        Me.WebView27.AllowExternalDrop = True
        Me.WebView27.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView27.CreationProperties = Nothing
        Me.WebView27.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView27.Location = New System.Drawing.Point(3, 47)
        Me.WebView27.Name = "WebView27"
        Me.WebView27.Size = New System.Drawing.Size(772, 633)
        Me.WebView27.TabIndex = 0
        Me.WebView27.ZoomFactor = 1.0R
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.ProgressBar8)
        Me.TabPage8.Controls.Add(Me.Button12)
        Me.TabPage8.Controls.Add(Me.WebView28)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(775, 685)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "WhatsApp"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(48, 15)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(210, 20)
        Me.ProgressBar8.TabIndex = 2
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(14, 14)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(28, 23)
        Me.Button12.TabIndex = 1
        Me.Button12.UseVisualStyleBackColor = True
        '
        'WebView28
        '
        Me.WebView28.AllowExternalDrop = True
        Me.WebView28.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WebView28.CreationProperties = Nothing
        Me.WebView28.DefaultBackgroundColor = System.Drawing.Color.DeepSkyBlue
        Me.WebView28.Location = New System.Drawing.Point(0, 47)
        Me.WebView28.Name = "WebView28"
        Me.WebView28.Size = New System.Drawing.Size(772, 633)
        Me.WebView28.TabIndex = 0
        Me.WebView28.ZoomFactor = 1.0R
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightYellow
        Me.ClientSize = New System.Drawing.Size(1265, 816)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Social Manager"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.WebView21, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.WebView22, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.WebView23, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.WebView24, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.WebView25, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.WebView26, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.WebView27, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.WebView28, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
