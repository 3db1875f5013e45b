Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabelleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterrogazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneAnagrafeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestioneCNSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SocietaCancellateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DepositarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CassettoFiscaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitàToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompattaDataBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResettaDataBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Cbo4 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.L5 = New System.Windows.Forms.Label()
        Me.C10 = New System.Windows.Forms.CheckBox()
        Me.Cmd1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cbo3 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.M1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cbo2 = New System.Windows.Forms.ComboBox()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.Cbo1 = New System.Windows.Forms.ComboBox()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.C6 = New System.Windows.Forms.CheckBox()
        Me.C5 = New System.Windows.Forms.CheckBox()
        Me.C4 = New System.Windows.Forms.CheckBox()
        Me.C9 = New System.Windows.Forms.CheckBox()
        Me.C8 = New System.Windows.Forms.CheckBox()
        Me.C7 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C3 = New System.Windows.Forms.CheckBox()
        Me.C2 = New System.Windows.Forms.CheckBox()
        Me.C1 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.LV1 = New System.Windows.Forms.ListView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.C15 = New System.Windows.Forms.CheckBox()
        Me.C14 = New System.Windows.Forms.CheckBox()
        Me.C13 = New System.Windows.Forms.CheckBox()
        Me.C12 = New System.Windows.Forms.CheckBox()
        Me.C11 = New System.Windows.Forms.CheckBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.L15 = New System.Windows.Forms.Label()
        Me.L14 = New System.Windows.Forms.Label()
        Me.L13 = New System.Windows.Forms.Label()
        Me.L12 = New System.Windows.Forms.Label()
        Me.Cmd2 = New System.Windows.Forms.Button()
        Me.P2 = New System.Windows.Forms.PictureBox()
        Me.M2 = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cbo5 = New System.Windows.Forms.ComboBox()
        Me.L11 = New System.Windows.Forms.Label()
        Me.L10 = New System.Windows.Forms.Label()
        Me.C19 = New System.Windows.Forms.CheckBox()
        Me.C18 = New System.Windows.Forms.CheckBox()
        Me.C17 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.C16 = New System.Windows.Forms.CheckBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Cbo6 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.M4 = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.L18 = New System.Windows.Forms.Label()
        Me.Cmd3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.M3 = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Cbo7 = New System.Windows.Forms.ComboBox()
        Me.L17 = New System.Windows.Forms.Label()
        Me.L16 = New System.Windows.Forms.Label()
        Me.C23 = New System.Windows.Forms.CheckBox()
        Me.C22 = New System.Windows.Forms.CheckBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.C21 = New System.Windows.Forms.CheckBox()
        Me.C26 = New System.Windows.Forms.CheckBox()
        Me.C25 = New System.Windows.Forms.CheckBox()
        Me.C24 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.C20 = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.L21 = New System.Windows.Forms.Label()
        Me.L20 = New System.Windows.Forms.Label()
        Me.Cmd4 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.M5 = New System.Windows.Forms.MaskedTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Cbo9 = New System.Windows.Forms.ComboBox()
        Me.L19 = New System.Windows.Forms.Label()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Cbo8 = New System.Windows.Forms.ComboBox()
        Me.C30 = New System.Windows.Forms.CheckBox()
        Me.C29 = New System.Windows.Forms.CheckBox()
        Me.C28 = New System.Windows.Forms.CheckBox()
        Me.C33 = New System.Windows.Forms.CheckBox()
        Me.C32 = New System.Windows.Forms.CheckBox()
        Me.C31 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.C27 = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.C37 = New System.Windows.Forms.CheckBox()
        Me.C36 = New System.Windows.Forms.CheckBox()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Cmd7 = New System.Windows.Forms.Button()
        Me.T14 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.L26 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.M11 = New System.Windows.Forms.MaskedTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.M9 = New System.Windows.Forms.MaskedTextBox()
        Me.M8 = New System.Windows.Forms.MaskedTextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Cbo23 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Cbo22 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Cbo21 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.T12 = New System.Windows.Forms.TextBox()
        Me.Cbo17 = New System.Windows.Forms.ComboBox()
        Me.T7 = New System.Windows.Forms.TextBox()
        Me.L27 = New System.Windows.Forms.Label()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.Cmd6 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.T13 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Cbo24 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.M10 = New System.Windows.Forms.MaskedTextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.T11 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Cbo20 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.T10 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.T9 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Cbo19 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Cbo18 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.T8 = New System.Windows.Forms.TextBox()
        Me.L25 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Cbo11 = New System.Windows.Forms.ComboBox()
        Me.T6 = New System.Windows.Forms.TextBox()
        Me.L24 = New System.Windows.Forms.Label()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.Cmd5 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.T5 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Cbo16 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.M7 = New System.Windows.Forms.MaskedTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.T4 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Cbo15 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.T3 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.T2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Cbo14 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Cbo13 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.L23 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.M6 = New System.Windows.Forms.MaskedTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.Cbo10 = New System.Windows.Forms.ComboBox()
        Me.C35 = New System.Windows.Forms.CheckBox()
        Me.C40 = New System.Windows.Forms.CheckBox()
        Me.C39 = New System.Windows.Forms.CheckBox()
        Me.C38 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.C34 = New System.Windows.Forms.CheckBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.L51 = New System.Windows.Forms.Label()
        Me.Cbo25 = New System.Windows.Forms.ComboBox()
        Me.C42 = New System.Windows.Forms.CheckBox()
        Me.C41 = New System.Windows.Forms.CheckBox()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.StatusStrip1.SuspendLayout
        Me.MenuStrip1.SuspendLayout
        Me.ToolStrip1.SuspendLayout
        Me.TabControl2.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.Panel1.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DataGridView1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage5.SuspendLayout
        Me.TabPage3.SuspendLayout
        Me.Panel2.SuspendLayout
        CType(Me.P2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DataGridView2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage4.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.Panel3.SuspendLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DataGridView3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage6.SuspendLayout
        Me.Panel4.SuspendLayout
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DataGridView4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage7.SuspendLayout
        Me.Panel7.SuspendLayout
        Me.Panel6.SuspendLayout
        CType(Me.DataGridView7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel5.SuspendLayout
        CType(Me.DataGridView6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DataGridView5,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage8.SuspendLayout
        CType(Me.DataGridView8,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 687)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1373, 24)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(125, 19)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(125, 19)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = false
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripStatusLabel3.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(200, 19)
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.AutoSize = false
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripStatusLabel4.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(150, 19)
        Me.ToolStripStatusLabel4.Text = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.ActiveLinkColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToolStripStatusLabel5.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(125, 19)
        Me.ToolStripStatusLabel5.Text = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = true
        Me.Timer1.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.TabelleToolStripMenuItem, Me.UtilitàToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1373, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Image = CType(resources.GetObject("EsciToolStripMenuItem.Image"),System.Drawing.Image)
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'TabelleToolStripMenuItem
        '
        Me.TabelleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InterrogazioniToolStripMenuItem, Me.GestioneAnagrafeToolStripMenuItem, Me.GestioneCNSToolStripMenuItem, Me.SocietaCancellateToolStripMenuItem, Me.DepositarioToolStripMenuItem, Me.ToolStripMenuItem1, Me.CassettoFiscaleToolStripMenuItem})
        Me.TabelleToolStripMenuItem.Name = "TabelleToolStripMenuItem"
        Me.TabelleToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.TabelleToolStripMenuItem.Text = "Tabelle"
        '
        'InterrogazioniToolStripMenuItem
        '
        Me.InterrogazioniToolStripMenuItem.Name = "InterrogazioniToolStripMenuItem"
        Me.InterrogazioniToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.InterrogazioniToolStripMenuItem.Text = "Interrogazioni"
        '
        'GestioneAnagrafeToolStripMenuItem
        '
        Me.GestioneAnagrafeToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GestioneAnagrafeToolStripMenuItem.Name = "GestioneAnagrafeToolStripMenuItem"
        Me.GestioneAnagrafeToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.GestioneAnagrafeToolStripMenuItem.Text = "Gesione Anagrafe"
        '
        'GestioneCNSToolStripMenuItem
        '
        Me.GestioneCNSToolStripMenuItem.Name = "GestioneCNSToolStripMenuItem"
        Me.GestioneCNSToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.GestioneCNSToolStripMenuItem.Text = "Gestione CNS"
        '
        'SocietaCancellateToolStripMenuItem
        '
        Me.SocietaCancellateToolStripMenuItem.Name = "SocietaCancellateToolStripMenuItem"
        Me.SocietaCancellateToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.SocietaCancellateToolStripMenuItem.Text = "Società Cancellate"
        '
        'DepositarioToolStripMenuItem
        '
        Me.DepositarioToolStripMenuItem.Name = "DepositarioToolStripMenuItem"
        Me.DepositarioToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.DepositarioToolStripMenuItem.Text = "Depositario scritture contabili"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(226, 6)
        '
        'CassettoFiscaleToolStripMenuItem
        '
        Me.CassettoFiscaleToolStripMenuItem.Name = "CassettoFiscaleToolStripMenuItem"
        Me.CassettoFiscaleToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.CassettoFiscaleToolStripMenuItem.Text = "Cassetto Fiscale"
        '
        'UtilitàToolStripMenuItem
        '
        Me.UtilitàToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompattaDataBaseToolStripMenuItem, Me.ToolStripMenuItem5, Me.ResettaDataBaseToolStripMenuItem})
        Me.UtilitàToolStripMenuItem.Name = "UtilitàToolStripMenuItem"
        Me.UtilitàToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.UtilitàToolStripMenuItem.Text = "Utilità"
        '
        'CompattaDataBaseToolStripMenuItem
        '
        Me.CompattaDataBaseToolStripMenuItem.Name = "CompattaDataBaseToolStripMenuItem"
        Me.CompattaDataBaseToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CompattaDataBaseToolStripMenuItem.Text = "Compatta DataBase"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(175, 6)
        '
        'ResettaDataBaseToolStripMenuItem
        '
        Me.ResettaDataBaseToolStripMenuItem.Name = "ResettaDataBaseToolStripMenuItem"
        Me.ResettaDataBaseToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.ResettaDataBaseToolStripMenuItem.Text = "Resetta DataBase"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ToolStripMenuItem4, Me.AboutToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem3.Text = "?"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"),System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(113, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.ToolStripButton6, Me.ToolStripSeparator5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1373, 38)
        Me.ToolStrip1.TabIndex = 12
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"),System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(73, 35)
        Me.ToolStripButton6.Text = "    Chiudi     "
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton6.ToolTipText = "Esci dal Programma"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 38)
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TabControl2.Location = New System.Drawing.Point(150, 167)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(917, 491)
        Me.TabControl2.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = true
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.Cbo4)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.C6)
        Me.TabPage1.Controls.Add(Me.C5)
        Me.TabPage1.Controls.Add(Me.C4)
        Me.TabPage1.Controls.Add(Me.C9)
        Me.TabPage1.Controls.Add(Me.C8)
        Me.TabPage1.Controls.Add(Me.C7)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.C3)
        Me.TabPage1.Controls.Add(Me.C2)
        Me.TabPage1.Controls.Add(Me.C1)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.LV1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(909, 462)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "CNS"
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'Cbo4
        '
        Me.Cbo4.FormattingEnabled = true
        Me.Cbo4.Location = New System.Drawing.Point(19, 376)
        Me.Cbo4.Name = "Cbo4"
        Me.Cbo4.Size = New System.Drawing.Size(171, 24)
        Me.Cbo4.TabIndex = 14
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.L5)
        Me.Panel1.Controls.Add(Me.C10)
        Me.Panel1.Controls.Add(Me.Cmd1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Cbo3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.M1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Cbo2)
        Me.Panel1.Controls.Add(Me.L4)
        Me.Panel1.Controls.Add(Me.L3)
        Me.Panel1.Controls.Add(Me.Cbo1)
        Me.Panel1.Controls.Add(Me.L2)
        Me.Panel1.Controls.Add(Me.L1)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Panel1.Location = New System.Drawing.Point(208, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(646, 373)
        Me.Panel1.TabIndex = 13
        Me.Panel1.Visible = false
        '
        'L5
        '
        Me.L5.AutoSize = true
        Me.L5.Location = New System.Drawing.Point(226, 40)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(117, 17)
        Me.L5.TabIndex = 24
        Me.L5.Text = "ID_PROGRDATA"
        Me.L5.Visible = false
        '
        'C10
        '
        Me.C10.AutoSize = true
        Me.C10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C10.Location = New System.Drawing.Point(164, 175)
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(146, 20)
        Me.C10.TabIndex = 23
        Me.C10.Text = "Utilizza altro numero"
        Me.C10.UseVisualStyleBackColor = true
        '
        'Cmd1
        '
        Me.Cmd1.Location = New System.Drawing.Point(319, 145)
        Me.Cmd1.Name = "Cmd1"
        Me.Cmd1.Size = New System.Drawing.Size(166, 26)
        Me.Cmd1.TabIndex = 22
        Me.Cmd1.UseVisualStyleBackColor = true
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(161, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 17)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "NR. Carta"
        '
        'Cbo3
        '
        Me.Cbo3.FormattingEnabled = true
        Me.Cbo3.Location = New System.Drawing.Point(164, 145)
        Me.Cbo3.Name = "Cbo3"
        Me.Cbo3.Size = New System.Drawing.Size(137, 24)
        Me.Cbo3.TabIndex = 20
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.esci
        Me.PictureBox1.Location = New System.Drawing.Point(610, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = false
        '
        'M1
        '
        Me.M1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M1.Location = New System.Drawing.Point(55, 145)
        Me.M1.Mask = "00/00/0000"
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(86, 26)
        Me.M1.TabIndex = 7
        Me.M1.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(52, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Scadenza"
        '
        'Cbo2
        '
        Me.Cbo2.FormattingEnabled = true
        Me.Cbo2.Location = New System.Drawing.Point(507, 93)
        Me.Cbo2.Name = "Cbo2"
        Me.Cbo2.Size = New System.Drawing.Size(72, 24)
        Me.Cbo2.TabIndex = 5
        '
        'L4
        '
        Me.L4.AutoSize = true
        Me.L4.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.L4.Location = New System.Drawing.Point(504, 73)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(53, 17)
        Me.L4.TabIndex = 4
        Me.L4.Text = "Gestito"
        '
        'L3
        '
        Me.L3.AutoSize = true
        Me.L3.Location = New System.Drawing.Point(52, 73)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(65, 17)
        Me.L3.TabIndex = 3
        Me.L3.Text = "Soggetto"
        '
        'Cbo1
        '
        Me.Cbo1.FormattingEnabled = true
        Me.Cbo1.Location = New System.Drawing.Point(55, 93)
        Me.Cbo1.Name = "Cbo1"
        Me.Cbo1.Size = New System.Drawing.Size(430, 24)
        Me.Cbo1.TabIndex = 2
        '
        'L2
        '
        Me.L2.AutoSize = true
        Me.L2.Location = New System.Drawing.Point(133, 40)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(75, 17)
        Me.L2.TabIndex = 1
        Me.L2.Text = "ID_CARTA"
        Me.L2.Visible = false
        '
        'L1
        '
        Me.L1.AutoSize = true
        Me.L1.Location = New System.Drawing.Point(52, 40)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(71, 17)
        Me.L1.TabIndex = 0
        Me.L1.Text = "ID_SOGG"
        Me.L1.Visible = false
        '
        'C6
        '
        Me.C6.AutoSize = true
        Me.C6.Location = New System.Drawing.Point(19, 190)
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(108, 20)
        Me.C6.TabIndex = 12
        Me.C6.Text = "CNS Scadute"
        Me.C6.UseVisualStyleBackColor = true
        '
        'C5
        '
        Me.C5.AutoSize = true
        Me.C5.Location = New System.Drawing.Point(19, 158)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(133, 20)
        Me.C5.TabIndex = 11
        Me.C5.Text = "CNS -Non-Gestite"
        Me.C5.UseVisualStyleBackColor = true
        '
        'C4
        '
        Me.C4.AutoSize = true
        Me.C4.Location = New System.Drawing.Point(19, 125)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(100, 20)
        Me.C4.TabIndex = 10
        Me.C4.Text = "CNS Gestite"
        Me.C4.UseVisualStyleBackColor = true
        '
        'C9
        '
        Me.C9.AutoSize = true
        Me.C9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C9.Location = New System.Drawing.Point(20, 341)
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(71, 20)
        Me.C9.TabIndex = 9
        Me.C9.Text = "Elimina"
        Me.C9.UseVisualStyleBackColor = true
        '
        'C8
        '
        Me.C8.AutoSize = true
        Me.C8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C8.Location = New System.Drawing.Point(19, 303)
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(78, 20)
        Me.C8.TabIndex = 8
        Me.C8.Text = "Modifica"
        Me.C8.UseVisualStyleBackColor = true
        '
        'C7
        '
        Me.C7.AutoSize = true
        Me.C7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C7.Location = New System.Drawing.Point(19, 268)
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(76, 20)
        Me.C7.TabIndex = 7
        Me.C7.Text = "Inserisci"
        Me.C7.UseVisualStyleBackColor = true
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Gestione CNS"
        '
        'C3
        '
        Me.C3.AutoSize = true
        Me.C3.Location = New System.Drawing.Point(19, 93)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(154, 20)
        Me.C3.TabIndex = 4
        Me.C3.Text = "Ordina per Scadenza"
        Me.C3.UseVisualStyleBackColor = true
        '
        'C2
        '
        Me.C2.AutoSize = true
        Me.C2.Location = New System.Drawing.Point(19, 61)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(148, 20)
        Me.C2.TabIndex = 3
        Me.C2.Text = "Ordina per Soggetto"
        Me.C2.UseVisualStyleBackColor = true
        '
        'C1
        '
        Me.C1.AutoSize = true
        Me.C1.Location = New System.Drawing.Point(19, 27)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(125, 20)
        Me.C1.TabIndex = 2
        Me.C1.Text = "Ordina per Carta"
        Me.C1.UseVisualStyleBackColor = true
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = false
        Me.DataGridView1.AllowUserToDeleteRows = false
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(208, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = true
        Me.DataGridView1.Size = New System.Drawing.Size(1145, 587)
        Me.DataGridView1.TabIndex = 1
        '
        'LV1
        '
        Me.LV1.Location = New System.Drawing.Point(332, 6)
        Me.LV1.Name = "LV1"
        Me.LV1.Size = New System.Drawing.Size(675, 566)
        Me.LV1.TabIndex = 0
        Me.LV1.UseCompatibleStateImageBehavior = false
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = true
        Me.TabPage5.Controls.Add(Me.C15)
        Me.TabPage5.Controls.Add(Me.C14)
        Me.TabPage5.Controls.Add(Me.C13)
        Me.TabPage5.Controls.Add(Me.C12)
        Me.TabPage5.Controls.Add(Me.C11)
        Me.TabPage5.Controls.Add(Me.ReportViewer1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(909, 462)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Stampe CNS"
        Me.TabPage5.UseVisualStyleBackColor = true
        '
        'C15
        '
        Me.C15.AutoSize = true
        Me.C15.Location = New System.Drawing.Point(8, 178)
        Me.C15.Name = "C15"
        Me.C15.Size = New System.Drawing.Size(158, 20)
        Me.C15.TabIndex = 7
        Me.C15.Text = "Stampa CNS Scadute"
        Me.C15.UseVisualStyleBackColor = true
        '
        'C14
        '
        Me.C14.AutoSize = true
        Me.C14.Location = New System.Drawing.Point(8, 143)
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(175, 20)
        Me.C14.TabIndex = 6
        Me.C14.Text = "Stampa CNS non Gestite"
        Me.C14.UseVisualStyleBackColor = true
        '
        'C13
        '
        Me.C13.AutoSize = true
        Me.C13.Location = New System.Drawing.Point(8, 105)
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(161, 20)
        Me.C13.TabIndex = 5
        Me.C13.Text = "Stampa per Scadenza"
        Me.C13.UseVisualStyleBackColor = true
        '
        'C12
        '
        Me.C12.AutoSize = true
        Me.C12.Location = New System.Drawing.Point(8, 66)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(166, 20)
        Me.C12.TabIndex = 4
        Me.C12.Text = "Stampa per Nr. di Carta"
        Me.C12.UseVisualStyleBackColor = true
        '
        'C11
        '
        Me.C11.AutoSize = true
        Me.C11.Location = New System.Drawing.Point(8, 30)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(153, 20)
        Me.C11.TabIndex = 3
        Me.C11.Text = "Stampa CNS  Gestite"
        Me.C11.UseVisualStyleBackColor = true
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(185, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1441, 593)
        Me.ReportViewer1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = true
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.C19)
        Me.TabPage3.Controls.Add(Me.C18)
        Me.TabPage3.Controls.Add(Me.C17)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.C16)
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Controls.Add(Me.ListView1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(909, 462)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Società Cancellate"
        Me.TabPage3.UseVisualStyleBackColor = true
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.L15)
        Me.Panel2.Controls.Add(Me.L14)
        Me.Panel2.Controls.Add(Me.L13)
        Me.Panel2.Controls.Add(Me.L12)
        Me.Panel2.Controls.Add(Me.Cmd2)
        Me.Panel2.Controls.Add(Me.P2)
        Me.Panel2.Controls.Add(Me.M2)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Cbo5)
        Me.Panel2.Controls.Add(Me.L11)
        Me.Panel2.Controls.Add(Me.L10)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Panel2.Location = New System.Drawing.Point(208, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(595, 373)
        Me.Panel2.TabIndex = 13
        Me.Panel2.Visible = false
        '
        'L15
        '
        Me.L15.AutoSize = true
        Me.L15.Location = New System.Drawing.Point(55, 307)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(74, 17)
        Me.L15.TabIndex = 26
        Me.L15.Text = "Partita IVA"
        '
        'L14
        '
        Me.L14.AutoSize = true
        Me.L14.Location = New System.Drawing.Point(55, 272)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(99, 17)
        Me.L14.TabIndex = 25
        Me.L14.Text = "Codice Fiscale"
        '
        'L13
        '
        Me.L13.AutoSize = true
        Me.L13.Location = New System.Drawing.Point(170, 307)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(74, 17)
        Me.L13.TabIndex = 24
        Me.L13.Text = "Partita IVA"
        '
        'L12
        '
        Me.L12.AutoSize = true
        Me.L12.Location = New System.Drawing.Point(170, 272)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(99, 17)
        Me.L12.TabIndex = 23
        Me.L12.Text = "Codice Fiscale"
        '
        'Cmd2
        '
        Me.Cmd2.Location = New System.Drawing.Point(294, 184)
        Me.Cmd2.Name = "Cmd2"
        Me.Cmd2.Size = New System.Drawing.Size(139, 26)
        Me.Cmd2.TabIndex = 22
        Me.Cmd2.UseVisualStyleBackColor = true
        '
        'P2
        '
        Me.P2.Image = My.Resources.Resources.esci
        Me.P2.Location = New System.Drawing.Point(557, 3)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(33, 37)
        Me.P2.TabIndex = 19
        Me.P2.TabStop = false
        '
        'M2
        '
        Me.M2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M2.Location = New System.Drawing.Point(139, 135)
        Me.M2.Mask = "00/00/0000"
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(105, 29)
        Me.M2.TabIndex = 7
        Me.M2.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Location = New System.Drawing.Point(58, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 17)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Scadenza"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(52, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 17)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Soggetto"
        '
        'Cbo5
        '
        Me.Cbo5.FormattingEnabled = true
        Me.Cbo5.Location = New System.Drawing.Point(55, 93)
        Me.Cbo5.Name = "Cbo5"
        Me.Cbo5.Size = New System.Drawing.Size(430, 24)
        Me.Cbo5.TabIndex = 2
        '
        'L11
        '
        Me.L11.AutoSize = true
        Me.L11.Location = New System.Drawing.Point(133, 40)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(21, 17)
        Me.L11.TabIndex = 1
        Me.L11.Text = "ID"
        Me.L11.Visible = false
        '
        'L10
        '
        Me.L10.AutoSize = true
        Me.L10.Location = New System.Drawing.Point(52, 40)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(71, 17)
        Me.L10.TabIndex = 0
        Me.L10.Text = "ID_SOGG"
        '
        'C19
        '
        Me.C19.AutoSize = true
        Me.C19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C19.Location = New System.Drawing.Point(21, 202)
        Me.C19.Name = "C19"
        Me.C19.Size = New System.Drawing.Size(71, 20)
        Me.C19.TabIndex = 9
        Me.C19.Text = "Elimina"
        Me.C19.UseVisualStyleBackColor = true
        '
        'C18
        '
        Me.C18.AutoSize = true
        Me.C18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C18.Location = New System.Drawing.Point(21, 176)
        Me.C18.Name = "C18"
        Me.C18.Size = New System.Drawing.Size(78, 20)
        Me.C18.TabIndex = 8
        Me.C18.Text = "Modifica"
        Me.C18.UseVisualStyleBackColor = true
        '
        'C17
        '
        Me.C17.AutoSize = true
        Me.C17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C17.Location = New System.Drawing.Point(21, 150)
        Me.C17.Name = "C17"
        Me.C17.Size = New System.Drawing.Size(76, 20)
        Me.C17.TabIndex = 7
        Me.C17.Text = "Inserisci"
        Me.C17.UseVisualStyleBackColor = true
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 126)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Gestione"
        '
        'C16
        '
        Me.C16.AutoSize = true
        Me.C16.Location = New System.Drawing.Point(21, 60)
        Me.C16.Name = "C16"
        Me.C16.Size = New System.Drawing.Size(148, 20)
        Me.C16.TabIndex = 3
        Me.C16.Text = "Ordina per Soggetto"
        Me.C16.UseVisualStyleBackColor = true
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = false
        Me.DataGridView2.AllowUserToDeleteRows = false
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(208, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = true
        Me.DataGridView2.Size = New System.Drawing.Size(1145, 587)
        Me.DataGridView2.TabIndex = 1
        '
        'ListView1
        '
        Me.ListView1.Location = New System.Drawing.Point(332, 6)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(675, 566)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = false
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = true
        Me.TabPage4.Controls.Add(Me.ReportViewer2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(909, 462)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Elenco Società Cancellate"
        Me.TabPage4.UseVisualStyleBackColor = true
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(903, 456)
        Me.ReportViewer2.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = true
        Me.TabPage2.Controls.Add(Me.ReportViewer3)
        Me.TabPage2.Controls.Add(Me.Cbo6)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.C23)
        Me.TabPage2.Controls.Add(Me.C22)
        Me.TabPage2.Controls.Add(Me.DataGridView3)
        Me.TabPage2.Controls.Add(Me.C21)
        Me.TabPage2.Controls.Add(Me.C26)
        Me.TabPage2.Controls.Add(Me.C25)
        Me.TabPage2.Controls.Add(Me.C24)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.C20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(909, 462)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Depositario Scritture Contabili"
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Location = New System.Drawing.Point(290, -3)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1067, 597)
        Me.ReportViewer3.TabIndex = 21
        '
        'Cbo6
        '
        Me.Cbo6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Cbo6.FormattingEnabled = true
        Me.Cbo6.Location = New System.Drawing.Point(147, 231)
        Me.Cbo6.Name = "Cbo6"
        Me.Cbo6.Size = New System.Drawing.Size(102, 26)
        Me.Cbo6.TabIndex = 20
        Me.Cbo6.Visible = false
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.M4)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.L18)
        Me.Panel3.Controls.Add(Me.Cmd3)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.M3)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Cbo7)
        Me.Panel3.Controls.Add(Me.L17)
        Me.Panel3.Controls.Add(Me.L16)
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Panel3.Location = New System.Drawing.Point(322, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(548, 373)
        Me.Panel3.TabIndex = 19
        Me.Panel3.Visible = false
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Location = New System.Drawing.Point(179, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 17)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Cessato"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(52, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 17)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Dal"
        '
        'M4
        '
        Me.M4.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M4.Location = New System.Drawing.Point(182, 150)
        Me.M4.Mask = "00/00/0000"
        Me.M4.Name = "M4"
        Me.M4.Size = New System.Drawing.Size(105, 26)
        Me.M4.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Location = New System.Drawing.Point(55, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 17)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Codice Fiscale"
        '
        'L18
        '
        Me.L18.AutoSize = true
        Me.L18.Location = New System.Drawing.Point(55, 285)
        Me.L18.Name = "L18"
        Me.L18.Size = New System.Drawing.Size(99, 17)
        Me.L18.TabIndex = 23
        Me.L18.Text = "Codice Fiscale"
        '
        'Cmd3
        '
        Me.Cmd3.Location = New System.Drawing.Point(337, 150)
        Me.Cmd3.Name = "Cmd3"
        Me.Cmd3.Size = New System.Drawing.Size(145, 26)
        Me.Cmd3.TabIndex = 6
        Me.Cmd3.UseVisualStyleBackColor = true
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.esci
        Me.PictureBox2.Location = New System.Drawing.Point(507, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = false
        '
        'M3
        '
        Me.M3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M3.Location = New System.Drawing.Point(55, 150)
        Me.M3.Mask = "00/00/0000"
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(105, 26)
        Me.M3.TabIndex = 3
        Me.M3.ValidatingType = GetType(Date)
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Location = New System.Drawing.Point(52, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 17)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Soggetto"
        '
        'Cbo7
        '
        Me.Cbo7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Cbo7.FormattingEnabled = true
        Me.Cbo7.Location = New System.Drawing.Point(55, 93)
        Me.Cbo7.Name = "Cbo7"
        Me.Cbo7.Size = New System.Drawing.Size(427, 24)
        Me.Cbo7.TabIndex = 2
        '
        'L17
        '
        Me.L17.AutoSize = true
        Me.L17.Location = New System.Drawing.Point(133, 40)
        Me.L17.Name = "L17"
        Me.L17.Size = New System.Drawing.Size(21, 17)
        Me.L17.TabIndex = 1
        Me.L17.Text = "ID"
        '
        'L16
        '
        Me.L16.AutoSize = true
        Me.L16.Location = New System.Drawing.Point(52, 40)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(71, 17)
        Me.L16.TabIndex = 0
        Me.L16.Text = "ID_SOGG"
        '
        'C23
        '
        Me.C23.AutoSize = true
        Me.C23.Location = New System.Drawing.Point(15, 120)
        Me.C23.Name = "C23"
        Me.C23.Size = New System.Drawing.Size(136, 20)
        Me.C23.TabIndex = 18
        Me.C23.Text = "Stampa Non  Attivi"
        Me.C23.UseVisualStyleBackColor = true
        '
        'C22
        '
        Me.C22.AutoSize = true
        Me.C22.Location = New System.Drawing.Point(15, 94)
        Me.C22.Name = "C22"
        Me.C22.Size = New System.Drawing.Size(105, 20)
        Me.C22.TabIndex = 17
        Me.C22.Text = "Stampa Attivi"
        Me.C22.UseVisualStyleBackColor = true
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = false
        Me.DataGridView3.AllowUserToDeleteRows = false
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(321, -3)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = true
        Me.DataGridView3.Size = New System.Drawing.Size(1024, 587)
        Me.DataGridView3.TabIndex = 16
        '
        'C21
        '
        Me.C21.AutoSize = true
        Me.C21.Location = New System.Drawing.Point(15, 67)
        Me.C21.Name = "C21"
        Me.C21.Size = New System.Drawing.Size(173, 20)
        Me.C21.TabIndex = 15
        Me.C21.Text = "Elenco Soggetti Cessati "
        Me.C21.UseVisualStyleBackColor = true
        '
        'C26
        '
        Me.C26.AutoSize = true
        Me.C26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C26.Location = New System.Drawing.Point(15, 283)
        Me.C26.Name = "C26"
        Me.C26.Size = New System.Drawing.Size(71, 20)
        Me.C26.TabIndex = 14
        Me.C26.Text = "Elimina"
        Me.C26.UseVisualStyleBackColor = true
        '
        'C25
        '
        Me.C25.AutoSize = true
        Me.C25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C25.Location = New System.Drawing.Point(15, 257)
        Me.C25.Name = "C25"
        Me.C25.Size = New System.Drawing.Size(78, 20)
        Me.C25.TabIndex = 13
        Me.C25.Text = "Modifica"
        Me.C25.UseVisualStyleBackColor = true
        '
        'C24
        '
        Me.C24.AutoSize = true
        Me.C24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C24.Location = New System.Drawing.Point(15, 231)
        Me.C24.Name = "C24"
        Me.C24.Size = New System.Drawing.Size(76, 20)
        Me.C24.TabIndex = 12
        Me.C24.Text = "Inserisci"
        Me.C24.UseVisualStyleBackColor = true
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Gestione"
        '
        'C20
        '
        Me.C20.AutoSize = true
        Me.C20.Location = New System.Drawing.Point(15, 41)
        Me.C20.Name = "C20"
        Me.C20.Size = New System.Drawing.Size(161, 20)
        Me.C20.TabIndex = 10
        Me.C20.Text = "Elenco  Soggetto Attivi"
        Me.C20.UseVisualStyleBackColor = true
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = true
        Me.TabPage6.Controls.Add(Me.Panel4)
        Me.TabPage6.Controls.Add(Me.ReportViewer4)
        Me.TabPage6.Controls.Add(Me.DataGridView4)
        Me.TabPage6.Controls.Add(Me.Cbo8)
        Me.TabPage6.Controls.Add(Me.C30)
        Me.TabPage6.Controls.Add(Me.C29)
        Me.TabPage6.Controls.Add(Me.C28)
        Me.TabPage6.Controls.Add(Me.C33)
        Me.TabPage6.Controls.Add(Me.C32)
        Me.TabPage6.Controls.Add(Me.C31)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.C27)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(909, 462)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "Cassetto Fiscale"
        Me.TabPage6.UseVisualStyleBackColor = true
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.L21)
        Me.Panel4.Controls.Add(Me.L20)
        Me.Panel4.Controls.Add(Me.Cmd4)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.M5)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Cbo9)
        Me.Panel4.Controls.Add(Me.L19)
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Panel4.Location = New System.Drawing.Point(329, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(551, 373)
        Me.Panel4.TabIndex = 32
        Me.Panel4.Visible = false
        '
        'L21
        '
        Me.L21.AutoSize = true
        Me.L21.Location = New System.Drawing.Point(66, 303)
        Me.L21.Name = "L21"
        Me.L21.Size = New System.Drawing.Size(99, 17)
        Me.L21.TabIndex = 25
        Me.L21.Text = "Codice Fiscale"
        '
        'L20
        '
        Me.L20.AutoSize = true
        Me.L20.Location = New System.Drawing.Point(140, 40)
        Me.L20.Name = "L20"
        Me.L20.Size = New System.Drawing.Size(21, 17)
        Me.L20.TabIndex = 24
        Me.L20.Text = "ID"
        Me.L20.Visible = false
        '
        'Cmd4
        '
        Me.Cmd4.Location = New System.Drawing.Point(203, 196)
        Me.Cmd4.Name = "Cmd4"
        Me.Cmd4.Size = New System.Drawing.Size(130, 26)
        Me.Cmd4.TabIndex = 22
        Me.Cmd4.UseVisualStyleBackColor = true
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Location = New System.Drawing.Point(66, 275)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 17)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Codice Fiscale"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.esci
        Me.PictureBox3.Location = New System.Drawing.Point(510, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox3.TabIndex = 19
        Me.PictureBox3.TabStop = false
        '
        'M5
        '
        Me.M5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M5.Location = New System.Drawing.Point(205, 144)
        Me.M5.Mask = "00/00/0000"
        Me.M5.Name = "M5"
        Me.M5.Size = New System.Drawing.Size(128, 32)
        Me.M5.TabIndex = 7
        Me.M5.ValidatingType = GetType(Date)
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(240, 124)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 17)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Scadenza"
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Location = New System.Drawing.Point(52, 73)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 17)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Soggetto"
        '
        'Cbo9
        '
        Me.Cbo9.FormattingEnabled = true
        Me.Cbo9.Location = New System.Drawing.Point(55, 93)
        Me.Cbo9.Name = "Cbo9"
        Me.Cbo9.Size = New System.Drawing.Size(430, 24)
        Me.Cbo9.TabIndex = 2
        '
        'L19
        '
        Me.L19.AutoSize = true
        Me.L19.Location = New System.Drawing.Point(52, 40)
        Me.L19.Name = "L19"
        Me.L19.Size = New System.Drawing.Size(71, 17)
        Me.L19.TabIndex = 0
        Me.L19.Text = "ID_SOGG"
        Me.L19.Visible = false
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Location = New System.Drawing.Point(331, 4)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(1026, 586)
        Me.ReportViewer4.TabIndex = 31
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = false
        Me.DataGridView4.AllowUserToDeleteRows = false
        Me.DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(329, 0)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = true
        Me.DataGridView4.Size = New System.Drawing.Size(1028, 587)
        Me.DataGridView4.TabIndex = 30
        '
        'Cbo8
        '
        Me.Cbo8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Cbo8.FormattingEnabled = true
        Me.Cbo8.Location = New System.Drawing.Point(155, 239)
        Me.Cbo8.Name = "Cbo8"
        Me.Cbo8.Size = New System.Drawing.Size(102, 26)
        Me.Cbo8.TabIndex = 29
        Me.Cbo8.Visible = false
        '
        'C30
        '
        Me.C30.AutoSize = true
        Me.C30.Location = New System.Drawing.Point(23, 128)
        Me.C30.Name = "C30"
        Me.C30.Size = New System.Drawing.Size(161, 20)
        Me.C30.TabIndex = 28
        Me.C30.Text = "Stampa per Scadenza"
        Me.C30.UseVisualStyleBackColor = true
        '
        'C29
        '
        Me.C29.AutoSize = true
        Me.C29.Location = New System.Drawing.Point(23, 102)
        Me.C29.Name = "C29"
        Me.C29.Size = New System.Drawing.Size(155, 20)
        Me.C29.TabIndex = 27
        Me.C29.Text = "Stampa per Soggetto"
        Me.C29.UseVisualStyleBackColor = true
        '
        'C28
        '
        Me.C28.AutoSize = true
        Me.C28.Location = New System.Drawing.Point(23, 75)
        Me.C28.Name = "C28"
        Me.C28.Size = New System.Drawing.Size(174, 20)
        Me.C28.TabIndex = 26
        Me.C28.Text = "Visualizza per Scadenza"
        Me.C28.UseVisualStyleBackColor = true
        '
        'C33
        '
        Me.C33.AutoSize = true
        Me.C33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C33.Location = New System.Drawing.Point(23, 291)
        Me.C33.Name = "C33"
        Me.C33.Size = New System.Drawing.Size(71, 20)
        Me.C33.TabIndex = 25
        Me.C33.Text = "Elimina"
        Me.C33.UseVisualStyleBackColor = true
        '
        'C32
        '
        Me.C32.AutoSize = true
        Me.C32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C32.Location = New System.Drawing.Point(23, 265)
        Me.C32.Name = "C32"
        Me.C32.Size = New System.Drawing.Size(78, 20)
        Me.C32.TabIndex = 24
        Me.C32.Text = "Modifica"
        Me.C32.UseVisualStyleBackColor = true
        '
        'C31
        '
        Me.C31.AutoSize = true
        Me.C31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C31.Location = New System.Drawing.Point(23, 239)
        Me.C31.Name = "C31"
        Me.C31.Size = New System.Drawing.Size(76, 20)
        Me.C31.TabIndex = 23
        Me.C31.Text = "Inserisci"
        Me.C31.UseVisualStyleBackColor = true
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.Location = New System.Drawing.Point(20, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Gestione"
        '
        'C27
        '
        Me.C27.AutoSize = true
        Me.C27.Location = New System.Drawing.Point(23, 49)
        Me.C27.Name = "C27"
        Me.C27.Size = New System.Drawing.Size(168, 20)
        Me.C27.TabIndex = 21
        Me.C27.Text = "Visualizza per Soggetto"
        Me.C27.UseVisualStyleBackColor = true
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = true
        Me.TabPage7.Controls.Add(Me.C37)
        Me.TabPage7.Controls.Add(Me.C36)
        Me.TabPage7.Controls.Add(Me.ReportViewer5)
        Me.TabPage7.Controls.Add(Me.Panel7)
        Me.TabPage7.Controls.Add(Me.Panel6)
        Me.TabPage7.Controls.Add(Me.Panel5)
        Me.TabPage7.Controls.Add(Me.DataGridView5)
        Me.TabPage7.Controls.Add(Me.Cbo10)
        Me.TabPage7.Controls.Add(Me.C35)
        Me.TabPage7.Controls.Add(Me.C40)
        Me.TabPage7.Controls.Add(Me.C39)
        Me.TabPage7.Controls.Add(Me.C38)
        Me.TabPage7.Controls.Add(Me.Label12)
        Me.TabPage7.Controls.Add(Me.C34)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(909, 462)
        Me.TabPage7.TabIndex = 5
        Me.TabPage7.Text = "Gestione Anagrafe"
        Me.TabPage7.UseVisualStyleBackColor = true
        '
        'C37
        '
        Me.C37.AutoSize = true
        Me.C37.Location = New System.Drawing.Point(12, 137)
        Me.C37.Name = "C37"
        Me.C37.Size = New System.Drawing.Size(221, 20)
        Me.C37.TabIndex = 46
        Me.C37.Text = "Visual. / Stampa  Società NGestite"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.C37.UseVisualStyleBackColor = true
        '
        'C36
        '
        Me.C36.AutoSize = true
        Me.C36.Location = New System.Drawing.Point(12, 111)
        Me.C36.Name = "C36"
        Me.C36.Size = New System.Drawing.Size(221, 20)
        Me.C36.TabIndex = 45
        Me.C36.Text = "Visual. / Stampa  Società Gestite"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        Me.C36.UseVisualStyleBackColor = true
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Location = New System.Drawing.Point(256, 2)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(1091, 585)
        Me.ReportViewer5.TabIndex = 44
        Me.ReportViewer5.Visible = false
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label43)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Cmd7)
        Me.Panel7.Controls.Add(Me.T14)
        Me.Panel7.Location = New System.Drawing.Point(256, 366)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(310, 128)
        Me.Panel7.TabIndex = 43
        '
        'Label43
        '
        Me.Label43.AutoSize = true
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label43.Location = New System.Drawing.Point(61, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(179, 16)
        Me.Label43.TabIndex = 70
        Me.Label43.Text = "Inserisci il codice fiscale"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.Location = New System.Drawing.Point(279, 4)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 16)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "X"
        '
        'Cmd7
        '
        Me.Cmd7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Cmd7.Location = New System.Drawing.Point(104, 79)
        Me.Cmd7.Name = "Cmd7"
        Me.Cmd7.Size = New System.Drawing.Size(90, 26)
        Me.Cmd7.TabIndex = 22
        Me.Cmd7.Text = "Verifica"
        Me.Cmd7.UseVisualStyleBackColor = true
        '
        'T14
        '
        Me.T14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.T14.Location = New System.Drawing.Point(49, 37)
        Me.T14.MaxLength = 16
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(207, 26)
        Me.T14.TabIndex = 9
        Me.T14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.L26)
        Me.Panel6.Controls.Add(Me.Label50)
        Me.Panel6.Controls.Add(Me.M11)
        Me.Panel6.Controls.Add(Me.Label49)
        Me.Panel6.Controls.Add(Me.M9)
        Me.Panel6.Controls.Add(Me.M8)
        Me.Panel6.Controls.Add(Me.Label48)
        Me.Panel6.Controls.Add(Me.Cbo23)
        Me.Panel6.Controls.Add(Me.Label47)
        Me.Panel6.Controls.Add(Me.Cbo22)
        Me.Panel6.Controls.Add(Me.Label46)
        Me.Panel6.Controls.Add(Me.Cbo21)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.T12)
        Me.Panel6.Controls.Add(Me.Cbo17)
        Me.Panel6.Controls.Add(Me.T7)
        Me.Panel6.Controls.Add(Me.L27)
        Me.Panel6.Controls.Add(Me.DataGridView7)
        Me.Panel6.Controls.Add(Me.Cmd6)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.T13)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.Cbo24)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.M10)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.T11)
        Me.Panel6.Controls.Add(Me.Label35)
        Me.Panel6.Controls.Add(Me.Cbo20)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.T10)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.T9)
        Me.Panel6.Controls.Add(Me.Label39)
        Me.Panel6.Controls.Add(Me.Cbo19)
        Me.Panel6.Controls.Add(Me.Label40)
        Me.Panel6.Controls.Add(Me.Cbo18)
        Me.Panel6.Controls.Add(Me.Label41)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.T8)
        Me.Panel6.Controls.Add(Me.L25)
        Me.Panel6.Controls.Add(Me.PictureBox5)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Panel6.Location = New System.Drawing.Point(267, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(909, 546)
        Me.Panel6.TabIndex = 42
        '
        'L26
        '
        Me.L26.AutoSize = true
        Me.L26.Location = New System.Drawing.Point(220, 26)
        Me.L26.Name = "L26"
        Me.L26.Size = New System.Drawing.Size(65, 16)
        Me.L26.TabIndex = 77
        Me.L26.Text = "ID_PERS"
        '
        'Label50
        '
        Me.Label50.AutoSize = true
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label50.Location = New System.Drawing.Point(22, 247)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 16)
        Me.Label50.TabIndex = 76
        Me.Label50.Text = "Cancellata"
        '
        'M11
        '
        Me.M11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M11.Location = New System.Drawing.Point(27, 264)
        Me.M11.Mask = "00/00/0000"
        Me.M11.Name = "M11"
        Me.M11.Size = New System.Drawing.Size(83, 22)
        Me.M11.TabIndex = 19
        Me.M11.ValidatingType = GetType(Date)
        '
        'Label49
        '
        Me.Label49.AutoSize = true
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label49.Location = New System.Drawing.Point(638, 194)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(55, 16)
        Me.Label49.TabIndex = 74
        Me.Label49.Text = "Nomina"
        '
        'M9
        '
        Me.M9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M9.Location = New System.Drawing.Point(641, 213)
        Me.M9.Mask = "00/00/0000"
        Me.M9.Name = "M9"
        Me.M9.Size = New System.Drawing.Size(82, 22)
        Me.M9.TabIndex = 16
        Me.M9.ValidatingType = GetType(Date)
        '
        'M8
        '
        Me.M8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M8.Location = New System.Drawing.Point(334, 166)
        Me.M8.Mask = "00/00/0000"
        Me.M8.Name = "M8"
        Me.M8.Size = New System.Drawing.Size(82, 22)
        Me.M8.TabIndex = 9
        Me.M8.ValidatingType = GetType(Date)
        '
        'Label48
        '
        Me.Label48.AutoSize = true
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label48.Location = New System.Drawing.Point(333, 194)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(47, 16)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "Carica"
        '
        'Cbo23
        '
        Me.Cbo23.FormattingEnabled = true
        Me.Cbo23.Location = New System.Drawing.Point(334, 213)
        Me.Cbo23.Name = "Cbo23"
        Me.Cbo23.Size = New System.Drawing.Size(296, 24)
        Me.Cbo23.TabIndex = 15
        '
        'Label47
        '
        Me.Label47.AutoSize = true
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label47.Location = New System.Drawing.Point(22, 194)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(105, 16)
        Me.Label47.TabIndex = 69
        Me.Label47.Text = "Rappresentante"
        '
        'Cbo22
        '
        Me.Cbo22.FormattingEnabled = true
        Me.Cbo22.Location = New System.Drawing.Point(25, 211)
        Me.Cbo22.Name = "Cbo22"
        Me.Cbo22.Size = New System.Drawing.Size(296, 24)
        Me.Cbo22.TabIndex = 14
        '
        'Label46
        '
        Me.Label46.AutoSize = true
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label46.Location = New System.Drawing.Point(775, 151)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(39, 16)
        Me.Label46.TabIndex = 67
        Me.Label46.Text = "TIPO"
        '
        'Cbo21
        '
        Me.Cbo21.FormattingEnabled = true
        Me.Cbo21.Location = New System.Drawing.Point(778, 169)
        Me.Cbo21.Name = "Cbo21"
        Me.Cbo21.Size = New System.Drawing.Size(96, 24)
        Me.Cbo21.TabIndex = 13
        '
        'Label45
        '
        Me.Label45.AutoSize = true
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label45.Location = New System.Drawing.Point(665, 151)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(103, 16)
        Me.Label45.TabIndex = 65
        Me.Label45.Text = "ALBO COOP. N."
        '
        'T12
        '
        Me.T12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T12.Location = New System.Drawing.Point(665, 169)
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(105, 22)
        Me.T12.TabIndex = 12
        '
        'Cbo17
        '
        Me.Cbo17.FormattingEnabled = true
        Me.Cbo17.ItemHeight = 16
        Me.Cbo17.Location = New System.Drawing.Point(25, 119)
        Me.Cbo17.Name = "Cbo17"
        Me.Cbo17.Size = New System.Drawing.Size(355, 24)
        Me.Cbo17.TabIndex = 4
        '
        'T7
        '
        Me.T7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T7.Location = New System.Drawing.Point(25, 73)
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(355, 22)
        Me.T7.TabIndex = 2
        '
        'L27
        '
        Me.L27.AutoSize = true
        Me.L27.Location = New System.Drawing.Point(22, 26)
        Me.L27.Name = "L27"
        Me.L27.Size = New System.Drawing.Size(17, 16)
        Me.L27.TabIndex = 63
        Me.L27.Text = "S"
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = false
        Me.DataGridView7.AllowUserToDeleteRows = false
        Me.DataGridView7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Location = New System.Drawing.Point(25, 306)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = true
        Me.DataGridView7.Size = New System.Drawing.Size(853, 212)
        Me.DataGridView7.TabIndex = 62
        '
        'Cmd6
        '
        Me.Cmd6.Location = New System.Drawing.Point(724, 264)
        Me.Cmd6.Name = "Cmd6"
        Me.Cmd6.Size = New System.Drawing.Size(150, 26)
        Me.Cmd6.TabIndex = 21
        Me.Cmd6.UseVisualStyleBackColor = true
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.Location = New System.Drawing.Point(113, 247)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(37, 16)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "Note"
        '
        'T13
        '
        Me.T13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T13.Location = New System.Drawing.Point(116, 264)
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(579, 22)
        Me.T13.TabIndex = 20
        '
        'Label32
        '
        Me.Label32.AutoSize = true
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label32.Location = New System.Drawing.Point(726, 194)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 16)
        Me.Label32.TabIndex = 46
        Me.Label32.Text = "Gestito"
        '
        'Cbo24
        '
        Me.Cbo24.FormattingEnabled = true
        Me.Cbo24.Location = New System.Drawing.Point(729, 211)
        Me.Cbo24.Name = "Cbo24"
        Me.Cbo24.Size = New System.Drawing.Size(71, 24)
        Me.Cbo24.TabIndex = 17
        '
        'Label33
        '
        Me.Label33.AutoSize = true
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label33.Location = New System.Drawing.Point(808, 197)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 16)
        Me.Label33.TabIndex = 44
        Me.Label33.Text = "AGG"
        '
        'M10
        '
        Me.M10.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M10.Location = New System.Drawing.Point(807, 213)
        Me.M10.Mask = "00/00/0000"
        Me.M10.Name = "M10"
        Me.M10.Size = New System.Drawing.Size(67, 21)
        Me.M10.TabIndex = 18
        Me.M10.ValidatingType = GetType(Date)
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label34.Location = New System.Drawing.Point(543, 151)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 16)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = "REA"
        '
        'T11
        '
        Me.T11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T11.Location = New System.Drawing.Point(548, 169)
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(111, 22)
        Me.T11.TabIndex = 11
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label35.Location = New System.Drawing.Point(437, 151)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 16)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "CCIAA"
        '
        'Cbo20
        '
        Me.Cbo20.FormattingEnabled = true
        Me.Cbo20.Location = New System.Drawing.Point(440, 169)
        Me.Cbo20.Name = "Cbo20"
        Me.Cbo20.Size = New System.Drawing.Size(94, 24)
        Me.Cbo20.TabIndex = 10
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label36.Location = New System.Drawing.Point(333, 147)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 16)
        Me.Label36.TabIndex = 38
        Me.Label36.Text = "Cost."
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label37.Location = New System.Drawing.Point(22, 147)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 16)
        Me.Label37.TabIndex = 37
        Me.Label37.Text = "Partita IVA"
        '
        'T10
        '
        Me.T10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T10.Location = New System.Drawing.Point(25, 166)
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(293, 22)
        Me.T10.TabIndex = 8
        '
        'Label38
        '
        Me.Label38.AutoSize = true
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label38.Location = New System.Drawing.Point(582, 104)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(98, 16)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "Codice Fiscale"
        '
        'T9
        '
        Me.T9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T9.Location = New System.Drawing.Point(585, 123)
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(293, 22)
        Me.T9.TabIndex = 7
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.Location = New System.Drawing.Point(482, 104)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 16)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = "CAP"
        '
        'Cbo19
        '
        Me.Cbo19.FormattingEnabled = true
        Me.Cbo19.ItemHeight = 16
        Me.Cbo19.Location = New System.Drawing.Point(485, 120)
        Me.Cbo19.Name = "Cbo19"
        Me.Cbo19.Size = New System.Drawing.Size(94, 24)
        Me.Cbo19.TabIndex = 6
        '
        'Label40
        '
        Me.Label40.AutoSize = true
        Me.Label40.Location = New System.Drawing.Point(396, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 16)
        Me.Label40.TabIndex = 31
        Me.Label40.Text = "PR"
        '
        'Cbo18
        '
        Me.Cbo18.FormattingEnabled = true
        Me.Cbo18.ItemHeight = 16
        Me.Cbo18.Location = New System.Drawing.Point(399, 120)
        Me.Cbo18.Name = "Cbo18"
        Me.Cbo18.Size = New System.Drawing.Size(67, 24)
        Me.Cbo18.TabIndex = 5
        '
        'Label41
        '
        Me.Label41.AutoSize = true
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label41.Location = New System.Drawing.Point(22, 100)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 16)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "Città"
        '
        'Label42
        '
        Me.Label42.AutoSize = true
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label42.Location = New System.Drawing.Point(396, 57)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 16)
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "Domicilio"
        '
        'T8
        '
        Me.T8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T8.Location = New System.Drawing.Point(399, 73)
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(479, 22)
        Me.T8.TabIndex = 3
        '
        'L25
        '
        Me.L25.AutoSize = true
        Me.L25.Location = New System.Drawing.Point(129, 26)
        Me.L25.Name = "L25"
        Me.L25.Size = New System.Drawing.Size(21, 16)
        Me.L25.TabIndex = 24
        Me.L25.Text = "ID"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.esci
        Me.PictureBox5.Location = New System.Drawing.Point(845, 15)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = false
        '
        'Label44
        '
        Me.Label44.AutoSize = true
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label44.Location = New System.Drawing.Point(22, 57)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 16)
        Me.Label44.TabIndex = 61
        Me.Label44.Text = "Denominazione"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Cbo11)
        Me.Panel5.Controls.Add(Me.T6)
        Me.Panel5.Controls.Add(Me.L24)
        Me.Panel5.Controls.Add(Me.DataGridView6)
        Me.Panel5.Controls.Add(Me.Cmd5)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.T5)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Cbo16)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.M7)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.T4)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Cbo15)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.T3)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.T2)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.Cbo14)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Cbo13)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.T1)
        Me.Panel5.Controls.Add(Me.L23)
        Me.Panel5.Controls.Add(Me.PictureBox4)
        Me.Panel5.Controls.Add(Me.M6)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Panel5.Location = New System.Drawing.Point(271, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(905, 546)
        Me.Panel5.TabIndex = 40
        '
        'Cbo11
        '
        Me.Cbo11.FormattingEnabled = true
        Me.Cbo11.ItemHeight = 16
        Me.Cbo11.Location = New System.Drawing.Point(25, 119)
        Me.Cbo11.Name = "Cbo11"
        Me.Cbo11.Size = New System.Drawing.Size(355, 24)
        Me.Cbo11.TabIndex = 4
        '
        'T6
        '
        Me.T6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T6.Location = New System.Drawing.Point(25, 73)
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(355, 22)
        Me.T6.TabIndex = 2
        '
        'L24
        '
        Me.L24.AutoSize = true
        Me.L24.Location = New System.Drawing.Point(22, 26)
        Me.L24.Name = "L24"
        Me.L24.Size = New System.Drawing.Size(17, 16)
        Me.L24.TabIndex = 63
        Me.L24.Text = "P"
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = false
        Me.DataGridView6.AllowUserToDeleteRows = false
        Me.DataGridView6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(25, 266)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = true
        Me.DataGridView6.Size = New System.Drawing.Size(853, 262)
        Me.DataGridView6.TabIndex = 62
        '
        'Cmd5
        '
        Me.Cmd5.Location = New System.Drawing.Point(728, 215)
        Me.Cmd5.Name = "Cmd5"
        Me.Cmd5.Size = New System.Drawing.Size(150, 26)
        Me.Cmd5.TabIndex = 14
        Me.Cmd5.UseVisualStyleBackColor = true
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label31.Location = New System.Drawing.Point(22, 194)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 16)
        Me.Label31.TabIndex = 48
        Me.Label31.Text = "Note"
        '
        'T5
        '
        Me.T5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T5.Location = New System.Drawing.Point(25, 219)
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(683, 22)
        Me.T5.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.Location = New System.Drawing.Point(677, 150)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 16)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "Gestito"
        '
        'Cbo16
        '
        Me.Cbo16.FormattingEnabled = true
        Me.Cbo16.Location = New System.Drawing.Point(680, 169)
        Me.Cbo16.Name = "Cbo16"
        Me.Cbo16.Size = New System.Drawing.Size(71, 24)
        Me.Cbo16.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.Location = New System.Drawing.Point(775, 148)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 16)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "AGG"
        '
        'M7
        '
        Me.M7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M7.Location = New System.Drawing.Point(778, 171)
        Me.M7.Mask = "00/00/0000"
        Me.M7.Name = "M7"
        Me.M7.Size = New System.Drawing.Size(100, 22)
        Me.M7.TabIndex = 43
        Me.M7.ValidatingType = GetType(Date)
        '
        'Label30
        '
        Me.Label30.AutoSize = true
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label30.Location = New System.Drawing.Point(549, 150)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 16)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "REA"
        '
        'T4
        '
        Me.T4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T4.Location = New System.Drawing.Point(552, 169)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(111, 22)
        Me.T4.TabIndex = 11
        '
        'Label29
        '
        Me.Label29.AutoSize = true
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label29.Location = New System.Drawing.Point(437, 147)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 16)
        Me.Label29.TabIndex = 40
        Me.Label29.Text = "CCIAA"
        '
        'Cbo15
        '
        Me.Cbo15.FormattingEnabled = true
        Me.Cbo15.Location = New System.Drawing.Point(440, 169)
        Me.Cbo15.MaxLength = 2
        Me.Cbo15.Name = "Cbo15"
        Me.Cbo15.Size = New System.Drawing.Size(94, 24)
        Me.Cbo15.TabIndex = 10
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label28.Location = New System.Drawing.Point(335, 150)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 16)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "Inizio Att."
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.Location = New System.Drawing.Point(22, 147)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 16)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "Partita IVA"
        '
        'T3
        '
        Me.T3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T3.Location = New System.Drawing.Point(25, 166)
        Me.T3.MaxLength = 11
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(293, 22)
        Me.T3.TabIndex = 8
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label26.Location = New System.Drawing.Point(582, 104)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(98, 16)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "Codice Fiscale"
        '
        'T2
        '
        Me.T2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T2.Location = New System.Drawing.Point(585, 123)
        Me.T2.MaxLength = 16
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(293, 22)
        Me.T2.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.AutoSize = true
        Me.Label25.Location = New System.Drawing.Point(482, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 16)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "CAP"
        '
        'Cbo14
        '
        Me.Cbo14.FormattingEnabled = true
        Me.Cbo14.ItemHeight = 16
        Me.Cbo14.Location = New System.Drawing.Point(485, 120)
        Me.Cbo14.MaxLength = 5
        Me.Cbo14.Name = "Cbo14"
        Me.Cbo14.Size = New System.Drawing.Size(94, 24)
        Me.Cbo14.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Location = New System.Drawing.Point(396, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 16)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "PR"
        '
        'Cbo13
        '
        Me.Cbo13.FormattingEnabled = true
        Me.Cbo13.ItemHeight = 16
        Me.Cbo13.Location = New System.Drawing.Point(399, 120)
        Me.Cbo13.MaxLength = 2
        Me.Cbo13.Name = "Cbo13"
        Me.Cbo13.Size = New System.Drawing.Size(67, 24)
        Me.Cbo13.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.Location = New System.Drawing.Point(22, 100)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 16)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "Città"
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.Location = New System.Drawing.Point(396, 54)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 16)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Domicilio"
        '
        'T1
        '
        Me.T1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T1.Location = New System.Drawing.Point(399, 73)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(479, 22)
        Me.T1.TabIndex = 3
        '
        'L23
        '
        Me.L23.AutoSize = true
        Me.L23.Location = New System.Drawing.Point(129, 26)
        Me.L23.Name = "L23"
        Me.L23.Size = New System.Drawing.Size(21, 16)
        Me.L23.TabIndex = 24
        Me.L23.Text = "ID"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.esci
        Me.PictureBox4.Location = New System.Drawing.Point(845, 15)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = false
        '
        'M6
        '
        Me.M6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.M6.Location = New System.Drawing.Point(338, 169)
        Me.M6.Mask = "00/00/0000"
        Me.M6.Name = "M6"
        Me.M6.Size = New System.Drawing.Size(82, 22)
        Me.M6.TabIndex = 9
        Me.M6.ValidatingType = GetType(Date)
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.Location = New System.Drawing.Point(22, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 16)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "Cognome / Nome"
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = false
        Me.DataGridView5.AllowUserToDeleteRows = false
        Me.DataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Location = New System.Drawing.Point(271, 0)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = true
        Me.DataGridView5.Size = New System.Drawing.Size(1086, 587)
        Me.DataGridView5.TabIndex = 39
        '
        'Cbo10
        '
        Me.Cbo10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Cbo10.FormattingEnabled = true
        Me.Cbo10.Location = New System.Drawing.Point(136, 366)
        Me.Cbo10.Name = "Cbo10"
        Me.Cbo10.Size = New System.Drawing.Size(102, 26)
        Me.Cbo10.TabIndex = 38
        Me.Cbo10.Visible = false
        '
        'C35
        '
        Me.C35.AutoSize = true
        Me.C35.Location = New System.Drawing.Point(12, 82)
        Me.C35.Name = "C35"
        Me.C35.Size = New System.Drawing.Size(231, 20)
        Me.C35.TabIndex = 35
        Me.C35.Text = "Visual. / Stampa  Persone NGestiti"
        Me.C35.UseVisualStyleBackColor = true
        '
        'C40
        '
        Me.C40.AutoSize = true
        Me.C40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C40.Location = New System.Drawing.Point(40, 418)
        Me.C40.Name = "C40"
        Me.C40.Size = New System.Drawing.Size(71, 20)
        Me.C40.TabIndex = 34
        Me.C40.Text = "Elimina"
        Me.C40.UseVisualStyleBackColor = true
        '
        'C39
        '
        Me.C39.AutoSize = true
        Me.C39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C39.Location = New System.Drawing.Point(40, 392)
        Me.C39.Name = "C39"
        Me.C39.Size = New System.Drawing.Size(78, 20)
        Me.C39.TabIndex = 33
        Me.C39.Text = "Modifica"
        Me.C39.UseVisualStyleBackColor = true
        '
        'C38
        '
        Me.C38.AutoSize = true
        Me.C38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C38.Location = New System.Drawing.Point(40, 366)
        Me.C38.Name = "C38"
        Me.C38.Size = New System.Drawing.Size(76, 20)
        Me.C38.TabIndex = 32
        Me.C38.Text = "Inserisci"
        Me.C38.UseVisualStyleBackColor = true
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.Location = New System.Drawing.Point(37, 340)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "Gestione"
        '
        'C34
        '
        Me.C34.AutoSize = true
        Me.C34.Location = New System.Drawing.Point(12, 54)
        Me.C34.Name = "C34"
        Me.C34.Size = New System.Drawing.Size(218, 20)
        Me.C34.TabIndex = 30
        Me.C34.Text = "Visual. / Stampa Persone Gestiti"
        Me.C34.UseVisualStyleBackColor = true
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = true
        Me.TabPage8.Controls.Add(Me.L51)
        Me.TabPage8.Controls.Add(Me.Cbo25)
        Me.TabPage8.Controls.Add(Me.C42)
        Me.TabPage8.Controls.Add(Me.C41)
        Me.TabPage8.Controls.Add(Me.DataGridView8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(909, 462)
        Me.TabPage8.TabIndex = 6
        Me.TabPage8.Text = "Interrogazioni"
        Me.TabPage8.UseVisualStyleBackColor = true
        '
        'L51
        '
        Me.L51.AutoSize = true
        Me.L51.Location = New System.Drawing.Point(517, 60)
        Me.L51.Name = "L51"
        Me.L51.Size = New System.Drawing.Size(29, 16)
        Me.L51.TabIndex = 38
        Me.L51.Text = "L51"
        '
        'Cbo25
        '
        Me.Cbo25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Cbo25.FormattingEnabled = true
        Me.Cbo25.Location = New System.Drawing.Point(82, 56)
        Me.Cbo25.Name = "Cbo25"
        Me.Cbo25.Size = New System.Drawing.Size(412, 26)
        Me.Cbo25.TabIndex = 37
        '
        'C42
        '
        Me.C42.AutoSize = true
        Me.C42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C42.Location = New System.Drawing.Point(186, 15)
        Me.C42.Name = "C42"
        Me.C42.Size = New System.Drawing.Size(73, 20)
        Me.C42.TabIndex = 36
        Me.C42.Text = "Società"
        Me.C42.UseVisualStyleBackColor = true
        '
        'C41
        '
        Me.C41.AutoSize = true
        Me.C41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.C41.Location = New System.Drawing.Point(82, 15)
        Me.C41.Name = "C41"
        Me.C41.Size = New System.Drawing.Size(81, 20)
        Me.C41.TabIndex = 35
        Me.C41.Text = "Persona "
        Me.C41.UseVisualStyleBackColor = true
        '
        'DataGridView8
        '
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Location = New System.Drawing.Point(82, 95)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(1210, 448)
        Me.DataGridView8.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = true
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(423, 99)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(8, 4)
        Me.ListBox1.TabIndex = 25
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1373, 711)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ufficio 2018"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(false)
        Me.StatusStrip1.PerformLayout
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout
        Me.ToolStrip1.ResumeLayout(false)
        Me.ToolStrip1.PerformLayout
        Me.TabControl2.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataGridView1,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage5.ResumeLayout(false)
        Me.TabPage5.PerformLayout
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage3.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        CType(Me.P2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataGridView2,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage4.ResumeLayout(false)
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataGridView3,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage6.ResumeLayout(false)
        Me.TabPage6.PerformLayout
        Me.Panel4.ResumeLayout(false)
        Me.Panel4.PerformLayout
        CType(Me.PictureBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataGridView4,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage7.ResumeLayout(false)
        Me.TabPage7.PerformLayout
        Me.Panel7.ResumeLayout(false)
        Me.Panel7.PerformLayout
        Me.Panel6.ResumeLayout(false)
        Me.Panel6.PerformLayout
        CType(Me.DataGridView7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox5,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel5.ResumeLayout(false)
        Me.Panel5.PerformLayout
        CType(Me.DataGridView6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DataGridView5,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage8.ResumeLayout(false)
        Me.TabPage8.PerformLayout
        CType(Me.DataGridView8,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
