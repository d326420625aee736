Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbYear = New System.Windows.Forms.ComboBox()
        Me.cbJurisdiction = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblTotal0 = New System.Windows.Forms.Label()
        Me.lblTotal1 = New System.Windows.Forms.Label()
        Me.lblTotal2 = New System.Windows.Forms.Label()
        Me.lblTotal3 = New System.Windows.Forms.Label()
        Me.lblTotal4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblTotal5 = New System.Windows.Forms.Label()
        Me.lblTotal6 = New System.Windows.Forms.Label()
        Me.lblTotal7 = New System.Windows.Forms.Label()
        Me.lblTotal8 = New System.Windows.Forms.Label()
        Me.lblTotal9 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblTotal10 = New System.Windows.Forms.Label()
        Me.lblTotal11 = New System.Windows.Forms.Label()
        Me.lblTotal12 = New System.Windows.Forms.Label()
        Me.lblTotal13 = New System.Windows.Forms.Label()
        Me.lblTotal14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPopulation = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblNatural = New System.Windows.Forms.Label()
        Me.lbl51 = New System.Windows.Forms.Label()
        Me.lblUnNatural = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblFlu = New System.Windows.Forms.Label()
        Me.lbl40 = New System.Windows.Forms.Label()
        Me.lblLowerRespiratory = New System.Windows.Forms.Label()
        Me.label46 = New System.Windows.Forms.Label()
        Me.lblOtherRespiratory = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblHeart = New System.Windows.Forms.Label()
        Me.label50 = New System.Windows.Forms.Label()
        Me.lblCovidUnder = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblAlzheimers = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblCovidMultiple = New System.Windows.Forms.Label()
        Me.lblCovidTotal = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbLowYear = New System.Windows.Forms.ComboBox()
        Me.cbJurisdiction1 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblLowTotal0 = New System.Windows.Forms.Label()
        Me.lblLowTotal1 = New System.Windows.Forms.Label()
        Me.lblLowTotal2 = New System.Windows.Forms.Label()
        Me.lblLowTotal3 = New System.Windows.Forms.Label()
        Me.lblLowTotal4 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblLowTotal5 = New System.Windows.Forms.Label()
        Me.lblLowTotal6 = New System.Windows.Forms.Label()
        Me.lblLowTotal7 = New System.Windows.Forms.Label()
        Me.lblLowTotal8 = New System.Windows.Forms.Label()
        Me.lblLowTotal9 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblLowTotal10 = New System.Windows.Forms.Label()
        Me.lblLowTotal11 = New System.Windows.Forms.Label()
        Me.lblLowTotal12 = New System.Windows.Forms.Label()
        Me.lblLowTotal13 = New System.Windows.Forms.Label()
        Me.lblLowTotal14 = New System.Windows.Forms.Label()
        Me.lblLowYear1 = New System.Windows.Forms.Label()
        Me.lblHighYear1 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblLowYear2 = New System.Windows.Forms.Label()
        Me.lblHighYear2 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lblLowYear3 = New System.Windows.Forms.Label()
        Me.lblHighYear3 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.cbHighYear = New System.Windows.Forms.ComboBox()
        Me.lblHighTotal0 = New System.Windows.Forms.Label()
        Me.lblHighTotal1 = New System.Windows.Forms.Label()
        Me.lblHighTotal2 = New System.Windows.Forms.Label()
        Me.lblHighTotal3 = New System.Windows.Forms.Label()
        Me.lblHighTotal4 = New System.Windows.Forms.Label()
        Me.lblChange0 = New System.Windows.Forms.Label()
        Me.lblChange1 = New System.Windows.Forms.Label()
        Me.lblChange2 = New System.Windows.Forms.Label()
        Me.lblChange3 = New System.Windows.Forms.Label()
        Me.lblChange4 = New System.Windows.Forms.Label()
        Me.lblHighTotal5 = New System.Windows.Forms.Label()
        Me.lblHighTotal6 = New System.Windows.Forms.Label()
        Me.lblHighTotal7 = New System.Windows.Forms.Label()
        Me.lblHighTotal8 = New System.Windows.Forms.Label()
        Me.lblHighTotal9 = New System.Windows.Forms.Label()
        Me.lblChange5 = New System.Windows.Forms.Label()
        Me.lblChange6 = New System.Windows.Forms.Label()
        Me.lblChange7 = New System.Windows.Forms.Label()
        Me.lblChange8 = New System.Windows.Forms.Label()
        Me.lblChange9 = New System.Windows.Forms.Label()
        Me.lblHighTotal10 = New System.Windows.Forms.Label()
        Me.lblChange10 = New System.Windows.Forms.Label()
        Me.lblChange11 = New System.Windows.Forms.Label()
        Me.lblHighTotal11 = New System.Windows.Forms.Label()
        Me.lblHighTotal12 = New System.Windows.Forms.Label()
        Me.lblChange12 = New System.Windows.Forms.Label()
        Me.lblChange13 = New System.Windows.Forms.Label()
        Me.lblHighTotal13 = New System.Windows.Forms.Label()
        Me.lblHighTotal14 = New System.Windows.Forms.Label()
        Me.lblChange14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForegroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisclaimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblTotal15 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.lblLowTotal15 = New System.Windows.Forms.Label()
        Me.lblHighTotal15 = New System.Windows.Forms.Label()
        Me.lblChange15 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgv, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1359, 737)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'dgv
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        Me.dgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.Location = New System.Drawing.Point(3, 234)
        Me.dgv.Name = "dgv"
        Me.dgv.RowHeadersVisible = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.dgv.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgv.Size = New System.Drawing.Size(1353, 500)
        Me.dgv.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1353, 225)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1345, 199)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Jurisdiction by Year"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 10
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cbYear, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.cbJurisdiction, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal0, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal1, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal14, 8, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label27, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal13, 8, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal12, 8, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal11, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal9, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal8, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal7, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal6, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal4, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal3, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal2, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal10, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label23, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label36, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal15, 2, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1339, 193)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Juristdiction"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 55)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Year"
        '
        'cbYear
        '
        Me.cbYear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbYear.FormattingEnabled = True
        Me.cbYear.Items.AddRange(New Object() {"2014", "2015", "2016", "2017", "2018", "2019", "2020"})
        Me.cbYear.Location = New System.Drawing.Point(3, 77)
        Me.cbYear.Name = "cbYear"
        Me.cbYear.Size = New System.Drawing.Size(121, 24)
        Me.cbYear.TabIndex = 3
        '
        'cbJurisdiction
        '
        Me.cbJurisdiction.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbJurisdiction.FormattingEnabled = True
        Me.cbJurisdiction.Location = New System.Drawing.Point(3, 25)
        Me.cbJurisdiction.Name = "cbJurisdiction"
        Me.cbJurisdiction.Size = New System.Drawing.Size(180, 24)
        Me.cbJurisdiction.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(340, 3)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "All  Cause"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(315, 29)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Natural Cause"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(502, 81)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Septicemia"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(439, 55)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Malignant neoplasms"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(465, 29)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Diabetes mellitus"
        '
        'lblTotal0
        '
        Me.lblTotal0.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal0.AutoSize = True
        Me.lblTotal0.Location = New System.Drawing.Point(418, 3)
        Me.lblTotal0.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal0.Name = "lblTotal0"
        Me.lblTotal0.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal0.TabIndex = 10
        Me.lblTotal0.Text = "0"
        Me.lblTotal0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal1
        '
        Me.lblTotal1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal1.AutoSize = True
        Me.lblTotal1.Location = New System.Drawing.Point(418, 29)
        Me.lblTotal1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal1.TabIndex = 11
        Me.lblTotal1.Text = "0"
        Me.lblTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal2
        '
        Me.lblTotal2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal2.AutoSize = True
        Me.lblTotal2.Location = New System.Drawing.Point(588, 81)
        Me.lblTotal2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblTotal2.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal2.TabIndex = 12
        Me.lblTotal2.Text = "0"
        Me.lblTotal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal3
        '
        Me.lblTotal3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal3.AutoSize = True
        Me.lblTotal3.Location = New System.Drawing.Point(588, 55)
        Me.lblTotal3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal3.Name = "lblTotal3"
        Me.lblTotal3.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal3.TabIndex = 13
        Me.lblTotal3.Text = "0"
        Me.lblTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal4
        '
        Me.lblTotal4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal4.AutoSize = True
        Me.lblTotal4.Location = New System.Drawing.Point(588, 29)
        Me.lblTotal4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal4.Name = "lblTotal4"
        Me.lblTotal4.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal4.TabIndex = 14
        Me.lblTotal4.Text = "0"
        Me.lblTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(457, 3)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 16)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Alzheimer disease"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(665, 3)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(171, 16)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Influenza and pneumonia"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(609, 29)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(227, 16)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Chronic lower respiratory diseases"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(721, 55)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 16)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Other respiratory"
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(638, 81)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(198, 16)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Nephritis nephrotic syndrome "
        '
        'lblTotal5
        '
        Me.lblTotal5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal5.AutoSize = True
        Me.lblTotal5.Location = New System.Drawing.Point(588, 3)
        Me.lblTotal5.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal5.Name = "lblTotal5"
        Me.lblTotal5.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal5.TabIndex = 20
        Me.lblTotal5.Text = "0"
        Me.lblTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal6
        '
        Me.lblTotal6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal6.AutoSize = True
        Me.lblTotal6.Location = New System.Drawing.Point(842, 3)
        Me.lblTotal6.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal6.Name = "lblTotal6"
        Me.lblTotal6.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal6.TabIndex = 21
        Me.lblTotal6.Text = "0"
        Me.lblTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal7
        '
        Me.lblTotal7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal7.AutoSize = True
        Me.lblTotal7.Location = New System.Drawing.Point(842, 29)
        Me.lblTotal7.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal7.Name = "lblTotal7"
        Me.lblTotal7.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal7.TabIndex = 22
        Me.lblTotal7.Text = "0"
        Me.lblTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal8
        '
        Me.lblTotal8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal8.AutoSize = True
        Me.lblTotal8.Location = New System.Drawing.Point(842, 55)
        Me.lblTotal8.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal8.Name = "lblTotal8"
        Me.lblTotal8.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal8.TabIndex = 23
        Me.lblTotal8.Text = "0"
        Me.lblTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal9
        '
        Me.lblTotal9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal9.AutoSize = True
        Me.lblTotal9.Location = New System.Drawing.Point(842, 81)
        Me.lblTotal9.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal9.Name = "lblTotal9"
        Me.lblTotal9.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal9.TabIndex = 24
        Me.lblTotal9.Text = "0"
        Me.lblTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(189, 81)
        Me.Label23.Margin = New System.Windows.Forms.Padding(3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(223, 16)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "Findings not elsewhere classified "
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(987, 3)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 16)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "Diseases of heart"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(933, 29)
        Me.Label25.Margin = New System.Windows.Forms.Padding(3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(170, 16)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "Cerebrovascular diseases"
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(881, 55)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(222, 16)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "COVID-19 Multiple Cause of Death"
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(863, 81)
        Me.Label27.Margin = New System.Windows.Forms.Padding(3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(240, 16)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "COVID-19 Underlying Cause of Death"
        '
        'lblTotal10
        '
        Me.lblTotal10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal10.AutoSize = True
        Me.lblTotal10.Location = New System.Drawing.Point(418, 81)
        Me.lblTotal10.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal10.Name = "lblTotal10"
        Me.lblTotal10.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal10.TabIndex = 30
        Me.lblTotal10.Text = "0"
        Me.lblTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal11
        '
        Me.lblTotal11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal11.AutoSize = True
        Me.lblTotal11.Location = New System.Drawing.Point(1109, 3)
        Me.lblTotal11.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal11.Name = "lblTotal11"
        Me.lblTotal11.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal11.TabIndex = 31
        Me.lblTotal11.Text = "0"
        Me.lblTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal12
        '
        Me.lblTotal12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal12.AutoSize = True
        Me.lblTotal12.Location = New System.Drawing.Point(1109, 29)
        Me.lblTotal12.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal12.Name = "lblTotal12"
        Me.lblTotal12.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal12.TabIndex = 32
        Me.lblTotal12.Text = "0"
        Me.lblTotal12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal13
        '
        Me.lblTotal13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal13.AutoSize = True
        Me.lblTotal13.Location = New System.Drawing.Point(1109, 55)
        Me.lblTotal13.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal13.Name = "lblTotal13"
        Me.lblTotal13.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal13.TabIndex = 33
        Me.lblTotal13.Text = "0"
        Me.lblTotal13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal14
        '
        Me.lblTotal14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTotal14.AutoSize = True
        Me.lblTotal14.Location = New System.Drawing.Point(1109, 81)
        Me.lblTotal14.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTotal14.Name = "lblTotal14"
        Me.lblTotal14.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal14.TabIndex = 34
        Me.lblTotal14.Text = "0"
        Me.lblTotal14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 10)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 107)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1333, 83)
        Me.Panel1.TabIndex = 35
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel4.AutoSize = True
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.ColumnCount = 13
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label20, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblPopulation, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label22, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label28, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblNatural, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lbl51, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblUnNatural, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label37, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblFlu, 5, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lbl40, 6, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblLowerRespiratory, 6, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.label46, 7, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblOtherRespiratory, 7, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label48, 8, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblHeart, 8, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.label50, 9, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCovidUnder, 9, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblAlzheimers, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label29, 10, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label35, 11, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCovidMultiple, 10, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.lblCovidTotal, 11, 2)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 8)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1333, 67)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(108, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Population"
        '
        'lblPopulation
        '
        Me.lblPopulation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPopulation.AutoSize = True
        Me.lblPopulation.Location = New System.Drawing.Point(139, 48)
        Me.lblPopulation.Name = "lblPopulation"
        Me.lblPopulation.Size = New System.Drawing.Size(15, 16)
        Me.lblPopulation.TabIndex = 1
        Me.lblPopulation.Text = "0"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label22, 9)
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(310, 3)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(518, 16)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "This data is a comparision of death catagories as a percentage of the population"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(191, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 16)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Natural"
        '
        'lblNatural
        '
        Me.lblNatural.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNatural.AutoSize = True
        Me.lblNatural.Location = New System.Drawing.Point(210, 48)
        Me.lblNatural.Name = "lblNatural"
        Me.lblNatural.Size = New System.Drawing.Size(15, 16)
        Me.lblNatural.TabIndex = 4
        Me.lblNatural.Text = "0"
        '
        'lbl51
        '
        Me.lbl51.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl51.AutoSize = True
        Me.lbl51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl51.Location = New System.Drawing.Point(251, 26)
        Me.lbl51.Name = "lbl51"
        Me.lbl51.Size = New System.Drawing.Size(70, 16)
        Me.lbl51.TabIndex = 5
        Me.lbl51.Text = "Unnatural"
        '
        'lblUnNatural
        '
        Me.lblUnNatural.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblUnNatural.AutoSize = True
        Me.lblUnNatural.Location = New System.Drawing.Point(278, 48)
        Me.lblUnNatural.Name = "lblUnNatural"
        Me.lblUnNatural.Size = New System.Drawing.Size(15, 16)
        Me.lblUnNatural.TabIndex = 6
        Me.lblUnNatural.Text = "0"
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(412, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(133, 16)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "Flu and Pneumonia"
        '
        'lblFlu
        '
        Me.lblFlu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFlu.AutoSize = True
        Me.lblFlu.Location = New System.Drawing.Point(471, 48)
        Me.lblFlu.Name = "lblFlu"
        Me.lblFlu.Size = New System.Drawing.Size(15, 16)
        Me.lblFlu.TabIndex = 8
        Me.lblFlu.Text = "0"
        '
        'lbl40
        '
        Me.lbl40.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl40.AutoSize = True
        Me.lbl40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40.Location = New System.Drawing.Point(551, 26)
        Me.lbl40.Name = "lbl40"
        Me.lbl40.Size = New System.Drawing.Size(119, 16)
        Me.lbl40.TabIndex = 9
        Me.lbl40.Text = "Lower Respiatory"
        '
        'lblLowerRespiratory
        '
        Me.lblLowerRespiratory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLowerRespiratory.AutoSize = True
        Me.lblLowerRespiratory.Location = New System.Drawing.Point(603, 48)
        Me.lblLowerRespiratory.Name = "lblLowerRespiratory"
        Me.lblLowerRespiratory.Size = New System.Drawing.Size(15, 16)
        Me.lblLowerRespiratory.TabIndex = 10
        Me.lblLowerRespiratory.Text = "0"
        '
        'label46
        '
        Me.label46.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.label46.AutoSize = True
        Me.label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label46.Location = New System.Drawing.Point(676, 26)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(119, 16)
        Me.label46.TabIndex = 11
        Me.label46.Text = "Other Respiratory"
        '
        'lblOtherRespiratory
        '
        Me.lblOtherRespiratory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOtherRespiratory.AutoSize = True
        Me.lblOtherRespiratory.Location = New System.Drawing.Point(728, 48)
        Me.lblOtherRespiratory.Name = "lblOtherRespiratory"
        Me.lblOtherRespiratory.Size = New System.Drawing.Size(15, 16)
        Me.lblOtherRespiratory.TabIndex = 12
        Me.lblOtherRespiratory.Text = "0"
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(801, 26)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(101, 16)
        Me.Label48.TabIndex = 13
        Me.Label48.Text = "Heart Diseases"
        '
        'lblHeart
        '
        Me.lblHeart.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblHeart.AutoSize = True
        Me.lblHeart.Location = New System.Drawing.Point(844, 48)
        Me.lblHeart.Name = "lblHeart"
        Me.lblHeart.Size = New System.Drawing.Size(15, 16)
        Me.lblHeart.TabIndex = 14
        Me.lblHeart.Text = "0"
        '
        'label50
        '
        Me.label50.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.label50.AutoSize = True
        Me.label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label50.Location = New System.Drawing.Point(908, 26)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(122, 16)
        Me.label50.TabIndex = 15
        Me.label50.Text = "COVID Underlying"
        '
        'lblCovidUnder
        '
        Me.lblCovidUnder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCovidUnder.AutoSize = True
        Me.lblCovidUnder.Location = New System.Drawing.Point(961, 48)
        Me.lblCovidUnder.Name = "lblCovidUnder"
        Me.lblCovidUnder.Size = New System.Drawing.Size(15, 16)
        Me.lblCovidUnder.TabIndex = 16
        Me.lblCovidUnder.Text = "0"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(327, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(79, 16)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "Alzheimers"
        '
        'lblAlzheimers
        '
        Me.lblAlzheimers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblAlzheimers.AutoSize = True
        Me.lblAlzheimers.Location = New System.Drawing.Point(359, 48)
        Me.lblAlzheimers.Name = "lblAlzheimers"
        Me.lblAlzheimers.Size = New System.Drawing.Size(15, 16)
        Me.lblAlzheimers.TabIndex = 18
        Me.lblAlzheimers.Text = "0"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(1036, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 16)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "COVID Multiple"
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(1146, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 16)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Covid Total"
        '
        'lblCovidMultiple
        '
        Me.lblCovidMultiple.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCovidMultiple.AutoSize = True
        Me.lblCovidMultiple.Location = New System.Drawing.Point(1080, 48)
        Me.lblCovidMultiple.Name = "lblCovidMultiple"
        Me.lblCovidMultiple.Size = New System.Drawing.Size(15, 16)
        Me.lblCovidMultiple.TabIndex = 21
        Me.lblCovidMultiple.Text = "0"
        '
        'lblCovidTotal
        '
        Me.lblCovidTotal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCovidTotal.AutoSize = True
        Me.lblCovidTotal.Location = New System.Drawing.Point(1178, 48)
        Me.lblCovidTotal.Name = "lblCovidTotal"
        Me.lblCovidTotal.Size = New System.Drawing.Size(15, 16)
        Me.lblCovidTotal.TabIndex = 22
        Me.lblCovidTotal.Text = "0"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1345, 199)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Comparision by Years"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 15
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label9, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.cbLowYear, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cbJurisdiction1, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal0, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal1, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label30, 6, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 6, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 6, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label33, 6, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 6, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal5, 7, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal6, 7, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal7, 7, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal8, 7, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal9, 7, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 10, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 10, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 10, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 10, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label44, 10, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal10, 11, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal11, 11, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal12, 11, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal13, 11, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal14, 11, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowYear1, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighYear1, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label52, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowYear2, 7, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighYear2, 8, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label55, 9, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowYear3, 11, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighYear3, 12, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label58, 13, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label59, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.cbHighYear, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal0, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal1, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange0, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange1, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal5, 8, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal6, 8, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal7, 8, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal8, 8, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal9, 8, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange5, 9, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange6, 9, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange7, 9, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange8, 9, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange9, 9, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal10, 12, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange10, 13, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange11, 13, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal11, 12, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal12, 12, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange12, 13, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange13, 13, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal13, 12, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal14, 12, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange14, 13, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Button1, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange4, 5, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal4, 4, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal4, 3, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label19, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label18, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal3, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal3, 4, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange3, 5, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label12, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal2, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal2, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange2, 5, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label38, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLowTotal15, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblHighTotal15, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChange15, 5, 3)
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1336, 188)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Juristdiction"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Low Year"
        '
        'cbLowYear
        '
        Me.cbLowYear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbLowYear.FormattingEnabled = True
        Me.cbLowYear.Location = New System.Drawing.Point(3, 77)
        Me.cbLowYear.Name = "cbLowYear"
        Me.cbLowYear.Size = New System.Drawing.Size(121, 24)
        Me.cbLowYear.TabIndex = 3
        '
        'cbJurisdiction1
        '
        Me.cbJurisdiction1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbJurisdiction1.FormattingEnabled = True
        Me.cbJurisdiction1.Location = New System.Drawing.Point(3, 25)
        Me.cbJurisdiction1.Name = "cbJurisdiction1"
        Me.cbJurisdiction1.Size = New System.Drawing.Size(180, 24)
        Me.cbJurisdiction1.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(260, 29)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "All  Cause"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(235, 55)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Natural Cause"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(252, 107)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Septicemia"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(189, 133)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(143, 16)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Malignant neoplasms"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(215, 164)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 16)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Diabetes mellitus"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal0
        '
        Me.lblLowTotal0.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal0.AutoSize = True
        Me.lblLowTotal0.Location = New System.Drawing.Point(359, 29)
        Me.lblLowTotal0.Name = "lblLowTotal0"
        Me.lblLowTotal0.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal0.TabIndex = 10
        Me.lblLowTotal0.Text = "0"
        Me.lblLowTotal0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal1
        '
        Me.lblLowTotal1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal1.AutoSize = True
        Me.lblLowTotal1.Location = New System.Drawing.Point(359, 55)
        Me.lblLowTotal1.Name = "lblLowTotal1"
        Me.lblLowTotal1.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal1.TabIndex = 11
        Me.lblLowTotal1.Text = "0"
        Me.lblLowTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal2
        '
        Me.lblLowTotal2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal2.AutoSize = True
        Me.lblLowTotal2.Location = New System.Drawing.Point(359, 107)
        Me.lblLowTotal2.Name = "lblLowTotal2"
        Me.lblLowTotal2.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal2.TabIndex = 12
        Me.lblLowTotal2.Text = "0"
        Me.lblLowTotal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal3
        '
        Me.lblLowTotal3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal3.AutoSize = True
        Me.lblLowTotal3.Location = New System.Drawing.Point(359, 133)
        Me.lblLowTotal3.Name = "lblLowTotal3"
        Me.lblLowTotal3.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal3.TabIndex = 13
        Me.lblLowTotal3.Text = "0"
        Me.lblLowTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal4
        '
        Me.lblLowTotal4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal4.AutoSize = True
        Me.lblLowTotal4.Location = New System.Drawing.Point(359, 164)
        Me.lblLowTotal4.Name = "lblLowTotal4"
        Me.lblLowTotal4.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal4.TabIndex = 14
        Me.lblLowTotal4.Text = "0"
        Me.lblLowTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(561, 29)
        Me.Label30.Margin = New System.Windows.Forms.Padding(3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(125, 16)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Alzheimer disease"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(515, 55)
        Me.Label31.Margin = New System.Windows.Forms.Padding(3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(171, 16)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "Influenza and pneumonia"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(459, 81)
        Me.Label32.Margin = New System.Windows.Forms.Padding(3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(227, 16)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "Chronic lower respiratory diseases"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(571, 107)
        Me.Label33.Margin = New System.Windows.Forms.Padding(3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(115, 16)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "Other respiratory"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(488, 133)
        Me.Label34.Margin = New System.Windows.Forms.Padding(3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(198, 16)
        Me.Label34.TabIndex = 19
        Me.Label34.Text = "Nephritis nephrotic syndrome "
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal5
        '
        Me.lblLowTotal5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal5.AutoSize = True
        Me.lblLowTotal5.Location = New System.Drawing.Point(713, 29)
        Me.lblLowTotal5.Name = "lblLowTotal5"
        Me.lblLowTotal5.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal5.TabIndex = 20
        Me.lblLowTotal5.Text = "0"
        Me.lblLowTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal6
        '
        Me.lblLowTotal6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal6.AutoSize = True
        Me.lblLowTotal6.Location = New System.Drawing.Point(713, 55)
        Me.lblLowTotal6.Name = "lblLowTotal6"
        Me.lblLowTotal6.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal6.TabIndex = 21
        Me.lblLowTotal6.Text = "0"
        Me.lblLowTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal7
        '
        Me.lblLowTotal7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal7.AutoSize = True
        Me.lblLowTotal7.Location = New System.Drawing.Point(713, 81)
        Me.lblLowTotal7.Name = "lblLowTotal7"
        Me.lblLowTotal7.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal7.TabIndex = 22
        Me.lblLowTotal7.Text = "0"
        Me.lblLowTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal8
        '
        Me.lblLowTotal8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal8.AutoSize = True
        Me.lblLowTotal8.Location = New System.Drawing.Point(713, 107)
        Me.lblLowTotal8.Name = "lblLowTotal8"
        Me.lblLowTotal8.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal8.TabIndex = 23
        Me.lblLowTotal8.Text = "0"
        Me.lblLowTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal9
        '
        Me.lblLowTotal9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal9.AutoSize = True
        Me.lblLowTotal9.Location = New System.Drawing.Point(713, 133)
        Me.lblLowTotal9.Name = "lblLowTotal9"
        Me.lblLowTotal9.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal9.TabIndex = 24
        Me.lblLowTotal9.Text = "0"
        Me.lblLowTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(830, 29)
        Me.Label40.Margin = New System.Windows.Forms.Padding(3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(223, 16)
        Me.Label40.TabIndex = 25
        Me.Label40.Text = "Findings not elsewhere classified "
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(937, 55)
        Me.Label41.Margin = New System.Windows.Forms.Padding(3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(116, 16)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "Diseases of heart"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(883, 81)
        Me.Label42.Margin = New System.Windows.Forms.Padding(3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(170, 16)
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "Cerebrovascular diseases"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(831, 107)
        Me.Label43.Margin = New System.Windows.Forms.Padding(3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(222, 16)
        Me.Label43.TabIndex = 28
        Me.Label43.Text = "COVID-19 Multiple Cause of Death"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(813, 133)
        Me.Label44.Margin = New System.Windows.Forms.Padding(3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(240, 16)
        Me.Label44.TabIndex = 29
        Me.Label44.Text = "COVID-19 Underlying Cause of Death"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal10
        '
        Me.lblLowTotal10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal10.AutoSize = True
        Me.lblLowTotal10.Location = New System.Drawing.Point(1080, 29)
        Me.lblLowTotal10.Name = "lblLowTotal10"
        Me.lblLowTotal10.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal10.TabIndex = 30
        Me.lblLowTotal10.Text = "0"
        Me.lblLowTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal11
        '
        Me.lblLowTotal11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal11.AutoSize = True
        Me.lblLowTotal11.Location = New System.Drawing.Point(1080, 55)
        Me.lblLowTotal11.Name = "lblLowTotal11"
        Me.lblLowTotal11.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal11.TabIndex = 31
        Me.lblLowTotal11.Text = "0"
        Me.lblLowTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal12
        '
        Me.lblLowTotal12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal12.AutoSize = True
        Me.lblLowTotal12.Location = New System.Drawing.Point(1080, 81)
        Me.lblLowTotal12.Name = "lblLowTotal12"
        Me.lblLowTotal12.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal12.TabIndex = 32
        Me.lblLowTotal12.Text = "0"
        Me.lblLowTotal12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal13
        '
        Me.lblLowTotal13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal13.AutoSize = True
        Me.lblLowTotal13.Location = New System.Drawing.Point(1080, 107)
        Me.lblLowTotal13.Name = "lblLowTotal13"
        Me.lblLowTotal13.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal13.TabIndex = 33
        Me.lblLowTotal13.Text = "0"
        Me.lblLowTotal13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowTotal14
        '
        Me.lblLowTotal14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal14.AutoSize = True
        Me.lblLowTotal14.Location = New System.Drawing.Point(1080, 133)
        Me.lblLowTotal14.Name = "lblLowTotal14"
        Me.lblLowTotal14.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal14.TabIndex = 34
        Me.lblLowTotal14.Text = "0"
        Me.lblLowTotal14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLowYear1
        '
        Me.lblLowYear1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblLowYear1.AutoSize = True
        Me.lblLowYear1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowYear1.Location = New System.Drawing.Point(338, 3)
        Me.lblLowYear1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLowYear1.Name = "lblLowYear1"
        Me.lblLowYear1.Size = New System.Drawing.Size(36, 16)
        Me.lblLowYear1.TabIndex = 35
        Me.lblLowYear1.Text = "2019"
        '
        'lblHighYear1
        '
        Me.lblHighYear1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblHighYear1.AutoSize = True
        Me.lblHighYear1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighYear1.Location = New System.Drawing.Point(380, 3)
        Me.lblHighYear1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHighYear1.Name = "lblHighYear1"
        Me.lblHighYear1.Size = New System.Drawing.Size(36, 16)
        Me.lblHighYear1.TabIndex = 36
        Me.lblHighYear1.Text = "2020"
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(422, 3)
        Me.Label52.Margin = New System.Windows.Forms.Padding(3)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 16)
        Me.Label52.TabIndex = 37
        Me.Label52.Text = "% Δ"
        '
        'lblLowYear2
        '
        Me.lblLowYear2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblLowYear2.AutoSize = True
        Me.lblLowYear2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowYear2.Location = New System.Drawing.Point(692, 3)
        Me.lblLowYear2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLowYear2.Name = "lblLowYear2"
        Me.lblLowYear2.Size = New System.Drawing.Size(36, 16)
        Me.lblLowYear2.TabIndex = 38
        Me.lblLowYear2.Text = "2019"
        '
        'lblHighYear2
        '
        Me.lblHighYear2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblHighYear2.AutoSize = True
        Me.lblHighYear2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighYear2.Location = New System.Drawing.Point(734, 3)
        Me.lblHighYear2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHighYear2.Name = "lblHighYear2"
        Me.lblHighYear2.Size = New System.Drawing.Size(36, 16)
        Me.lblHighYear2.TabIndex = 39
        Me.lblHighYear2.Text = "2020"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(776, 3)
        Me.Label55.Margin = New System.Windows.Forms.Padding(3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(31, 16)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "% Δ"
        '
        'lblLowYear3
        '
        Me.lblLowYear3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblLowYear3.AutoSize = True
        Me.lblLowYear3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowYear3.Location = New System.Drawing.Point(1059, 3)
        Me.lblLowYear3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblLowYear3.Name = "lblLowYear3"
        Me.lblLowYear3.Size = New System.Drawing.Size(36, 16)
        Me.lblLowYear3.TabIndex = 41
        Me.lblLowYear3.Text = "2019"
        '
        'lblHighYear3
        '
        Me.lblHighYear3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblHighYear3.AutoSize = True
        Me.lblHighYear3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighYear3.Location = New System.Drawing.Point(1101, 3)
        Me.lblHighYear3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHighYear3.Name = "lblHighYear3"
        Me.lblHighYear3.Size = New System.Drawing.Size(36, 16)
        Me.lblHighYear3.TabIndex = 42
        Me.lblHighYear3.Text = "2020"
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(1143, 3)
        Me.Label58.Margin = New System.Windows.Forms.Padding(3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(31, 16)
        Me.Label58.TabIndex = 43
        Me.Label58.Text = "% Δ"
        '
        'Label59
        '
        Me.Label59.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(3, 110)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(69, 16)
        Me.Label59.TabIndex = 44
        Me.Label59.Text = "High Year"
        '
        'cbHighYear
        '
        Me.cbHighYear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cbHighYear.FormattingEnabled = True
        Me.cbHighYear.Location = New System.Drawing.Point(3, 129)
        Me.cbHighYear.Name = "cbHighYear"
        Me.cbHighYear.Size = New System.Drawing.Size(121, 24)
        Me.cbHighYear.TabIndex = 45
        '
        'lblHighTotal0
        '
        Me.lblHighTotal0.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal0.AutoSize = True
        Me.lblHighTotal0.Location = New System.Drawing.Point(401, 29)
        Me.lblHighTotal0.Name = "lblHighTotal0"
        Me.lblHighTotal0.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal0.TabIndex = 46
        Me.lblHighTotal0.Text = "0"
        Me.lblHighTotal0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal1
        '
        Me.lblHighTotal1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal1.AutoSize = True
        Me.lblHighTotal1.Location = New System.Drawing.Point(401, 55)
        Me.lblHighTotal1.Name = "lblHighTotal1"
        Me.lblHighTotal1.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal1.TabIndex = 47
        Me.lblHighTotal1.Text = "0"
        Me.lblHighTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal2
        '
        Me.lblHighTotal2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal2.AutoSize = True
        Me.lblHighTotal2.Location = New System.Drawing.Point(401, 107)
        Me.lblHighTotal2.Name = "lblHighTotal2"
        Me.lblHighTotal2.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal2.TabIndex = 48
        Me.lblHighTotal2.Text = "0"
        Me.lblHighTotal2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal3
        '
        Me.lblHighTotal3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal3.AutoSize = True
        Me.lblHighTotal3.Location = New System.Drawing.Point(401, 133)
        Me.lblHighTotal3.Name = "lblHighTotal3"
        Me.lblHighTotal3.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal3.TabIndex = 49
        Me.lblHighTotal3.Text = "0"
        Me.lblHighTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal4
        '
        Me.lblHighTotal4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal4.AutoSize = True
        Me.lblHighTotal4.Location = New System.Drawing.Point(401, 164)
        Me.lblHighTotal4.Name = "lblHighTotal4"
        Me.lblHighTotal4.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal4.TabIndex = 50
        Me.lblHighTotal4.Text = "0"
        Me.lblHighTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange0
        '
        Me.lblChange0.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange0.AutoSize = True
        Me.lblChange0.Location = New System.Drawing.Point(438, 29)
        Me.lblChange0.Name = "lblChange0"
        Me.lblChange0.Size = New System.Drawing.Size(15, 16)
        Me.lblChange0.TabIndex = 51
        Me.lblChange0.Text = "0"
        Me.lblChange0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange1
        '
        Me.lblChange1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange1.AutoSize = True
        Me.lblChange1.Location = New System.Drawing.Point(438, 55)
        Me.lblChange1.Name = "lblChange1"
        Me.lblChange1.Size = New System.Drawing.Size(15, 16)
        Me.lblChange1.TabIndex = 52
        Me.lblChange1.Text = "0"
        Me.lblChange1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange2
        '
        Me.lblChange2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange2.AutoSize = True
        Me.lblChange2.Location = New System.Drawing.Point(438, 107)
        Me.lblChange2.Name = "lblChange2"
        Me.lblChange2.Size = New System.Drawing.Size(15, 16)
        Me.lblChange2.TabIndex = 53
        Me.lblChange2.Text = "0"
        Me.lblChange2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange3
        '
        Me.lblChange3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange3.AutoSize = True
        Me.lblChange3.Location = New System.Drawing.Point(438, 133)
        Me.lblChange3.Name = "lblChange3"
        Me.lblChange3.Size = New System.Drawing.Size(15, 16)
        Me.lblChange3.TabIndex = 54
        Me.lblChange3.Text = "0"
        Me.lblChange3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange4
        '
        Me.lblChange4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange4.AutoSize = True
        Me.lblChange4.Location = New System.Drawing.Point(438, 164)
        Me.lblChange4.Name = "lblChange4"
        Me.lblChange4.Size = New System.Drawing.Size(15, 16)
        Me.lblChange4.TabIndex = 55
        Me.lblChange4.Text = "0"
        Me.lblChange4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal5
        '
        Me.lblHighTotal5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal5.AutoSize = True
        Me.lblHighTotal5.Location = New System.Drawing.Point(755, 29)
        Me.lblHighTotal5.Name = "lblHighTotal5"
        Me.lblHighTotal5.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal5.TabIndex = 56
        Me.lblHighTotal5.Text = "0"
        Me.lblHighTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal6
        '
        Me.lblHighTotal6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal6.AutoSize = True
        Me.lblHighTotal6.Location = New System.Drawing.Point(755, 55)
        Me.lblHighTotal6.Name = "lblHighTotal6"
        Me.lblHighTotal6.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal6.TabIndex = 57
        Me.lblHighTotal6.Text = "0"
        Me.lblHighTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal7
        '
        Me.lblHighTotal7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal7.AutoSize = True
        Me.lblHighTotal7.Location = New System.Drawing.Point(755, 81)
        Me.lblHighTotal7.Name = "lblHighTotal7"
        Me.lblHighTotal7.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal7.TabIndex = 58
        Me.lblHighTotal7.Text = "0"
        Me.lblHighTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal8
        '
        Me.lblHighTotal8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal8.AutoSize = True
        Me.lblHighTotal8.Location = New System.Drawing.Point(755, 107)
        Me.lblHighTotal8.Name = "lblHighTotal8"
        Me.lblHighTotal8.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal8.TabIndex = 59
        Me.lblHighTotal8.Text = "0"
        Me.lblHighTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal9
        '
        Me.lblHighTotal9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal9.AutoSize = True
        Me.lblHighTotal9.Location = New System.Drawing.Point(755, 133)
        Me.lblHighTotal9.Name = "lblHighTotal9"
        Me.lblHighTotal9.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal9.TabIndex = 60
        Me.lblHighTotal9.Text = "0"
        Me.lblHighTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange5
        '
        Me.lblChange5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange5.AutoSize = True
        Me.lblChange5.Location = New System.Drawing.Point(792, 29)
        Me.lblChange5.Name = "lblChange5"
        Me.lblChange5.Size = New System.Drawing.Size(15, 16)
        Me.lblChange5.TabIndex = 61
        Me.lblChange5.Text = "0"
        Me.lblChange5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange6
        '
        Me.lblChange6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange6.AutoSize = True
        Me.lblChange6.Location = New System.Drawing.Point(792, 55)
        Me.lblChange6.Name = "lblChange6"
        Me.lblChange6.Size = New System.Drawing.Size(15, 16)
        Me.lblChange6.TabIndex = 62
        Me.lblChange6.Text = "0"
        Me.lblChange6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange7
        '
        Me.lblChange7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange7.AutoSize = True
        Me.lblChange7.Location = New System.Drawing.Point(792, 81)
        Me.lblChange7.Name = "lblChange7"
        Me.lblChange7.Size = New System.Drawing.Size(15, 16)
        Me.lblChange7.TabIndex = 63
        Me.lblChange7.Text = "0"
        Me.lblChange7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange8
        '
        Me.lblChange8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange8.AutoSize = True
        Me.lblChange8.Location = New System.Drawing.Point(792, 107)
        Me.lblChange8.Name = "lblChange8"
        Me.lblChange8.Size = New System.Drawing.Size(15, 16)
        Me.lblChange8.TabIndex = 64
        Me.lblChange8.Text = "0"
        Me.lblChange8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange9
        '
        Me.lblChange9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange9.AutoSize = True
        Me.lblChange9.Location = New System.Drawing.Point(792, 133)
        Me.lblChange9.Name = "lblChange9"
        Me.lblChange9.Size = New System.Drawing.Size(15, 16)
        Me.lblChange9.TabIndex = 65
        Me.lblChange9.Text = "0"
        Me.lblChange9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal10
        '
        Me.lblHighTotal10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal10.AutoSize = True
        Me.lblHighTotal10.Location = New System.Drawing.Point(1122, 29)
        Me.lblHighTotal10.Name = "lblHighTotal10"
        Me.lblHighTotal10.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal10.TabIndex = 66
        Me.lblHighTotal10.Text = "0"
        Me.lblHighTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange10
        '
        Me.lblChange10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange10.AutoSize = True
        Me.lblChange10.Location = New System.Drawing.Point(1159, 29)
        Me.lblChange10.Name = "lblChange10"
        Me.lblChange10.Size = New System.Drawing.Size(15, 16)
        Me.lblChange10.TabIndex = 67
        Me.lblChange10.Text = "0"
        Me.lblChange10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange11
        '
        Me.lblChange11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange11.AutoSize = True
        Me.lblChange11.Location = New System.Drawing.Point(1159, 55)
        Me.lblChange11.Name = "lblChange11"
        Me.lblChange11.Size = New System.Drawing.Size(15, 16)
        Me.lblChange11.TabIndex = 68
        Me.lblChange11.Text = "0"
        Me.lblChange11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal11
        '
        Me.lblHighTotal11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal11.AutoSize = True
        Me.lblHighTotal11.Location = New System.Drawing.Point(1122, 55)
        Me.lblHighTotal11.Name = "lblHighTotal11"
        Me.lblHighTotal11.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal11.TabIndex = 69
        Me.lblHighTotal11.Text = "0"
        Me.lblHighTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal12
        '
        Me.lblHighTotal12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal12.AutoSize = True
        Me.lblHighTotal12.Location = New System.Drawing.Point(1122, 81)
        Me.lblHighTotal12.Name = "lblHighTotal12"
        Me.lblHighTotal12.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal12.TabIndex = 70
        Me.lblHighTotal12.Text = "0"
        Me.lblHighTotal12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange12
        '
        Me.lblChange12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange12.AutoSize = True
        Me.lblChange12.Location = New System.Drawing.Point(1159, 81)
        Me.lblChange12.Name = "lblChange12"
        Me.lblChange12.Size = New System.Drawing.Size(15, 16)
        Me.lblChange12.TabIndex = 71
        Me.lblChange12.Text = "0"
        Me.lblChange12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange13
        '
        Me.lblChange13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange13.AutoSize = True
        Me.lblChange13.Location = New System.Drawing.Point(1159, 107)
        Me.lblChange13.Name = "lblChange13"
        Me.lblChange13.Size = New System.Drawing.Size(15, 16)
        Me.lblChange13.TabIndex = 72
        Me.lblChange13.Text = "0"
        Me.lblChange13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal13
        '
        Me.lblHighTotal13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal13.AutoSize = True
        Me.lblHighTotal13.Location = New System.Drawing.Point(1122, 107)
        Me.lblHighTotal13.Name = "lblHighTotal13"
        Me.lblHighTotal13.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal13.TabIndex = 73
        Me.lblHighTotal13.Text = "0"
        Me.lblHighTotal13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal14
        '
        Me.lblHighTotal14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal14.AutoSize = True
        Me.lblHighTotal14.Location = New System.Drawing.Point(1122, 133)
        Me.lblHighTotal14.Name = "lblHighTotal14"
        Me.lblHighTotal14.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal14.TabIndex = 74
        Me.lblHighTotal14.Text = "0"
        Me.lblHighTotal14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange14
        '
        Me.lblChange14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange14.AutoSize = True
        Me.lblChange14.Location = New System.Drawing.Point(1159, 133)
        Me.lblChange14.Name = "lblChange14"
        Me.lblChange14.Size = New System.Drawing.Size(15, 16)
        Me.lblChange14.TabIndex = 75
        Me.lblChange14.Text = "0"
        Me.lblChange14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(3, 159)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 26)
        Me.Button1.TabIndex = 76
        Me.Button1.Text = "Process Selection"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1359, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.application_exit
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ForegroundColorToolStripMenuItem, Me.BackgroundColorToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ForegroundColorToolStripMenuItem
        '
        Me.ForegroundColorToolStripMenuItem.Image = My.Resources.Resources.gnome_graphics
        Me.ForegroundColorToolStripMenuItem.Name = "ForegroundColorToolStripMenuItem"
        Me.ForegroundColorToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ForegroundColorToolStripMenuItem.Text = "Forground Color"
        '
        'BackgroundColorToolStripMenuItem
        '
        Me.BackgroundColorToolStripMenuItem.Image = My.Resources.Resources.applications_other
        Me.BackgroundColorToolStripMenuItem.Name = "BackgroundColorToolStripMenuItem"
        Me.BackgroundColorToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BackgroundColorToolStripMenuItem.Text = "Background Color"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisclaimerToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'DisclaimerToolStripMenuItem
        '
        Me.DisclaimerToolStripMenuItem.Image = My.Resources.Resources.emblem_important
        Me.DisclaimerToolStripMenuItem.Name = "DisclaimerToolStripMenuItem"
        Me.DisclaimerToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.DisclaimerToolStripMenuItem.Text = "Disclaimer"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = My.Resources.Resources.help_about
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(299, 55)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(113, 16)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "Unnatural Cause"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal15
        '
        Me.lblTotal15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTotal15.AutoSize = True
        Me.lblTotal15.Location = New System.Drawing.Point(418, 55)
        Me.lblTotal15.Name = "lblTotal15"
        Me.lblTotal15.Size = New System.Drawing.Size(15, 16)
        Me.lblTotal15.TabIndex = 37
        Me.lblTotal15.Text = "0"
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(219, 81)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(113, 16)
        Me.Label38.TabIndex = 77
        Me.Label38.Text = "Unnatural Cause"
        '
        'lblLowTotal15
        '
        Me.lblLowTotal15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblLowTotal15.AutoSize = True
        Me.lblLowTotal15.Location = New System.Drawing.Point(359, 81)
        Me.lblLowTotal15.Name = "lblLowTotal15"
        Me.lblLowTotal15.Size = New System.Drawing.Size(15, 16)
        Me.lblLowTotal15.TabIndex = 78
        Me.lblLowTotal15.Text = "0"
        Me.lblLowTotal15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHighTotal15
        '
        Me.lblHighTotal15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHighTotal15.AutoSize = True
        Me.lblHighTotal15.Location = New System.Drawing.Point(401, 81)
        Me.lblHighTotal15.Name = "lblHighTotal15"
        Me.lblHighTotal15.Size = New System.Drawing.Size(15, 16)
        Me.lblHighTotal15.TabIndex = 79
        Me.lblHighTotal15.Text = "0"
        Me.lblHighTotal15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChange15
        '
        Me.lblChange15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChange15.AutoSize = True
        Me.lblChange15.Location = New System.Drawing.Point(438, 81)
        Me.lblChange15.Name = "lblChange15"
        Me.lblChange15.Size = New System.Drawing.Size(15, 16)
        Me.lblChange15.TabIndex = 80
        Me.lblChange15.Text = "0"
        Me.lblChange15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(1359, 761)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Main Form - CDC Death Utility"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
