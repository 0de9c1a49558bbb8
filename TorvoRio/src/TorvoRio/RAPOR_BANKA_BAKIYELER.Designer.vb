Namespace TorvoRio
Partial Class RAPOR_BANKA_BAKIYELER
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RAPOR_BANKA_BAKIYELER))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGrid_Listesi_3_islemleri_2_RATIO_Formu = New System.Windows.Forms.ContextMenuStrip()
        Me.TopluİşlemlerToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSYAAKTAKİSAYFAYIGÖSTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSYAAKTAKİSAYFASINIGİZLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSYAAKTAKİGRUBUGİZLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSYAAKTAKİGRUBUAÇToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSYAAKTAKİGRUBUKAPATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        Me.KAYNAKLARDOSYAAKTARToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.TASARIMIDÜZENLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXCELAKTARToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OKSELAKTARToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox_Grid_font_size = New System.Windows.Forms.ComboBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.ComboBox_Grid_Styles = New System.Windows.Forms.ComboBox()
        Me.ComboBox_style_family = New System.Windows.Forms.ComboBox()
        Me.ComboBox_font = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip2_Other = New System.Windows.Forms.ToolStrip()
        Me.TextBox_Çeyrek_donemdeki_yil_adedi = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton_MAIN_add_filter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_MAIN_add_row_field = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_MAIN_add_column_field = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_MAIN_add_Data_field = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_clear_active_filter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_show_hide_field_list = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_MAIN = New System.Windows.Forms.ToolStripSeparator()
        Me.GROUP_BIGBOX12 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_excel_show_hidden_rows = New System.Windows.Forms.CheckBox()
        Me.CheckBox_excel_show_hidden_columns = New System.Windows.Forms.CheckBox()
        Me.ToolStripSeparator_EXPORT_EXCEL = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_EXPORT_EXCEL_open_excel_file = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_EXPORT_EXCEL_save_excel_file = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator_PRINT_PREVIEW = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons = New System.Windows.Forms.CheckBox()
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons = New System.Windows.Forms.CheckBox()
        Me.ToolStripSeparator_PDF_EXPORT = New System.Windows.Forms.ToolStripSeparator()
        Me.KISAYOLLARToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton_EXPORT_PDF_save_PDF_file = New System.Windows.Forms.ToolStripButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ComboBox_PIVOT_GRID_style_via_id_adress = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi = New System.Windows.Forms.CheckBox()
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin = New System.Windows.Forms.CheckBox()
        Me.ComboBox_PIVOT_GRID_Grid_Theme = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox_PIVOT_GRID_classic_lineStyle = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ToolStrip3_OLAP = New System.Windows.Forms.ToolStrip()
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report = New System.Windows.Forms.TreeView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolStripLabel24 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel25 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel26 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel27 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel28 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStrip_MSExcelPivotGrid = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_copy_page_for_secondary_pivot_grid = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_clear_active_filter_page2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel22 = New System.Windows.Forms.ToolStripLabel()
        Me.Button_optimize_SQL = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel23 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.PictureBox_SAGIKAYDIR = New System.Windows.Forms.PictureBox()
        Me.PictureBox_SOLAKAYDIR = New System.Windows.Forms.PictureBox()
        Me.TextBox_APPBAR = New System.Windows.Forms.TextBox()
        Me.ToolStripContainer_MenuStrip2 = New System.Windows.Forms.ToolStripContainer()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.DeepCloneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TÜMRAPORLARCLASSFORMATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator51 = New System.Windows.Forms.ToolStripSeparator()
        Me.TABLODATABASEBAĞLANTISINIDEĞİŞTİRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel_HATA_MI_VAR = New System.Windows.Forms.Panel()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.DataGrid_Listesi_3_islemleri_2_RATIO_Formu.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip2_Other.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ToolStrip3_OLAP.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.ToolStrip_MSExcelPivotGrid.SuspendLayout()
        CType(Me.PictureBox_SAGIKAYDIR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_SOLAKAYDIR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripContainer_MenuStrip2.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.Panel_HATA_MI_VAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGrid_Listesi_3_islemleri_2_RATIO_Formu
        '
        Me.DataGrid_Listesi_3_islemleri_2_RATIO_Formu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TopluİşlemlerToolStripMenuItem4, Me.DOSYAAKTAKİSAYFAYIGÖSTERToolStripMenuItem, Me.DOSYAAKTAKİSAYFASINIGİZLEToolStripMenuItem, Me.DOSYAAKTAKİGRUBUGİZLEToolStripMenuItem, Me.DOSYAAKTAKİGRUBUAÇToolStripMenuItem, Me.DOSYAAKTAKİGRUBUKAPATToolStripMenuItem, Me.ToolStripSeparator1, Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem, Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1, Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2, Me.ToolStripSeparator42, Me.KAYNAKLARDOSYAAKTARToolStripMenuItem4, Me.ToolStripSeparator45, Me.TASARIMIDÜZENLEToolStripMenuItem, Me.EXCELAKTARToolStripMenuItem1, Me.OKSELAKTARToolStripMenuItem1})
        Me.DataGrid_Listesi_3_islemleri_2_RATIO_Formu.Name = "DataGrid_Listesi_3_islemleri_2_RATIO_Formu"
        Me.DataGrid_Listesi_3_islemleri_2_RATIO_Formu.Size = New System.Drawing.Size(373, 248)
        '
        'TopluİşlemlerToolStripMenuItem4
        '
        Me.TopluİşlemlerToolStripMenuItem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TopluİşlemlerToolStripMenuItem4.ForeColor = System.Drawing.Color.Blue
        Me.TopluİşlemlerToolStripMenuItem4.Image = Global.My.Resources.Resources._240
        Me.TopluİşlemlerToolStripMenuItem4.Name = "TopluİşlemlerToolStripMenuItem4"
        Me.TopluİşlemlerToolStripMenuItem4.Size = New System.Drawing.Size(372, 22)
        Me.TopluİşlemlerToolStripMenuItem4.Text = "TOPLU İŞLEMLER"
        '
        'DOSYAAKTAKİSAYFAYIGÖSTERToolStripMenuItem
        '
        Me.DOSYAAKTAKİSAYFAYIGÖSTERToolStripMenuItem.Name = "DOSYAAKTAKİSAYFAYIGÖSTERToolStripMenuItem"
        Me.DOSYAAKTAKİSAYFAYIGÖSTERToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
        '
        'DOSYAAKTAKİSAYFASINIGİZLEToolStripMenuItem
        '
        Me.DOSYAAKTAKİSAYFASINIGİZLEToolStripMenuItem.Name = "DOSYAAKTAKİSAYFASINIGİZLEToolStripMenuItem"
        Me.DOSYAAKTAKİSAYFASINIGİZLEToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
        '
        'DOSYAAKTAKİGRUBUGİZLEToolStripMenuItem
        '
        Me.DOSYAAKTAKİGRUBUGİZLEToolStripMenuItem.Name = "DOSYAAKTAKİGRUBUGİZLEToolStripMenuItem"
        Me.DOSYAAKTAKİGRUBUGİZLEToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
        '
        'DOSYAAKTAKİGRUBUAÇToolStripMenuItem
        '
        Me.DOSYAAKTAKİGRUBUAÇToolStripMenuItem.Name = "DOSYAAKTAKİGRUBUAÇToolStripMenuItem"
        Me.DOSYAAKTAKİGRUBUAÇToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
        '
        'DOSYAAKTAKİGRUBUKAPATToolStripMenuItem
        '
        Me.DOSYAAKTAKİGRUBUKAPATToolStripMenuItem.Name = "DOSYAAKTAKİGRUBUKAPATToolStripMenuItem"
        Me.DOSYAAKTAKİGRUBUKAPATToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(369, 6)
        '
        'DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem
        '
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem.BackColor = System.Drawing.Color.Lime
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem.Image = Global.My.Resources.Resources._34
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem.Name = "DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem"
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
        '
        'DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1
        '
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1.BackColor = System.Drawing.Color.Lime
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1.Image = Global.My.Resources.Resources._34
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1.Name = "DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1"
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem1.Size = New System.Drawing.Size(372, 22)
        '
        'DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2
        '
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2.BackColor = System.Drawing.Color.Yellow
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2.ForeColor = System.Drawing.Color.Black
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2.Image = Global.My.Resources.Resources._34
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2.Name = "DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2"
        Me.DOSYAAKTAKİSAYFAİLEGÖSTERİMLERİBAĞDAŞTIRToolStripMenuItem2.Size = New System.Drawing.Size(372, 22)
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(369, 6)
        '
        'KAYNAKLARDOSYAAKTARToolStripMenuItem4
        '
        Me.KAYNAKLARDOSYAAKTARToolStripMenuItem4.Name = "KAYNAKLARDOSYAAKTARToolStripMenuItem4"
        Me.KAYNAKLARDOSYAAKTARToolStripMenuItem4.Size = New System.Drawing.Size(372, 22)
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(369, 6)
        '
        'TASARIMIDÜZENLEToolStripMenuItem
        '
        Me.TASARIMIDÜZENLEToolStripMenuItem.Name = "TASARIMIDÜZENLEToolStripMenuItem"
        Me.TASARIMIDÜZENLEToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
        '
        'EXCELAKTARToolStripMenuItem1
        '
        Me.EXCELAKTARToolStripMenuItem1.Name = "EXCELAKTARToolStripMenuItem1"
        Me.EXCELAKTARToolStripMenuItem1.Size = New System.Drawing.Size(372, 22)
        '
        'OKSELAKTARToolStripMenuItem1
        '
        Me.OKSELAKTARToolStripMenuItem1.Name = "OKSELAKTARToolStripMenuItem1"
        Me.OKSELAKTARToolStripMenuItem1.Size = New System.Drawing.Size(372, 22)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1168, 31)
        Me.Panel1.TabIndex = 13
        '
        'TabControl1
        '
        Me.TabControl1.ContextMenuStrip = Me.DataGrid_Listesi_3_islemleri_2_RATIO_Formu
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.ItemSize = New System.Drawing.Size(80, 22)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1168, 31)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Panel13)
        Me.TabPage1.Controls.Add(Me.Panel14)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1160, 1)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "PIVOT GRID "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, -5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 17)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Label_value"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(22, -5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Label_value"
        '
        'Panel13
        '
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 88)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1160, 0)
        Me.Panel13.TabIndex = 2
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label13)
        Me.Panel14.Controls.Add(Me.ComboBox_Grid_font_size)
        Me.Panel14.Controls.Add(Me.PictureBox8)
        Me.Panel14.Controls.Add(Me.PictureBox9)
        Me.Panel14.Controls.Add(Me.ComboBox_Grid_Styles)
        Me.Panel14.Controls.Add(Me.ComboBox_style_family)
        Me.Panel14.Controls.Add(Me.ComboBox_font)
        Me.Panel14.Controls.Add(Me.Panel2)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1160, 88)
        Me.Panel14.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(872, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 103
        Me.Label13.Text = "Style"
        '
        'ComboBox_Grid_font_size
        '
        Me.ComboBox_Grid_font_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Grid_font_size.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_Grid_font_size.Location = New System.Drawing.Point(365, 6)
        Me.ComboBox_Grid_font_size.Name = "ComboBox_Grid_font_size"
        Me.ComboBox_Grid_font_size.Size = New System.Drawing.Size(113, 24)
        Me.ComboBox_Grid_font_size.TabIndex = 100
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Image = Global.My.Resources.Resources._20
        Me.PictureBox8.Location = New System.Drawing.Point(835, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(35, 31)
        Me.PictureBox8.TabIndex = 101
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Image = Global.My.Resources.Resources._48
        Me.PictureBox9.Location = New System.Drawing.Point(793, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(40, 31)
        Me.PictureBox9.TabIndex = 101
        Me.PictureBox9.TabStop = False
        '
        'ComboBox_Grid_Styles
        '
        Me.ComboBox_Grid_Styles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_Grid_Styles.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_Grid_Styles.Location = New System.Drawing.Point(482, 6)
        Me.ComboBox_Grid_Styles.Name = "ComboBox_Grid_Styles"
        Me.ComboBox_Grid_Styles.Size = New System.Drawing.Size(244, 24)
        Me.ComboBox_Grid_Styles.TabIndex = 99
        '
        'ComboBox_style_family
        '
        Me.ComboBox_style_family.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_style_family.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_style_family.Location = New System.Drawing.Point(6, 6)
        Me.ComboBox_style_family.Name = "ComboBox_style_family"
        Me.ComboBox_style_family.Size = New System.Drawing.Size(353, 24)
        Me.ComboBox_style_family.TabIndex = 5
        '
        'ComboBox_font
        '
        Me.ComboBox_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_font.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_font.Location = New System.Drawing.Point(732, 6)
        Me.ComboBox_font.Name = "ComboBox_font"
        Me.ComboBox_font.Size = New System.Drawing.Size(54, 24)
        Me.ComboBox_font.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStrip2_Other)
        Me.Panel2.Location = New System.Drawing.Point(2, 29)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1152, 56)
        Me.Panel2.TabIndex = 0
        '
        'ToolStrip2_Other
        '
        Me.ToolStrip2_Other.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip2_Other.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip2_Other.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStrip2_Other.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextBox_Çeyrek_donemdeki_yil_adedi, Me.ToolStripLabel15, Me.ToolStripButton_MAIN_add_filter, Me.ToolStripButton_MAIN_add_row_field, Me.ToolStripButton_MAIN_add_column_field, Me.ToolStripButton_MAIN_add_Data_field, Me.ToolStripSeparator27, Me.ToolStripButton_clear_active_filter, Me.ToolStripButton_show_hide_field_list, Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page, Me.ToolStripSeparator_MAIN, Me.ToolStripSeparator_EXPORT_EXCEL, Me.ToolStripButton_EXPORT_EXCEL_open_excel_file, Me.ToolStripButton_EXPORT_EXCEL_save_excel_file, Me.ToolStripSeparator_PRINT_PREVIEW, Me.ToolStripSeparator_PDF_EXPORT, Me.KISAYOLLARToolStripMenuItem1, Me.ToolStripButton_EXPORT_PDF_save_PDF_file})
        Me.ToolStrip2_Other.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2_Other.Name = "ToolStrip2_Other"
        Me.ToolStrip2_Other.Size = New System.Drawing.Size(1152, 56)
        Me.ToolStrip2_Other.TabIndex = 0
        Me.ToolStrip2_Other.Text = "ToolStrip2"
        '
        'TextBox_Çeyrek_donemdeki_yil_adedi
        '
        Me.TextBox_Çeyrek_donemdeki_yil_adedi.Name = "TextBox_Çeyrek_donemdeki_yil_adedi"
        Me.TextBox_Çeyrek_donemdeki_yil_adedi.Size = New System.Drawing.Size(100, 29)
        Me.TextBox_Çeyrek_donemdeki_yil_adedi.Visible = False
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(10, 53)
        Me.ToolStripLabel15.Visible = False
        '
        'ToolStripButton_MAIN_add_filter
        '
        Me.ToolStripButton_MAIN_add_filter.Image = Global.My.Resources.Resources.Sunny_26_Day
        Me.ToolStripButton_MAIN_add_filter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_MAIN_add_filter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_MAIN_add_filter.Name = "ToolStripButton_MAIN_add_filter"
        Me.ToolStripButton_MAIN_add_filter.Size = New System.Drawing.Size(107, 53)
        Me.ToolStripButton_MAIN_add_filter.Text = "ADD FİLTER TO GRID"
        Me.ToolStripButton_MAIN_add_filter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_MAIN_add_row_field
        '
        Me.ToolStripButton_MAIN_add_row_field.Image = Global.My.Resources.Resources._59
        Me.ToolStripButton_MAIN_add_row_field.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_MAIN_add_row_field.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_MAIN_add_row_field.Name = "ToolStripButton_MAIN_add_row_field"
        Me.ToolStripButton_MAIN_add_row_field.Size = New System.Drawing.Size(86, 53)
        Me.ToolStripButton_MAIN_add_row_field.Text = "ADD ROW"
        Me.ToolStripButton_MAIN_add_row_field.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_MAIN_add_column_field
        '
        Me.ToolStripButton_MAIN_add_column_field.Image = Global.My.Resources.Resources._61
        Me.ToolStripButton_MAIN_add_column_field.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_MAIN_add_column_field.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_MAIN_add_column_field.Name = "ToolStripButton_MAIN_add_column_field"
        Me.ToolStripButton_MAIN_add_column_field.Size = New System.Drawing.Size(86, 53)
        Me.ToolStripButton_MAIN_add_column_field.Text = "ADD COL.."
        Me.ToolStripButton_MAIN_add_column_field.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_MAIN_add_Data_field
        '
        Me.ToolStripButton_MAIN_add_Data_field.Image = Global.My.Resources.Resources._62
        Me.ToolStripButton_MAIN_add_Data_field.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_MAIN_add_Data_field.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_MAIN_add_Data_field.Name = "ToolStripButton_MAIN_add_Data_field"
        Me.ToolStripButton_MAIN_add_Data_field.Size = New System.Drawing.Size(92, 53)
        Me.ToolStripButton_MAIN_add_Data_field.Text = "ADD DATA"
        Me.ToolStripButton_MAIN_add_Data_field.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton_clear_active_filter
        '
        Me.ToolStripButton_clear_active_filter.Image = Global.My.Resources.Resources.User_Red
        Me.ToolStripButton_clear_active_filter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_clear_active_filter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_clear_active_filter.Name = "ToolStripButton_clear_active_filter"
        Me.ToolStripButton_clear_active_filter.Size = New System.Drawing.Size(101, 53)
        Me.ToolStripButton_clear_active_filter.Text = "CLEAR FİLTER ALL"
        Me.ToolStripButton_clear_active_filter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_show_hide_field_list
        '
        Me.ToolStripButton_show_hide_field_list.Image = Global.My.Resources.Resources.marquee
        Me.ToolStripButton_show_hide_field_list.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_show_hide_field_list.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_show_hide_field_list.Name = "ToolStripButton_show_hide_field_list"
        Me.ToolStripButton_show_hide_field_list.Size = New System.Drawing.Size(96, 53)
        Me.ToolStripButton_show_hide_field_list.Text = "FİELD LİST"
        Me.ToolStripButton_show_hide_field_list.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_MAIN_edit_EXCEL_Formats_page
        '
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page.Image = Global.My.Resources.Resources._13
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page.Name = "ToolStripButton_MAIN_edit_EXCEL_Formats_page"
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page.Size = New System.Drawing.Size(106, 53)
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page.Text = "EXCEL GÖNDER.."
        Me.ToolStripButton_MAIN_edit_EXCEL_Formats_page.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator_MAIN
        '
        Me.ToolStripSeparator_MAIN.Name = "ToolStripSeparator_MAIN"
        Me.ToolStripSeparator_MAIN.Size = New System.Drawing.Size(6, 56)
        '
        'GROUP_BIGBOX12
        '
        Me.GROUP_BIGBOX12.Dock = System.Windows.Forms.DockStyle.Left
        Me.GROUP_BIGBOX12.Location = New System.Drawing.Point(733, 0)
        Me.GROUP_BIGBOX12.Name = "GROUP_BIGBOX12"
        Me.GROUP_BIGBOX12.Size = New System.Drawing.Size(200, 56)
        Me.GROUP_BIGBOX12.TabIndex = 114
        Me.GROUP_BIGBOX12.TabStop = False
        Me.GROUP_BIGBOX12.Visible = False
        '
        'CheckBox_excel_show_hidden_rows
        '
        Me.CheckBox_excel_show_hidden_rows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox_excel_show_hidden_rows.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox_excel_show_hidden_rows.Name = "CheckBox_excel_show_hidden_rows"
        Me.CheckBox_excel_show_hidden_rows.Size = New System.Drawing.Size(198, 26)
        Me.CheckBox_excel_show_hidden_rows.TabIndex = 111
        Me.CheckBox_excel_show_hidden_rows.Text = "GÖNDERİLEN SATIRLARDAKİ GİZLERİ AÇ"
        Me.CheckBox_excel_show_hidden_rows.UseVisualStyleBackColor = True
        '
        'CheckBox_excel_show_hidden_columns
        '
        Me.CheckBox_excel_show_hidden_columns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CheckBox_excel_show_hidden_columns.Location = New System.Drawing.Point(0, 26)
        Me.CheckBox_excel_show_hidden_columns.Name = "CheckBox_excel_show_hidden_columns"
        Me.CheckBox_excel_show_hidden_columns.Size = New System.Drawing.Size(198, 26)
        Me.CheckBox_excel_show_hidden_columns.TabIndex = 111
        Me.CheckBox_excel_show_hidden_columns.Text = "GÖNDERİLEN KOLONLARDAKİ GİZLERİ AÇ"
        Me.CheckBox_excel_show_hidden_columns.UseVisualStyleBackColor = True
        '
        'ToolStripSeparator_EXPORT_EXCEL
        '
        Me.ToolStripSeparator_EXPORT_EXCEL.Name = "ToolStripSeparator_EXPORT_EXCEL"
        Me.ToolStripSeparator_EXPORT_EXCEL.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton_EXPORT_EXCEL_open_excel_file
        '
        Me.ToolStripButton_EXPORT_EXCEL_open_excel_file.Image = Global.My.Resources.Resources._24
        Me.ToolStripButton_EXPORT_EXCEL_open_excel_file.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_EXPORT_EXCEL_open_excel_file.Name = "ToolStripButton_EXPORT_EXCEL_open_excel_file"
        Me.ToolStripButton_EXPORT_EXCEL_open_excel_file.Size = New System.Drawing.Size(107, 53)
        Me.ToolStripButton_EXPORT_EXCEL_open_excel_file.Text = "EXCEL AÇ"
        Me.ToolStripButton_EXPORT_EXCEL_open_excel_file.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton_EXPORT_EXCEL_save_excel_file
        '
        Me.ToolStripButton_EXPORT_EXCEL_save_excel_file.Image = Global.My.Resources.Resources._11
        Me.ToolStripButton_EXPORT_EXCEL_save_excel_file.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_EXPORT_EXCEL_save_excel_file.Name = "ToolStripButton_EXPORT_EXCEL_save_excel_file"
        Me.ToolStripButton_EXPORT_EXCEL_save_excel_file.Size = New System.Drawing.Size(121, 53)
        Me.ToolStripButton_EXPORT_EXCEL_save_excel_file.Text = "EXCEL KAYDET"
        Me.ToolStripButton_EXPORT_EXCEL_save_excel_file.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator_PRINT_PREVIEW
        '
        Me.ToolStripSeparator_PRINT_PREVIEW.Name = "ToolStripSeparator_PRINT_PREVIEW"
        Me.ToolStripSeparator_PRINT_PREVIEW.Size = New System.Drawing.Size(6, 56)
        '
        'CheckBox_PRINT_PREVIEW_printer_error_buttons
        '
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.Image = Global.My.Resources.Resources._42
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.Location = New System.Drawing.Point(3, 3)
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.Name = "CheckBox_PRINT_PREVIEW_printer_error_buttons"
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.Size = New System.Drawing.Size(115, 50)
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.TabIndex = 111
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.Text = "PRINT"
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox_PRINT_PREVIEW_printer_error_buttons.UseVisualStyleBackColor = True
        '
        'CheckBox_PRINT_PREVIEW_cell_error_buttons
        '
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.Image = Global.My.Resources.Resources._11
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.Location = New System.Drawing.Point(124, 3)
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.Name = "CheckBox_PRINT_PREVIEW_cell_error_buttons"
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.Size = New System.Drawing.Size(160, 50)
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.TabIndex = 111
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.Text = "PRİNT PREVİEW HATA"
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox_PRINT_PREVIEW_cell_error_buttons.UseVisualStyleBackColor = True
        '
        'ToolStripSeparator_PDF_EXPORT
        '
        Me.ToolStripSeparator_PDF_EXPORT.Name = "ToolStripSeparator_PDF_EXPORT"
        Me.ToolStripSeparator_PDF_EXPORT.Size = New System.Drawing.Size(6, 56)
        '
        'KISAYOLLARToolStripMenuItem1
        '
        Me.KISAYOLLARToolStripMenuItem1.AutoSize = False
        Me.KISAYOLLARToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.KISAYOLLARToolStripMenuItem1.ForeColor = System.Drawing.Color.Blue
        Me.KISAYOLLARToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.KISAYOLLARToolStripMenuItem1.Name = "KISAYOLLARToolStripMenuItem1"
        Me.KISAYOLLARToolStripMenuItem1.Size = New System.Drawing.Size(122, 50)
        Me.KISAYOLLARToolStripMenuItem1.Text = "TEXT TO INSERT"
        '
        'ToolStripButton_EXPORT_PDF_save_PDF_file
        '
        Me.ToolStripButton_EXPORT_PDF_save_PDF_file.Image = Global.My.Resources.Resources._46
        Me.ToolStripButton_EXPORT_PDF_save_PDF_file.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_EXPORT_PDF_save_PDF_file.Name = "ToolStripButton_EXPORT_PDF_save_PDF_file"
        Me.ToolStripButton_EXPORT_PDF_save_PDF_file.Size = New System.Drawing.Size(121, 53)
        Me.ToolStripButton_EXPORT_PDF_save_PDF_file.Text = "PDF OLARAK KAYDET"
        Me.ToolStripButton_EXPORT_PDF_save_PDF_file.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1160, 1)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "OLAP "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.ComboBox_PIVOT_GRID_style_via_id_adress)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Controls.Add(Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle)
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi)
        Me.Panel8.Controls.Add(Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin)
        Me.Panel8.Controls.Add(Me.ComboBox_PIVOT_GRID_Grid_Theme)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.CheckBox_PIVOT_GRID_classic_lineStyle)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(467, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(693, 1)
        Me.Panel8.TabIndex = 11
        '
        'ComboBox_PIVOT_GRID_style_via_id_adress
        '
        Me.ComboBox_PIVOT_GRID_style_via_id_adress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_PIVOT_GRID_style_via_id_adress.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_PIVOT_GRID_style_via_id_adress.Location = New System.Drawing.Point(337, 28)
        Me.ComboBox_PIVOT_GRID_style_via_id_adress.Name = "ComboBox_PIVOT_GRID_style_via_id_adress"
        Me.ComboBox_PIVOT_GRID_style_via_id_adress.Size = New System.Drawing.Size(35, 24)
        Me.ComboBox_PIVOT_GRID_style_via_id_adress.TabIndex = 102
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(32, 1044)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(842, 17)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "PIVOT GRID Ayarlari,Temasi , Font vb digerleri Ornek Ticaret yüzünden yapılmadı . " &
    "Ornek Ticaret'te kullanılmıyor ."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(32, 1008)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(510, 20)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "PIVOT GRID BU SAYFADAKİ BAĞDAŞTIRMAYA GÖRE BAŞLIKLARI AKTARIR"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(25, 978)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(480, 20)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "PIVOT GRID BU SAYFADAKİ LİSTEYE GÖRE GRUPLARI AKTARIR"
        '
        'Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU
        '
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU.AutoSize = True
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU.BackColor = System.Drawing.Color.Silver
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU.Location = New System.Drawing.Point(476, 945)
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU.Name = "Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU"
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU.Size = New System.Drawing.Size(58, 17)
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU.TabIndex = 46
        Me.Label_FAST_REPORT_PIVOT_BAGLANTI_YOLU.Text = "Label_yol"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Location = New System.Drawing.Point(32, 945)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(446, 17)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "BAĞLANTI YOLU (FAST REPORTTA DATABASE BAĞDAŞTIR DİYERİNİN YOLU)"
        '
        'CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle
        '
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle.AutoSize = True
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle.Location = New System.Drawing.Point(3, 8)
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle.Name = "CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle"
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle.Size = New System.Drawing.Size(224, 21)
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle.TabIndex = 28
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle.Text = "TABLO BASLIĞI GÖSTER GİZLE"
        Me.CheckBox_PIVOT_GRID_tablo_basligi_goster_gizle.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(28, 917)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(473, 17)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "DİĞER AYARLAR (FAST REPORTTA DİĞER AYARLAR DİYERİNE GİDER ORADAKİ SEÇENEKLERDİR)"
        '
        'CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi
        '
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi.AutoSize = True
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi.Location = New System.Drawing.Point(5, 29)
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi.Name = "CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi"
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi.Size = New System.Drawing.Size(332, 21)
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi.TabIndex = 25
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi.Text = "SUBTOTAL BASLIGINDA,SUB.GROUPNAME DIYE YAZAR MI"
        Me.CheckBox_PIVOT_GRID_subtotal_basliginda_subtotal_icin_groupname_diye_yazar_mi_yazmaz_mi.UseVisualStyleBackColor = True
        '
        'CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin
        '
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin.AutoSize = True
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin.Location = New System.Drawing.Point(5, 49)
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin.Name = "CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin"
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin.Size = New System.Drawing.Size(390, 21)
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin.TabIndex = 26
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin.Text = "GRUPLARDA TEKRARLAMAYI ENGELLE,YUKARDAN KAYDİRIPCA NETLEME OLMASIN"
        Me.CheckBox_PIVOT_GRID_gruplarda_tekrarlamayi_engelle_yukari_kaydirinca_netlesme_olmasin.UseVisualStyleBackColor = True
        '
        'ComboBox_PIVOT_GRID_Grid_Theme
        '
        Me.ComboBox_PIVOT_GRID_Grid_Theme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox_PIVOT_GRID_Grid_Theme.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_PIVOT_GRID_Grid_Theme.Location = New System.Drawing.Point(5, 110)
        Me.ComboBox_PIVOT_GRID_Grid_Theme.Name = "ComboBox_PIVOT_GRID_Grid_Theme"
        Me.ComboBox_PIVOT_GRID_Grid_Theme.Size = New System.Drawing.Size(153, 24)
        Me.ComboBox_PIVOT_GRID_Grid_Theme.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "DESIGN"
        '
        'CheckBox_PIVOT_GRID_classic_lineStyle
        '
        Me.CheckBox_PIVOT_GRID_classic_lineStyle.AutoSize = True
        Me.CheckBox_PIVOT_GRID_classic_lineStyle.Location = New System.Drawing.Point(5, 70)
        Me.CheckBox_PIVOT_GRID_classic_lineStyle.Name = "CheckBox_PIVOT_GRID_classic_lineStyle"
        Me.CheckBox_PIVOT_GRID_classic_lineStyle.Size = New System.Drawing.Size(251, 21)
        Me.CheckBox_PIVOT_GRID_classic_lineStyle.TabIndex = 30
        Me.CheckBox_PIVOT_GRID_classic_lineStyle.Text = "AÇ KAPAT ÇİZGİLERINE TEPKİ VERSİN Mİ"
        Me.CheckBox_PIVOT_GRID_classic_lineStyle.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.ToolStrip3_OLAP)
        Me.Panel3.Location = New System.Drawing.Point(1, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(155, 1)
        Me.Panel3.TabIndex = 0
        '
        'ToolStrip3_OLAP
        '
        Me.ToolStrip3_OLAP.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip3_OLAP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip3_OLAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStrip3_OLAP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {})
        Me.ToolStrip3_OLAP.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3_OLAP.Name = "ToolStrip3_OLAP"
        Me.ToolStrip3_OLAP.Size = New System.Drawing.Size(155, 1)
        Me.ToolStrip3_OLAP.TabIndex = 0
        Me.ToolStrip3_OLAP.Text = "ToolStrip3"
        '
        'TreeView1_PIVOT_GRID_list_of_tables_to_add_report
        '
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.BackColor = System.Drawing.Color.Silver
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.ForeColor = System.Drawing.Color.Maroon
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.Name = "TreeView1_PIVOT_GRID_list_of_tables_to_add_report"
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.ShowNodeToolTips = True
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.Size = New System.Drawing.Size(1157, 0)
        Me.TreeView1_PIVOT_GRID_list_of_tables_to_add_report.TabIndex = 51
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Navy
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.ToolStrip_MSExcelPivotGrid)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1160, 1)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "EXCEL PIVOT "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(32, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(593, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "BELGENIN TABLO VE ALANLAR KISMI ,MS EXCEL PİVOT GRİD'İN ALANLARINDAN VE DEĞERLER " &
    "KISMINDAN OLUŞMAKTADIR . "
        '
        'ToolStripLabel24
        '
        Me.ToolStripLabel24.Image = CType(resources.GetObject("ToolStripLabel24.Image"), System.Drawing.Image)
        Me.ToolStripLabel24.Name = "ToolStripLabel24"
        Me.ToolStripLabel24.Size = New System.Drawing.Size(78, 29)
        Me.ToolStripLabel24.Text = "COLUMNS"
        Me.ToolStripLabel24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ToolStripLabel25
        '
        Me.ToolStripLabel25.Image = CType(resources.GetObject("ToolStripLabel25.Image"), System.Drawing.Image)
        Me.ToolStripLabel25.Name = "ToolStripLabel25"
        Me.ToolStripLabel25.Size = New System.Drawing.Size(57, 29)
        Me.ToolStripLabel25.Text = "ROWS"
        Me.ToolStripLabel25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ToolStripLabel26
        '
        Me.ToolStripLabel26.Image = CType(resources.GetObject("ToolStripLabel26.Image"), System.Drawing.Image)
        Me.ToolStripLabel26.Name = "ToolStripLabel26"
        Me.ToolStripLabel26.Size = New System.Drawing.Size(83, 29)
        Me.ToolStripLabel26.Text = "CENTER"
        Me.ToolStripLabel26.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ToolStripLabel27
        '
        Me.ToolStripLabel27.Image = CType(resources.GetObject("ToolStripLabel27.Image"), System.Drawing.Image)
        Me.ToolStripLabel27.Name = "ToolStripLabel27"
        Me.ToolStripLabel27.Size = New System.Drawing.Size(105, 29)
        Me.ToolStripLabel27.Text = "CONDITION"
        Me.ToolStripLabel27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ToolStripLabel28
        '
        Me.ToolStripLabel28.Image = CType(resources.GetObject("ToolStripLabel28.Image"), System.Drawing.Image)
        Me.ToolStripLabel28.Name = "ToolStripLabel28"
        Me.ToolStripLabel28.Size = New System.Drawing.Size(76, 29)
        Me.ToolStripLabel28.Text = "FİLTER"
        Me.ToolStripLabel28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'ToolStrip_MSExcelPivotGrid
        '
        Me.ToolStrip_MSExcelPivotGrid.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip_MSExcelPivotGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip_MSExcelPivotGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.ToolStrip_MSExcelPivotGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton23, Me.ToolStripSeparator36, Me.ToolStripButton_copy_page_for_secondary_pivot_grid, Me.ToolStripSeparator37, Me.ToolStripButton_clear_active_filter_page2, Me.ToolStripSeparator25, Me.ToolStripLabel22, Me.Button_optimize_SQL, Me.ToolStripSeparator38, Me.ToolStripLabel23, Me.ToolStripSeparator39, Me.ToolStripLabel1})
        Me.ToolStrip_MSExcelPivotGrid.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip_MSExcelPivotGrid.Name = "ToolStrip_MSExcelPivotGrid"
        Me.ToolStrip_MSExcelPivotGrid.Size = New System.Drawing.Size(1160, 1)
        Me.ToolStrip_MSExcelPivotGrid.TabIndex = 0
        Me.ToolStrip_MSExcelPivotGrid.Text = "ToolStrip1"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(156, 29)
        Me.ToolStripButton23.Text = "COPY COLUMNS,ROWS"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(6, 32)
        '
        'ToolStripButton_copy_page_for_secondary_pivot_grid
        '
        Me.ToolStripButton_copy_page_for_secondary_pivot_grid.Image = Global.My.Resources.Resources._26
        Me.ToolStripButton_copy_page_for_secondary_pivot_grid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_copy_page_for_secondary_pivot_grid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_copy_page_for_secondary_pivot_grid.Name = "ToolStripButton_copy_page_for_secondary_pivot_grid"
        Me.ToolStripButton_copy_page_for_secondary_pivot_grid.Size = New System.Drawing.Size(227, 29)
        Me.ToolStripButton_copy_page_for_secondary_pivot_grid.Text = "COPY PAGE (SPECIAL LAYOUT)"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(6, 32)
        '
        'ToolStripButton_clear_active_filter_page2
        '
        Me.ToolStripButton_clear_active_filter_page2.Image = Global.My.Resources.Resources.User_Blue
        Me.ToolStripButton_clear_active_filter_page2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton_clear_active_filter_page2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_clear_active_filter_page2.Name = "ToolStripButton_clear_active_filter_page2"
        Me.ToolStripButton_clear_active_filter_page2.Size = New System.Drawing.Size(140, 29)
        Me.ToolStripButton_clear_active_filter_page2.Text = "CLEAR FILTER PAGE"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 32)
        '
        'ToolStripLabel22
        '
        Me.ToolStripLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel22.ForeColor = System.Drawing.Color.Crimson
        Me.ToolStripLabel22.Image = CType(resources.GetObject("ToolStripLabel22.Image"), System.Drawing.Image)
        Me.ToolStripLabel22.Name = "ToolStripLabel22"
        Me.ToolStripLabel22.Size = New System.Drawing.Size(315, 29)
        Me.ToolStripLabel22.Text = "PİVOT GRİD'S SQL SORGU GÜNCELLERSE,BU BUTON'A BASILIR."
        '
        'Button_optimize_SQL
        '
        Me.Button_optimize_SQL.Image = CType(resources.GetObject("Button_optimize_SQL.Image"), System.Drawing.Image)
        Me.Button_optimize_SQL.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Button_optimize_SQL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Button_optimize_SQL.Name = "Button_optimize_SQL"
        Me.Button_optimize_SQL.Size = New System.Drawing.Size(109, 29)
        Me.Button_optimize_SQL.Text = "SQL OPTIMIZE"
        Me.Button_optimize_SQL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(6, 32)
        '
        'ToolStripLabel23
        '
        Me.ToolStripLabel23.ForeColor = System.Drawing.Color.Crimson
        Me.ToolStripLabel23.Image = CType(resources.GetObject("ToolStripLabel23.Image"), System.Drawing.Image)
        Me.ToolStripLabel23.Name = "ToolStripLabel23"
        Me.ToolStripLabel23.Size = New System.Drawing.Size(349, 29)
        Me.ToolStripLabel23.Text = "KAYNAKLAR DOSYASINDA VERİ GRİSİNDEKİ SORGUNUN GÜNCELLENMESİ KISMI İÇİN BU BUTON K" &
    "ULLANILIR"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(6, 32)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.AutoSize = False
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(0, 4, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(122, 27)
        Me.ToolStripLabel1.Text = "TEXT TO INSERT"
        '
        'PictureBox_SAGIKAYDIR
        '
        Me.PictureBox_SAGIKAYDIR.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox_SAGIKAYDIR.Image = Global.My.Resources.Resources._4
        Me.PictureBox_SAGIKAYDIR.Location = New System.Drawing.Point(994, 7)
        Me.PictureBox_SAGIKAYDIR.Name = "PictureBox_SAGIKAYDIR"
        Me.PictureBox_SAGIKAYDIR.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox_SAGIKAYDIR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_SAGIKAYDIR.TabIndex = 94
        Me.PictureBox_SAGIKAYDIR.TabStop = False
        '
        'PictureBox_SOLAKAYDIR
        '
        Me.PictureBox_SOLAKAYDIR.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox_SOLAKAYDIR.Image = Global.My.Resources.Resources._4
        Me.PictureBox_SOLAKAYDIR.Location = New System.Drawing.Point(954, 7)
        Me.PictureBox_SOLAKAYDIR.Name = "PictureBox_SOLAKAYDIR"
        Me.PictureBox_SOLAKAYDIR.Size = New System.Drawing.Size(30, 27)
        Me.PictureBox_SOLAKAYDIR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_SOLAKAYDIR.TabIndex = 94
        Me.PictureBox_SOLAKAYDIR.TabStop = False
        '
        'TextBox_APPBAR
        '
        Me.TextBox_APPBAR.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBox_APPBAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold)
        Me.TextBox_APPBAR.Location = New System.Drawing.Point(0, 848)
        Me.TextBox_APPBAR.Name = "TextBox_APPBAR"
        Me.TextBox_APPBAR.Size = New System.Drawing.Size(1168, 26)
        Me.TextBox_APPBAR.TabIndex = 123
        '
        'ToolStripContainer_MenuStrip2
        '
        '
        'ToolStripContainer_MenuStrip2.ContentPanel
        '
        Me.ToolStripContainer_MenuStrip2.ContentPanel.Size = New System.Drawing.Size(595, 18)
        Me.ToolStripContainer_MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer_MenuStrip2.Name = "ToolStripContainer_MenuStrip2"
        Me.ToolStripContainer_MenuStrip2.Size = New System.Drawing.Size(595, 43)
        Me.ToolStripContainer_MenuStrip2.TabIndex = 0
        Me.ToolStripContainer_MenuStrip2.Text = "ToolStripContainer1"
        '
        'MenuStrip
        '
        Me.MenuStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeepCloneToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(350, 7)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(98, 24)
        Me.MenuStrip.TabIndex = 0
        '
        'DeepCloneToolStripMenuItem
        '
        Me.DeepCloneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TÜMRAPORLARCLASSFORMATToolStripMenuItem, Me.KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem, Me.ToolStripSeparator51, Me.TABLODATABASEBAĞLANTISINIDEĞİŞTİRToolStripMenuItem, Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem, Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem1, Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem2, Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem3, Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem4})
        Me.DeepCloneToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold)
        Me.DeepCloneToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.DeepCloneToolStripMenuItem.Name = "DeepCloneToolStripMenuItem"
        Me.DeepCloneToolStripMenuItem.Size = New System.Drawing.Size(94, 20)
        Me.DeepCloneToolStripMenuItem.Text = "DeepClone"
        '
        'TÜMRAPORLARCLASSFORMATToolStripMenuItem
        '
        Me.TÜMRAPORLARCLASSFORMATToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TÜMRAPORLARCLASSFORMATToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.TÜMRAPORLARCLASSFORMATToolStripMenuItem.Name = "TÜMRAPORLARCLASSFORMATToolStripMenuItem"
        Me.TÜMRAPORLARCLASSFORMATToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.TÜMRAPORLARCLASSFORMATToolStripMenuItem.Text = "TÜM RAPORLAR CLASS-FORMAT"
        '
        'KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem
        '
        Me.KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem.Name = "KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem"
        Me.KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.KULLANICIRESOURCESDOSYASINISEÇToolStripMenuItem.Text = "KULLANICI RESOURCES DOSYASINI SEÇ"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(327, 6)
        '
        'TABLODATABASEBAĞLANTISINIDEĞİŞTİRToolStripMenuItem
        '
        Me.TABLODATABASEBAĞLANTISINIDEĞİŞTİRToolStripMenuItem.Name = "TABLODATABASEBAĞLANTISINIDEĞİŞTİRToolStripMenuItem"
        Me.TABLODATABASEBAĞLANTISINIDEĞİŞTİRToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.TABLODATABASEBAĞLANTISINIDEĞİŞTİRToolStripMenuItem.Text = "TABLO DATABASE BAĞLANTISINI DEĞİŞTİR"
        '
        'TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem
        '
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem.Name = "TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem"
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem.Size = New System.Drawing.Size(330, 22)
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem.Text = "TABLO DATABASE BAĞLANTISI 'ALFA'"
        '
        'TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem1
        '
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem1.Name = "TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem1"
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem1.Size = New System.Drawing.Size(330, 22)
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem1.Text = "TABLO DATABASE BAĞLANTISI 'BETA'"
        '
        'TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem2
        '
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem2.Name = "TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem2"
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem2.Size = New System.Drawing.Size(330, 22)
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem2.Text = "TABLO DATABASE BAĞLANTISI 'GAMA' "
        '
        'TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem3
        '
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem3.Name = "TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem3"
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem3.Size = New System.Drawing.Size(330, 22)
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem3.Text = "TABLO DATABASE BAĞLANTISI 'DELTA' "
        '
        'TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem4
        '
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem4.Name = "TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem4"
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem4.Size = New System.Drawing.Size(330, 22)
        Me.TABLODATABASEBAĞLANTISIMECCOToolStripMenuItem4.Text = "TABLO DATABASE BAĞLANTISI 'OMEGA & SIGMA'"
        '
        'Panel_HATA_MI_VAR
        '
        Me.Panel_HATA_MI_VAR.Controls.Add(Me.MenuStrip)
        Me.Panel_HATA_MI_VAR.Controls.Add(Me.PictureBox_SAGIKAYDIR)
        Me.Panel_HATA_MI_VAR.Controls.Add(Me.PictureBox_SOLAKAYDIR)
        Me.Panel_HATA_MI_VAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_HATA_MI_VAR.Location = New System.Drawing.Point(0, 0)
        Me.Panel_HATA_MI_VAR.Name = "Panel_HATA_MI_VAR"
        Me.Panel_HATA_MI_VAR.Size = New System.Drawing.Size(1168, 39)
        Me.Panel_HATA_MI_VAR.TabIndex = 129
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(87, 27)
        Me.ToolStripButton24.Text = "DAHA FAZLA"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(98, 27)
        Me.ToolStripButton26.Text = "TÜM SUTUNLAR"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(141, 27)
        Me.ToolStripButton27.Text = "SÜTUN EN EN GENİSLİGİ"
        '
        'RAPOR_BANKA_BAKIYELER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1168, 874)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_HATA_MI_VAR)
        Me.Controls.Add(Me.TextBox_APPBAR)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Blue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "RAPOR_BANKA_BAKIYELER"
        Me.Text = "RAPORLAR"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.DataGrid_Listesi_3_islemleri_2_RATIO_Formu.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip2_Other.ResumeLayout(False)
        Me.ToolStrip2_Other.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ToolStrip3_OLAP.ResumeLayout(False)
        Me.ToolStrip3_OLAP.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ToolStrip_MSExcelPivotGrid.ResumeLayout(False)
        Me.ToolStrip_MSExcelPivotGrid.PerformLayout()
        CType(Me.PictureBox_SAGIKAYDIR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_SOLAKAYDIR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripContainer_MenuStrip2.ResumeLayout(False)
        Me.ToolStripContainer_MenuStrip2.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel_HATA_MI_VAR.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
