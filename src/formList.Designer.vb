<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formList))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ketentuan SOP")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-01-01/V/2025")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-01-02/V/2025")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-01-03/V/2025")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pembukaan CIF - CS-01/V/2025", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-02-01/V/2025")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-02-02/V/2025")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pembukaan Tabungan - CS-02/V/2025", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-03-01/V/2025")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-03-02/V/2025")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Penutupan Tabungan - CS-03/V/2025", New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Penggantian Tabungan - CS-04/V/2025")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-05-01/V/2025")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pengelolaan Kas Kecil - CS-05/V/2025", New System.Windows.Forms.TreeNode() {TreeNode13})
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis CS-06-01/V/2025")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pengkinian Data - CS-06/V/2025", New System.Windows.Forms.TreeNode() {TreeNode15})
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Customer Information SOP", New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode8, TreeNode11, TreeNode12, TreeNode14, TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis TL-01-01/V/2025")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis TL-01-02/V/2025")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aktivitas Setoran Tunai - TL-01/V/2025", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode19})
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis TL-02-01/V/2025")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis TL-02-02/V/2025")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis TL-02-03/V/2025")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Aktivitas Penarikan Tunai - TL-02/V/2025", New System.Windows.Forms.TreeNode() {TreeNode21, TreeNode22, TreeNode23})
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis TL-03-01/V/2025")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pengeluaran Kas untuk Biaya - TL-03/V/2025", New System.Windows.Forms.TreeNode() {TreeNode25})
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Teller SOP", New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode24, TreeNode26})
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis HT-01-01/V/2025")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pengisian Kas Teller - HT-01/V/2025", New System.Windows.Forms.TreeNode() {TreeNode28})
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis HT-02-01/V/2025")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pengembalian Kas Teller - HT-02/V/2025 ", New System.Windows.Forms.TreeNode() {TreeNode30})
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis HT-03-01/V/2025")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis HT-03-02/V/2025")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Penyetoran Kas ke Giro di Bank Lain - HT-03/V/2025 ", New System.Windows.Forms.TreeNode() {TreeNode32, TreeNode33})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis HT-04-01/V/2025")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Penambahan Kas dari Giro di Bank Lain - HT-04/V/2025", New System.Windows.Forms.TreeNode() {TreeNode35})
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Head Teller SOP", New System.Windows.Forms.TreeNode() {TreeNode29, TreeNode31, TreeNode34, TreeNode36})
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis PDT-01-01/V/2025")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis PDT-01-02/V/2025")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Penempatan Deposito Berjangka - PDT-01/V/2025", New System.Windows.Forms.TreeNode() {TreeNode38, TreeNode39})
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis PDT-02-01/V/2025")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Konfirmasi Deposito Jatuh Tempo - PDT-02/V/2025", New System.Windows.Forms.TreeNode() {TreeNode41})
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis PDT-03-01/V/2025")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pencairan Deposito Berjangka - PDT-03/V/2025", New System.Windows.Forms.TreeNode() {TreeNode43})
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis PDT-05-01/V/2025")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Juknis PDT-05-02/V/2025")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Dana Masuk melalui Transfer dan Virtual Account - PDT-05/V/2025 ", New System.Windows.Forms.TreeNode() {TreeNode45, TreeNode46})
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pendebetan SOP", New System.Windows.Forms.TreeNode() {TreeNode40, TreeNode42, TreeNode44, TreeNode47})
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Produk Kredit KABM dan KAB - KR-01/V/2025 ")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Produk Kredit KABMU dan KBMU -KR-02/V/2025 ")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Admin Kredit SOP", New System.Windows.Forms.TreeNode() {TreeNode49, TreeNode50})
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SOP BPR OBLERO - 2025", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode17, TreeNode27, TreeNode37, TreeNode48, TreeNode51})
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SC25 - Panduan Admin")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SC25 - Panduan Analis")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SC25 - Panduan Surveyor")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SC25 - Panduan Spv")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Modul Web Scoring", New System.Windows.Forms.TreeNode() {TreeNode53, TreeNode54, TreeNode55, TreeNode56})
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.955752!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.04425!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(322, 602)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(316, 53)
        Me.Panel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(271, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 36)
        Me.Button1.TabIndex = 1
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SOP BPR OBLERO"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TreeView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(316, 537)
        Me.Panel2.TabIndex = 1
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node13"
        TreeNode1.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode1.Text = "Ketentuan SOP"
        TreeNode2.Name = "Node19"
        TreeNode2.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode2.Text = "Juknis CS-01-01/V/2025"
        TreeNode3.Name = "Node22"
        TreeNode3.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode3.Text = "Juknis CS-01-02/V/2025"
        TreeNode4.Name = "Node23"
        TreeNode4.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode4.Text = "Juknis CS-01-03/V/2025"
        TreeNode5.Name = "Node18"
        TreeNode5.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode5.Text = "Pembukaan CIF - CS-01/V/2025"
        TreeNode6.Name = "Node27"
        TreeNode6.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode6.Text = "Juknis CS-02-01/V/2025"
        TreeNode7.Name = "Node28"
        TreeNode7.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode7.Text = "Juknis CS-02-02/V/2025"
        TreeNode8.Name = "Node26"
        TreeNode8.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode8.Text = "Pembukaan Tabungan - CS-02/V/2025"
        TreeNode9.Name = "Node30"
        TreeNode9.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode9.Text = "Juknis CS-03-01/V/2025"
        TreeNode10.Name = "Node32"
        TreeNode10.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode10.Text = "Juknis CS-03-02/V/2025"
        TreeNode11.Name = "Node29"
        TreeNode11.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode11.Text = "Penutupan Tabungan - CS-03/V/2025"
        TreeNode12.Name = "Node34"
        TreeNode12.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode12.Text = "Penggantian Tabungan - CS-04/V/2025"
        TreeNode13.Name = "Node37"
        TreeNode13.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode13.Text = "Juknis CS-05-01/V/2025"
        TreeNode14.Name = "Node36"
        TreeNode14.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode14.Text = "Pengelolaan Kas Kecil - CS-05/V/2025"
        TreeNode15.Name = "Node39"
        TreeNode15.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode15.Text = "Juknis CS-06-01/V/2025"
        TreeNode16.Name = "Node38"
        TreeNode16.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode16.Text = "Pengkinian Data - CS-06/V/2025"
        TreeNode17.Name = "Node15"
        TreeNode17.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode17.Text = "Customer Information SOP"
        TreeNode18.Name = "Node51"
        TreeNode18.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode18.Text = "Juknis TL-01-01/V/2025"
        TreeNode19.Name = "Node52"
        TreeNode19.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode19.Text = "Juknis TL-01-02/V/2025"
        TreeNode20.Name = "Node50"
        TreeNode20.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode20.Text = "Aktivitas Setoran Tunai - TL-01/V/2025"
        TreeNode21.Name = "Node54"
        TreeNode21.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode21.Text = "Juknis TL-02-01/V/2025"
        TreeNode22.Name = "Node55"
        TreeNode22.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode22.Text = "Juknis TL-02-02/V/2025"
        TreeNode23.Name = "Node56"
        TreeNode23.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode23.Text = "Juknis TL-02-03/V/2025"
        TreeNode24.Name = "Node53"
        TreeNode24.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode24.Text = "Aktivitas Penarikan Tunai - TL-02/V/2025"
        TreeNode25.Name = "Node58"
        TreeNode25.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode25.Text = "Juknis TL-03-01/V/2025"
        TreeNode26.Name = "Node57"
        TreeNode26.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode26.Text = "Pengeluaran Kas untuk Biaya - TL-03/V/2025"
        TreeNode27.Name = "Node17"
        TreeNode27.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode27.Text = "Teller SOP"
        TreeNode28.Name = "Node42"
        TreeNode28.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode28.Text = "Juknis HT-01-01/V/2025"
        TreeNode29.Name = "Node41"
        TreeNode29.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode29.Text = "Pengisian Kas Teller - HT-01/V/2025"
        TreeNode30.Name = "Node44"
        TreeNode30.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode30.Text = "Juknis HT-02-01/V/2025"
        TreeNode31.Name = "Node43"
        TreeNode31.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode31.Text = "Pengembalian Kas Teller - HT-02/V/2025 "
        TreeNode32.Name = "Node46"
        TreeNode32.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode32.Text = "Juknis HT-03-01/V/2025"
        TreeNode33.Name = "Node47"
        TreeNode33.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode33.Text = "Juknis HT-03-02/V/2025"
        TreeNode34.Name = "Node45"
        TreeNode34.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode34.Text = "Penyetoran Kas ke Giro di Bank Lain - HT-03/V/2025 "
        TreeNode35.Name = "Node49"
        TreeNode35.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode35.Text = "Juknis HT-04-01/V/2025"
        TreeNode36.Name = "Node48"
        TreeNode36.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode36.Text = "Penambahan Kas dari Giro di Bank Lain - HT-04/V/2025"
        TreeNode37.Name = "Node40"
        TreeNode37.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        TreeNode37.Text = "Head Teller SOP"
        TreeNode38.Name = "Node8"
        TreeNode38.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode38.Text = "Juknis PDT-01-01/V/2025"
        TreeNode39.Name = "Node14"
        TreeNode39.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode39.Text = "Juknis PDT-01-02/V/2025"
        TreeNode40.Name = "Node5"
        TreeNode40.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode40.Text = "Penempatan Deposito Berjangka - PDT-01/V/2025"
        TreeNode41.Name = "Node15"
        TreeNode41.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode41.Text = "Juknis PDT-02-01/V/2025"
        TreeNode42.Name = "Node7"
        TreeNode42.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode42.Text = "Konfirmasi Deposito Jatuh Tempo - PDT-02/V/2025"
        TreeNode43.Name = "Node16"
        TreeNode43.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode43.Text = "Juknis PDT-03-01/V/2025"
        TreeNode44.Name = "Node10"
        TreeNode44.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode44.Text = "Pencairan Deposito Berjangka - PDT-03/V/2025"
        TreeNode45.Name = "Node17"
        TreeNode45.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode45.Text = "Juknis PDT-05-01/V/2025"
        TreeNode46.Name = "Node19"
        TreeNode46.NodeFont = New System.Drawing.Font("Segoe UI Semilight", 9.75!)
        TreeNode46.Text = "Juknis PDT-05-02/V/2025"
        TreeNode47.Name = "Node11"
        TreeNode47.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode47.Text = "Dana Masuk melalui Transfer dan Virtual Account - PDT-05/V/2025 "
        TreeNode48.Name = "Node3"
        TreeNode48.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        TreeNode48.Text = "Pendebetan SOP"
        TreeNode49.Name = "Node12"
        TreeNode49.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode49.Text = "Produk Kredit KABM dan KAB - KR-01/V/2025 "
        TreeNode50.Name = "Node13"
        TreeNode50.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!)
        TreeNode50.Text = "Produk Kredit KABMU dan KBMU -KR-02/V/2025 "
        TreeNode51.Name = "Node4"
        TreeNode51.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold)
        TreeNode51.Text = "Admin Kredit SOP"
        TreeNode52.ForeColor = System.Drawing.Color.Black
        TreeNode52.Name = "Node0"
        TreeNode52.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode52.Text = "SOP BPR OBLERO - 2025"
        TreeNode53.Name = "Node6"
        TreeNode53.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode53.Text = "SC25 - Panduan Admin"
        TreeNode54.Name = "Node7"
        TreeNode54.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode54.Text = "SC25 - Panduan Analis"
        TreeNode55.Name = "Node9"
        TreeNode55.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode55.Text = "SC25 - Panduan Surveyor"
        TreeNode56.Name = "Node10"
        TreeNode56.NodeFont = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode56.Text = "SC25 - Panduan Spv"
        TreeNode57.Name = "Node3"
        TreeNode57.NodeFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode57.Text = "Modul Web Scoring"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode52, TreeNode57})
        Me.TreeView1.Size = New System.Drawing.Size(316, 537)
        Me.TreeView1.TabIndex = 0
        '
        'formList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 602)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "formList"
        Me.Text = "formList"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents Button1 As Button
End Class
