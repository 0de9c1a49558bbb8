Namespace TorvoRio
Partial Public Class RAPOR_KARZARAR_ANALIZ

    ''' <summary>
    ''' The view of RAPOR_KARZARAR_ANALIZ: every declared control created, named from its field, placed and
    ''' joined to its handlers.
    ''' </summary>
    Private Sub SplitMenu()
        Me.ClientSize = New Size(1000, 600)
        Me.Balon8_Ay_5 = New BalonBilgi()
        Me.Balon7_Ay_5 = New BalonBilgi()
        Me.Balon6_Ay_5 = New BalonBilgi()
        Me.Balon5_Ay_5 = New BalonBilgi()
        Me.Balon4_Ay_5 = New BalonBilgi()
        Me.Balon3_Ay_5 = New BalonBilgi()
        Me.Balon2_Ay_5 = New BalonBilgi()
        Me.Balon1_Ay_5 = New BalonBilgi()
        Me.Pnl_Ay6 = New Panel()
        Me.Balon10_Ay_6 = New BalonBilgi()
        Me.Balon9_Ay_6 = New BalonBilgi()
        Me.Balon8_Ay_6 = New BalonBilgi()
        Me.Balon7_Ay_6 = New BalonBilgi()
        Me.Balon6_Ay_6 = New BalonBilgi()
        Me.Balon5_Ay_6 = New BalonBilgi()
        Me.Balon4_Ay_6 = New BalonBilgi()
        Me.Balon3_Ay_6 = New BalonBilgi()
        Me.Balon2_Ay_6 = New BalonBilgi()
        Me.Balon1_Ay_6 = New BalonBilgi()
        Me.Pnl_Ay7 = New Panel()
        Me.Balon10_Ay_7 = New BalonBilgi()
        Me.Balon9_Ay_7 = New BalonBilgi()
        Me.Balon8_Ay_7 = New BalonBilgi()
        Me.Balon7_Ay_7 = New BalonBilgi()
        Me.Balon6_Ay_7 = New BalonBilgi()
        Me.Balon5_Ay_7 = New BalonBilgi()
        Me.Balon4_Ay_7 = New BalonBilgi()
        Me.Balon3_Ay_7 = New BalonBilgi()
        Me.Balon2_Ay_7 = New BalonBilgi()
        Me.Balon1_Ay_7 = New BalonBilgi()
        Me.Pnl_Ay8 = New Panel()
        Me.Balon10_Ay_8 = New BalonBilgi()
        Me.Balon9_Ay_8 = New BalonBilgi()
        Me.Balon8_Ay_8 = New BalonBilgi()
        Me.Balon7_Ay_8 = New BalonBilgi()
        Me.Balon6_Ay_8 = New BalonBilgi()
        Me.Balon5_Ay_8 = New BalonBilgi()
        Me.Balon4_Ay_8 = New BalonBilgi()
        Me.Balon3_Ay_8 = New BalonBilgi()
        Me.Balon2_Ay_8 = New BalonBilgi()
        Me.Balon1_Ay_8 = New BalonBilgi()
        Me.Pnl_Ay9 = New Panel()
        Me.Balon10_Ay_9 = New BalonBilgi()
        Me.Balon9_Ay_9 = New BalonBilgi()
        Me.Balon8_Ay_9 = New BalonBilgi()
        Me.Balon7_Ay_9 = New BalonBilgi()
        Me.Balon6_Ay_9 = New BalonBilgi()
        Me.Balon5_Ay_9 = New BalonBilgi()
        Me.Balon4_Ay_9 = New BalonBilgi()
        Me.Balon3_Ay_9 = New BalonBilgi()
        Me.Balon2_Ay_9 = New BalonBilgi()
        Me.Balon1_Ay_9 = New BalonBilgi()
        Me.Pnl_Ay10 = New Panel()
        Me.Balon10_Ay_10 = New BalonBilgi()
        Me.Balon9_Ay_10 = New BalonBilgi()
        Me.Balon8_Ay_10 = New BalonBilgi()
        Me.Balon7_Ay_10 = New BalonBilgi()
        Me.Balon6_Ay_10 = New BalonBilgi()
        Me.Balon5_Ay_10 = New BalonBilgi()
        Me.Balon4_Ay_10 = New BalonBilgi()
        Me.Balon3_Ay_10 = New BalonBilgi()
        Me.Balon2_Ay_10 = New BalonBilgi()
        Me.Balon1_Ay_10 = New BalonBilgi()
        Me.Pnl_Ay11 = New Panel()
        Me.Balon10_Ay_11 = New BalonBilgi()
        Me.Balon9_Ay_11 = New BalonBilgi()
        Me.Balon8_Ay_11 = New BalonBilgi()
        Me.Balon7_Ay_11 = New BalonBilgi()
        Me.Balon6_Ay_11 = New BalonBilgi()
        Me.Balon5_Ay_11 = New BalonBilgi()
        Me.Balon4_Ay_11 = New BalonBilgi()
        Me.Balon3_Ay_11 = New BalonBilgi()
        Me.Balon2_Ay_11 = New BalonBilgi()
        Me.Balon1_Ay_11 = New BalonBilgi()
        Me.Pnl_Ay12 = New Panel()
        Me.Balon10_Ay_12 = New BalonBilgi()
        Me.Balon9_Ay_12 = New BalonBilgi()
        Me.Balon8_Ay_12 = New BalonBilgi()
        Me.Balon7_Ay_12 = New BalonBilgi()
        Me.Balon6_Ay_12 = New BalonBilgi()
        Me.Balon5_Ay_12 = New BalonBilgi()
        Me.Balon4_Ay_12 = New BalonBilgi()
        Me.Balon3_Ay_12 = New BalonBilgi()
        Me.Balon2_Ay_12 = New BalonBilgi()
        Me.DataGridView1 = New DataGridView()
        Me.DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New DataGridViewTextBoxColumn()
        Me.Chart1 = New DataVisualization.Charting.Chart()
        Me.ListBox1 = New ListBox()
        Me.Panel1 = New Panel()
        Me.CheckBox9 = New CheckBox()
        Me.CheckBox10 = New CheckBox()
        Me.CheckBox6 = New CheckBox()
        Me.CheckBox7 = New CheckBox()
        Me.CheckBox8 = New CheckBox()
        Me.CheckBox3 = New CheckBox()
        Me.CheckBox4 = New CheckBox()
        Me.CheckBox5 = New CheckBox()
        Me.CheckBox2 = New CheckBox()
        Me.CheckBox1 = New CheckBox()
        Me.CheckBox_KrediKarti = New CheckBox()
        Me.Panel2 = New Panel()
        Me.Label1 = New Label()
        Me.TabControl2 = New TabControl()
        Me.TabPage_Ay_1 = New TabPage()
        Me.TabPage_Ay_2 = New TabPage()
        Me.TabPage_Ay_3 = New TabPage()
        Me.TabPage_Ay_4 = New TabPage()
        Me.TabPage_Ay_5 = New TabPage()
        Me.TabPage8 = New TabPage()
        Me.TabPage9 = New TabPage()
        Me.TabPage10 = New TabPage()
        Me.TabPage11 = New TabPage()
        Me.TabPage12 = New TabPage()
        Me.TabPage13 = New TabPage()
        Me.TabPage14 = New TabPage()
        Me.VSeperator1 = New ElleFen.ContextManager()
        Me.DGV_AY_2 = New DataGridView()
        Me.DGV_AY_3 = New DataGridView()
        Me.DGV_AY_4 = New DataGridView()
        Me.DGV_AY_5 = New DataGridView()
        Me.DGV_AY_6 = New DataGridView()
        Me.DGV_AY_7 = New DataGridView()
        Me.DGV_AY_8 = New DataGridView()
        Me.DGV_AY_9 = New DataGridView()
        Me.DGV_AY_10 = New DataGridView()
        Me.DGV_AY_11 = New DataGridView()
        Me.DGV_AY_12 = New DataGridView()
        Me.Pnl_Ay2 = New Panel()
        Me.Balon10_Ay_2 = New BalonBilgi()
        Me.Balon9_Ay_2 = New BalonBilgi()
        Me.Balon8_Ay_2 = New BalonBilgi()
        Me.Balon7_Ay_2 = New BalonBilgi()
        Me.Balon6_Ay_2 = New BalonBilgi()
        Me.Balon5_Ay_2 = New BalonBilgi()
        Me.Balon4_Ay_2 = New BalonBilgi()
        Me.Balon3_Ay_2 = New BalonBilgi()
        Me.Balon2_Ay_2 = New BalonBilgi()
        Me.Balon1_Ay_2 = New BalonBilgi()
        Me.Pnl_Ay4 = New Panel()
        Me.Balon10_Ay_4 = New BalonBilgi()
        Me.Balon9_Ay_4 = New BalonBilgi()
        Me.Balon8_Ay_4 = New BalonBilgi()
        Me.Balon7_Ay_4 = New BalonBilgi()
        Me.Balon6_Ay_4 = New BalonBilgi()
        Me.Balon5_Ay_4 = New BalonBilgi()
        Me.Balon4_Ay_4 = New BalonBilgi()
        Me.Balon3_Ay_4 = New BalonBilgi()
        Me.Balon2_Ay_4 = New BalonBilgi()
        Me.Balon1_Ay_4 = New BalonBilgi()
        Me.Pnl_Ay5 = New Panel()
        Me.Balon10_Ay_5 = New BalonBilgi()
        Me.Balon9_Ay_5 = New BalonBilgi()
        Me.Balon1_Ay_12 = New BalonBilgi()
        Me.Pnl_Ay1 = New Panel()
        Me.Balon10_Ay_1 = New BalonBilgi()
        Me.Balon9_Ay_1 = New BalonBilgi()
        Me.Balon8_Ay_1 = New BalonBilgi()
        Me.Balon7_Ay_1 = New BalonBilgi()
        Me.Balon6_Ay_1 = New BalonBilgi()
        Me.Balon5_Ay_1 = New BalonBilgi()
        Me.Balon4_Ay_1 = New BalonBilgi()
        Me.Balon3_Ay_1 = New BalonBilgi()
        Me.Balon2_Ay_1 = New BalonBilgi()
        Me.Balon1_Ay_1 = New BalonBilgi()
        Me.DGV_AY_1 = New DataGridView()
        Me.Pnl_Ay3 = New Panel()
        Me.Balon10_Ay_3 = New BalonBilgi()
        Me.Balon9_Ay_3 = New BalonBilgi()
        Me.Balon8_Ay_3 = New BalonBilgi()
        Me.Balon7_Ay_3 = New BalonBilgi()
        Me.Balon6_Ay_3 = New BalonBilgi()
        Me.Balon5_Ay_3 = New BalonBilgi()
        Me.Balon4_Ay_3 = New BalonBilgi()
        Me.Balon3_Ay_3 = New BalonBilgi()
        Me.Balon2_Ay_3 = New BalonBilgi()
        Me.Balon1_Ay_3 = New BalonBilgi()
        Me.DataGridView1.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.TabControl2.TabPages.AddRange(New TabPage() {Me.TabPage_Ay_1, Me.TabPage_Ay_2, Me.TabPage_Ay_3, Me.TabPage_Ay_4, Me.TabPage_Ay_5, Me.TabPage8, Me.TabPage9, Me.TabPage10, Me.TabPage11, Me.TabPage12, Me.TabPage13, Me.TabPage14})
        Me.Balon8_Ay_5.Name = "Balon8_Ay_5"
        Me.Balon7_Ay_5.Name = "Balon7_Ay_5"
        Me.Balon6_Ay_5.Name = "Balon6_Ay_5"
        Me.Balon5_Ay_5.Name = "Balon5_Ay_5"
        Me.Balon4_Ay_5.Name = "Balon4_Ay_5"
        Me.Balon3_Ay_5.Name = "Balon3_Ay_5"
        Me.Balon2_Ay_5.Name = "Balon2_Ay_5"
        Me.Balon1_Ay_5.Name = "Balon1_Ay_5"
        Me.Pnl_Ay6.Name = "Pnl_Ay6"
        Me.Balon10_Ay_6.Name = "Balon10_Ay_6"
        Me.Balon9_Ay_6.Name = "Balon9_Ay_6"
        Me.Balon8_Ay_6.Name = "Balon8_Ay_6"
        Me.Balon7_Ay_6.Name = "Balon7_Ay_6"
        Me.Balon6_Ay_6.Name = "Balon6_Ay_6"
        Me.Balon5_Ay_6.Name = "Balon5_Ay_6"
        Me.Balon4_Ay_6.Name = "Balon4_Ay_6"
        Me.Balon3_Ay_6.Name = "Balon3_Ay_6"
        Me.Balon2_Ay_6.Name = "Balon2_Ay_6"
        Me.Balon1_Ay_6.Name = "Balon1_Ay_6"
        Me.Pnl_Ay7.Name = "Pnl_Ay7"
        Me.Balon10_Ay_7.Name = "Balon10_Ay_7"
        Me.Balon9_Ay_7.Name = "Balon9_Ay_7"
        Me.Balon8_Ay_7.Name = "Balon8_Ay_7"
        Me.Balon7_Ay_7.Name = "Balon7_Ay_7"
        Me.Balon6_Ay_7.Name = "Balon6_Ay_7"
        Me.Balon5_Ay_7.Name = "Balon5_Ay_7"
        Me.Balon4_Ay_7.Name = "Balon4_Ay_7"
        Me.Balon3_Ay_7.Name = "Balon3_Ay_7"
        Me.Balon2_Ay_7.Name = "Balon2_Ay_7"
        Me.Balon1_Ay_7.Name = "Balon1_Ay_7"
        Me.Pnl_Ay8.Name = "Pnl_Ay8"
        Me.Balon10_Ay_8.Name = "Balon10_Ay_8"
        Me.Balon9_Ay_8.Name = "Balon9_Ay_8"
        Me.Balon8_Ay_8.Name = "Balon8_Ay_8"
        Me.Balon7_Ay_8.Name = "Balon7_Ay_8"
        Me.Balon6_Ay_8.Name = "Balon6_Ay_8"
        Me.Balon5_Ay_8.Name = "Balon5_Ay_8"
        Me.Balon4_Ay_8.Name = "Balon4_Ay_8"
        Me.Balon3_Ay_8.Name = "Balon3_Ay_8"
        Me.Balon2_Ay_8.Name = "Balon2_Ay_8"
        Me.Balon1_Ay_8.Name = "Balon1_Ay_8"
        Me.Pnl_Ay9.Name = "Pnl_Ay9"
        Me.Balon10_Ay_9.Name = "Balon10_Ay_9"
        Me.Balon9_Ay_9.Name = "Balon9_Ay_9"
        Me.Balon8_Ay_9.Name = "Balon8_Ay_9"
        Me.Balon7_Ay_9.Name = "Balon7_Ay_9"
        Me.Balon6_Ay_9.Name = "Balon6_Ay_9"
        Me.Balon5_Ay_9.Name = "Balon5_Ay_9"
        Me.Balon4_Ay_9.Name = "Balon4_Ay_9"
        Me.Balon3_Ay_9.Name = "Balon3_Ay_9"
        Me.Balon2_Ay_9.Name = "Balon2_Ay_9"
        Me.Balon1_Ay_9.Name = "Balon1_Ay_9"
        Me.Pnl_Ay10.Name = "Pnl_Ay10"
        Me.Balon10_Ay_10.Name = "Balon10_Ay_10"
        Me.Balon9_Ay_10.Name = "Balon9_Ay_10"
        Me.Balon8_Ay_10.Name = "Balon8_Ay_10"
        Me.Balon7_Ay_10.Name = "Balon7_Ay_10"
        Me.Balon6_Ay_10.Name = "Balon6_Ay_10"
        Me.Balon5_Ay_10.Name = "Balon5_Ay_10"
        Me.Balon4_Ay_10.Name = "Balon4_Ay_10"
        Me.Balon3_Ay_10.Name = "Balon3_Ay_10"
        Me.Balon2_Ay_10.Name = "Balon2_Ay_10"
        Me.Balon1_Ay_10.Name = "Balon1_Ay_10"
        Me.Pnl_Ay11.Name = "Pnl_Ay11"
        Me.Balon10_Ay_11.Name = "Balon10_Ay_11"
        Me.Balon9_Ay_11.Name = "Balon9_Ay_11"
        Me.Balon8_Ay_11.Name = "Balon8_Ay_11"
        Me.Balon7_Ay_11.Name = "Balon7_Ay_11"
        Me.Balon6_Ay_11.Name = "Balon6_Ay_11"
        Me.Balon5_Ay_11.Name = "Balon5_Ay_11"
        Me.Balon4_Ay_11.Name = "Balon4_Ay_11"
        Me.Balon3_Ay_11.Name = "Balon3_Ay_11"
        Me.Balon2_Ay_11.Name = "Balon2_Ay_11"
        Me.Balon1_Ay_11.Name = "Balon1_Ay_11"
        Me.Pnl_Ay12.Name = "Pnl_Ay12"
        Me.Balon10_Ay_12.Name = "Balon10_Ay_12"
        Me.Balon9_Ay_12.Name = "Balon9_Ay_12"
        Me.Balon8_Ay_12.Name = "Balon8_Ay_12"
        Me.Balon7_Ay_12.Name = "Balon7_Ay_12"
        Me.Balon6_Ay_12.Name = "Balon6_Ay_12"
        Me.Balon5_Ay_12.Name = "Balon5_Ay_12"
        Me.Balon4_Ay_12.Name = "Balon4_Ay_12"
        Me.Balon3_Ay_12.Name = "Balon3_Ay_12"
        Me.Balon2_Ay_12.Name = "Balon2_Ay_12"
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Data Grid View Text Box Column1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Data Grid View Text Box Column2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data Grid View Text Box Column3"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data Grid View Text Box Column4"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Data Grid View Text Box Column5"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Data Grid View Text Box Column6"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Data Grid View Text Box Column7"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Data Grid View Text Box Column8"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Data Grid View Text Box Column9"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Data Grid View Text Box Column10"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Data Grid View Text Box Column11"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Data Grid View Text Box Column12"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Data Grid View Text Box Column13"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Data Grid View Text Box Column14"
        Me.Chart1.Name = "Chart1"
        Me.ListBox1.Name = "ListBox1"
        Me.Panel1.Name = "Panel1"
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Text = "Check Box9"
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Text = "Check Box10"
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Text = "Check Box6"
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Text = "Check Box7"
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Text = "Check Box8"
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "Check Box3"
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Text = "Check Box4"
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Text = "Check Box5"
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "Check Box2"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Check Box1"
        Me.CheckBox_KrediKarti.Name = "CheckBox_KrediKarti"
        Me.CheckBox_KrediKarti.Text = "Kredi Karti"
        Me.Panel2.Name = "Panel2"
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabPage_Ay_1.Name = "TabPage_Ay_1"
        Me.TabPage_Ay_1.Text = "Ay 1"
        Me.TabPage_Ay_2.Name = "TabPage_Ay_2"
        Me.TabPage_Ay_2.Text = "Ay 2"
        Me.TabPage_Ay_3.Name = "TabPage_Ay_3"
        Me.TabPage_Ay_3.Text = "Ay 3"
        Me.TabPage_Ay_4.Name = "TabPage_Ay_4"
        Me.TabPage_Ay_4.Text = "Ay 4"
        Me.TabPage_Ay_5.Name = "TabPage_Ay_5"
        Me.TabPage_Ay_5.Text = "Ay 5"
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "Tab Page8"
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "Tab Page9"
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Text = "Tab Page10"
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Text = "Tab Page11"
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Text = "Tab Page12"
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Text = "Tab Page13"
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Text = "Tab Page14"
        Me.VSeperator1.Name = "VSeperator1"
        Me.DGV_AY_2.Name = "DGV_AY_2"
        Me.DGV_AY_2.AllowUserToAddRows = False
        Me.DGV_AY_3.Name = "DGV_AY_3"
        Me.DGV_AY_3.AllowUserToAddRows = False
        Me.DGV_AY_4.Name = "DGV_AY_4"
        Me.DGV_AY_4.AllowUserToAddRows = False
        Me.DGV_AY_5.Name = "DGV_AY_5"
        Me.DGV_AY_5.AllowUserToAddRows = False
        Me.DGV_AY_6.Name = "DGV_AY_6"
        Me.DGV_AY_6.AllowUserToAddRows = False
        Me.DGV_AY_7.Name = "DGV_AY_7"
        Me.DGV_AY_7.AllowUserToAddRows = False
        Me.DGV_AY_8.Name = "DGV_AY_8"
        Me.DGV_AY_8.AllowUserToAddRows = False
        Me.DGV_AY_9.Name = "DGV_AY_9"
        Me.DGV_AY_9.AllowUserToAddRows = False
        Me.DGV_AY_10.Name = "DGV_AY_10"
        Me.DGV_AY_10.AllowUserToAddRows = False
        Me.DGV_AY_11.Name = "DGV_AY_11"
        Me.DGV_AY_11.AllowUserToAddRows = False
        Me.DGV_AY_12.Name = "DGV_AY_12"
        Me.DGV_AY_12.AllowUserToAddRows = False
        Me.Pnl_Ay2.Name = "Pnl_Ay2"
        Me.Balon10_Ay_2.Name = "Balon10_Ay_2"
        Me.Balon9_Ay_2.Name = "Balon9_Ay_2"
        Me.Balon8_Ay_2.Name = "Balon8_Ay_2"
        Me.Balon7_Ay_2.Name = "Balon7_Ay_2"
        Me.Balon6_Ay_2.Name = "Balon6_Ay_2"
        Me.Balon5_Ay_2.Name = "Balon5_Ay_2"
        Me.Balon4_Ay_2.Name = "Balon4_Ay_2"
        Me.Balon3_Ay_2.Name = "Balon3_Ay_2"
        Me.Balon2_Ay_2.Name = "Balon2_Ay_2"
        Me.Balon1_Ay_2.Name = "Balon1_Ay_2"
        Me.Pnl_Ay4.Name = "Pnl_Ay4"
        Me.Balon10_Ay_4.Name = "Balon10_Ay_4"
        Me.Balon9_Ay_4.Name = "Balon9_Ay_4"
        Me.Balon8_Ay_4.Name = "Balon8_Ay_4"
        Me.Balon7_Ay_4.Name = "Balon7_Ay_4"
        Me.Balon6_Ay_4.Name = "Balon6_Ay_4"
        Me.Balon5_Ay_4.Name = "Balon5_Ay_4"
        Me.Balon4_Ay_4.Name = "Balon4_Ay_4"
        Me.Balon3_Ay_4.Name = "Balon3_Ay_4"
        Me.Balon2_Ay_4.Name = "Balon2_Ay_4"
        Me.Balon1_Ay_4.Name = "Balon1_Ay_4"
        Me.Pnl_Ay5.Name = "Pnl_Ay5"
        Me.Balon10_Ay_5.Name = "Balon10_Ay_5"
        Me.Balon9_Ay_5.Name = "Balon9_Ay_5"
        Me.Balon1_Ay_12.Name = "Balon1_Ay_12"
        Me.Pnl_Ay1.Name = "Pnl_Ay1"
        Me.Balon10_Ay_1.Name = "Balon10_Ay_1"
        Me.Balon9_Ay_1.Name = "Balon9_Ay_1"
        Me.Balon8_Ay_1.Name = "Balon8_Ay_1"
        Me.Balon7_Ay_1.Name = "Balon7_Ay_1"
        Me.Balon6_Ay_1.Name = "Balon6_Ay_1"
        Me.Balon5_Ay_1.Name = "Balon5_Ay_1"
        Me.Balon4_Ay_1.Name = "Balon4_Ay_1"
        Me.Balon3_Ay_1.Name = "Balon3_Ay_1"
        Me.Balon2_Ay_1.Name = "Balon2_Ay_1"
        Me.Balon1_Ay_1.Name = "Balon1_Ay_1"
        Me.DGV_AY_1.Name = "DGV_AY_1"
        Me.DGV_AY_1.AllowUserToAddRows = False
        Me.Pnl_Ay3.Name = "Pnl_Ay3"
        Me.Balon10_Ay_3.Name = "Balon10_Ay_3"
        Me.Balon9_Ay_3.Name = "Balon9_Ay_3"
        Me.Balon8_Ay_3.Name = "Balon8_Ay_3"
        Me.Balon7_Ay_3.Name = "Balon7_Ay_3"
        Me.Balon6_Ay_3.Name = "Balon6_Ay_3"
        Me.Balon5_Ay_3.Name = "Balon5_Ay_3"
        Me.Balon4_Ay_3.Name = "Balon4_Ay_3"
        Me.Balon3_Ay_3.Name = "Balon3_Ay_3"
        Me.Balon2_Ay_3.Name = "Balon2_Ay_3"
        Me.Balon1_Ay_3.Name = "Balon1_Ay_3"
        Me.Chart1.Size = New Size(1000, 200)
        Me.Chart1.Dock = DockStyle.Bottom
        Me.Panel1.Size = New Size(220, 300)
        Me.Panel1.Dock = DockStyle.Left
        Me.Panel2.Size = New Size(1000, 40)
        Me.Panel2.Dock = DockStyle.Top
        Me.TabControl2.Dock = DockStyle.Fill
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Label1.Location = New Point(8, 8)
        Me.Label1.Size = New Size(110, 20)
        Me.VSeperator1.Location = New Point(124, 8)
        Me.VSeperator1.Size = New Size(6, 28)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.VSeperator1)
        Me.ListBox1.Location = New Point(8, 8)
        Me.ListBox1.Size = New Size(160, 22)
        Me.CheckBox9.Location = New Point(8, 36)
        Me.CheckBox9.Size = New Size(150, 22)
        Me.CheckBox10.Location = New Point(8, 64)
        Me.CheckBox10.Size = New Size(150, 22)
        Me.CheckBox6.Location = New Point(8, 92)
        Me.CheckBox6.Size = New Size(150, 22)
        Me.CheckBox7.Location = New Point(8, 120)
        Me.CheckBox7.Size = New Size(150, 22)
        Me.CheckBox8.Location = New Point(8, 148)
        Me.CheckBox8.Size = New Size(150, 22)
        Me.CheckBox3.Location = New Point(8, 176)
        Me.CheckBox3.Size = New Size(150, 22)
        Me.CheckBox4.Location = New Point(8, 204)
        Me.CheckBox4.Size = New Size(150, 22)
        Me.CheckBox5.Location = New Point(8, 232)
        Me.CheckBox5.Size = New Size(150, 22)
        Me.CheckBox2.Location = New Point(8, 260)
        Me.CheckBox2.Size = New Size(150, 22)
        Me.CheckBox1.Location = New Point(8, 288)
        Me.CheckBox1.Size = New Size(150, 22)
        Me.CheckBox_KrediKarti.Location = New Point(8, 316)
        Me.CheckBox_KrediKarti.Size = New Size(150, 22)
        Me.DataGridView1.Dock = DockStyle.Fill
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.CheckBox9)
        Me.Panel1.Controls.Add(Me.CheckBox10)
        Me.Panel1.Controls.Add(Me.CheckBox6)
        Me.Panel1.Controls.Add(Me.CheckBox7)
        Me.Panel1.Controls.Add(Me.CheckBox8)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Controls.Add(Me.CheckBox4)
        Me.Panel1.Controls.Add(Me.CheckBox5)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.CheckBox_KrediKarti)
        Me.Balon10_Ay_1.Location = New Point(8, 8)
        Me.Balon10_Ay_1.Size = New Size(180, 70)
        Me.Balon9_Ay_1.Location = New Point(194, 8)
        Me.Balon9_Ay_1.Size = New Size(180, 70)
        Me.Balon8_Ay_1.Location = New Point(380, 8)
        Me.Balon8_Ay_1.Size = New Size(180, 70)
        Me.Balon7_Ay_1.Location = New Point(566, 8)
        Me.Balon7_Ay_1.Size = New Size(180, 70)
        Me.Balon6_Ay_1.Location = New Point(752, 8)
        Me.Balon6_Ay_1.Size = New Size(180, 70)
        Me.Balon5_Ay_1.Location = New Point(8, 84)
        Me.Balon5_Ay_1.Size = New Size(180, 70)
        Me.Balon4_Ay_1.Location = New Point(194, 84)
        Me.Balon4_Ay_1.Size = New Size(180, 70)
        Me.Balon3_Ay_1.Location = New Point(380, 84)
        Me.Balon3_Ay_1.Size = New Size(180, 70)
        Me.Balon2_Ay_1.Location = New Point(566, 84)
        Me.Balon2_Ay_1.Size = New Size(180, 70)
        Me.Balon1_Ay_1.Location = New Point(752, 84)
        Me.Balon1_Ay_1.Size = New Size(180, 70)
        Me.DGV_AY_1.Size = New Size(760, 120)
        Me.DGV_AY_1.Dock = DockStyle.Bottom
        Me.Pnl_Ay1.Controls.Add(Me.Balon10_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon9_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon8_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon7_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon6_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon5_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon4_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon3_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon2_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.Balon1_Ay_1)
        Me.Pnl_Ay1.Controls.Add(Me.DGV_AY_1)
        Me.Balon10_Ay_2.Location = New Point(8, 8)
        Me.Balon10_Ay_2.Size = New Size(180, 70)
        Me.Balon9_Ay_2.Location = New Point(194, 8)
        Me.Balon9_Ay_2.Size = New Size(180, 70)
        Me.Balon8_Ay_2.Location = New Point(380, 8)
        Me.Balon8_Ay_2.Size = New Size(180, 70)
        Me.Balon7_Ay_2.Location = New Point(566, 8)
        Me.Balon7_Ay_2.Size = New Size(180, 70)
        Me.Balon6_Ay_2.Location = New Point(752, 8)
        Me.Balon6_Ay_2.Size = New Size(180, 70)
        Me.Balon5_Ay_2.Location = New Point(8, 84)
        Me.Balon5_Ay_2.Size = New Size(180, 70)
        Me.Balon4_Ay_2.Location = New Point(194, 84)
        Me.Balon4_Ay_2.Size = New Size(180, 70)
        Me.Balon3_Ay_2.Location = New Point(380, 84)
        Me.Balon3_Ay_2.Size = New Size(180, 70)
        Me.Balon2_Ay_2.Location = New Point(566, 84)
        Me.Balon2_Ay_2.Size = New Size(180, 70)
        Me.Balon1_Ay_2.Location = New Point(752, 84)
        Me.Balon1_Ay_2.Size = New Size(180, 70)
        Me.DGV_AY_2.Size = New Size(760, 120)
        Me.DGV_AY_2.Dock = DockStyle.Bottom
        Me.Pnl_Ay2.Controls.Add(Me.Balon10_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon9_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon8_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon7_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon6_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon5_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon4_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon3_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon2_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.Balon1_Ay_2)
        Me.Pnl_Ay2.Controls.Add(Me.DGV_AY_2)
        Me.Balon10_Ay_3.Location = New Point(8, 8)
        Me.Balon10_Ay_3.Size = New Size(180, 70)
        Me.Balon9_Ay_3.Location = New Point(194, 8)
        Me.Balon9_Ay_3.Size = New Size(180, 70)
        Me.Balon8_Ay_3.Location = New Point(380, 8)
        Me.Balon8_Ay_3.Size = New Size(180, 70)
        Me.Balon7_Ay_3.Location = New Point(566, 8)
        Me.Balon7_Ay_3.Size = New Size(180, 70)
        Me.Balon6_Ay_3.Location = New Point(752, 8)
        Me.Balon6_Ay_3.Size = New Size(180, 70)
        Me.Balon5_Ay_3.Location = New Point(8, 84)
        Me.Balon5_Ay_3.Size = New Size(180, 70)
        Me.Balon4_Ay_3.Location = New Point(194, 84)
        Me.Balon4_Ay_3.Size = New Size(180, 70)
        Me.Balon3_Ay_3.Location = New Point(380, 84)
        Me.Balon3_Ay_3.Size = New Size(180, 70)
        Me.Balon2_Ay_3.Location = New Point(566, 84)
        Me.Balon2_Ay_3.Size = New Size(180, 70)
        Me.Balon1_Ay_3.Location = New Point(752, 84)
        Me.Balon1_Ay_3.Size = New Size(180, 70)
        Me.DGV_AY_3.Size = New Size(760, 120)
        Me.DGV_AY_3.Dock = DockStyle.Bottom
        Me.Pnl_Ay3.Controls.Add(Me.Balon10_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon9_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon8_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon7_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon6_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon5_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon4_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon3_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon2_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.Balon1_Ay_3)
        Me.Pnl_Ay3.Controls.Add(Me.DGV_AY_3)
        Me.Balon10_Ay_4.Location = New Point(8, 8)
        Me.Balon10_Ay_4.Size = New Size(180, 70)
        Me.Balon9_Ay_4.Location = New Point(194, 8)
        Me.Balon9_Ay_4.Size = New Size(180, 70)
        Me.Balon8_Ay_4.Location = New Point(380, 8)
        Me.Balon8_Ay_4.Size = New Size(180, 70)
        Me.Balon7_Ay_4.Location = New Point(566, 8)
        Me.Balon7_Ay_4.Size = New Size(180, 70)
        Me.Balon6_Ay_4.Location = New Point(752, 8)
        Me.Balon6_Ay_4.Size = New Size(180, 70)
        Me.Balon5_Ay_4.Location = New Point(8, 84)
        Me.Balon5_Ay_4.Size = New Size(180, 70)
        Me.Balon4_Ay_4.Location = New Point(194, 84)
        Me.Balon4_Ay_4.Size = New Size(180, 70)
        Me.Balon3_Ay_4.Location = New Point(380, 84)
        Me.Balon3_Ay_4.Size = New Size(180, 70)
        Me.Balon2_Ay_4.Location = New Point(566, 84)
        Me.Balon2_Ay_4.Size = New Size(180, 70)
        Me.Balon1_Ay_4.Location = New Point(752, 84)
        Me.Balon1_Ay_4.Size = New Size(180, 70)
        Me.DGV_AY_4.Size = New Size(760, 120)
        Me.DGV_AY_4.Dock = DockStyle.Bottom
        Me.Pnl_Ay4.Controls.Add(Me.Balon10_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon9_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon8_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon7_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon6_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon5_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon4_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon3_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon2_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.Balon1_Ay_4)
        Me.Pnl_Ay4.Controls.Add(Me.DGV_AY_4)
        Me.Balon8_Ay_5.Location = New Point(8, 8)
        Me.Balon8_Ay_5.Size = New Size(180, 70)
        Me.Balon7_Ay_5.Location = New Point(194, 8)
        Me.Balon7_Ay_5.Size = New Size(180, 70)
        Me.Balon6_Ay_5.Location = New Point(380, 8)
        Me.Balon6_Ay_5.Size = New Size(180, 70)
        Me.Balon5_Ay_5.Location = New Point(566, 8)
        Me.Balon5_Ay_5.Size = New Size(180, 70)
        Me.Balon4_Ay_5.Location = New Point(752, 8)
        Me.Balon4_Ay_5.Size = New Size(180, 70)
        Me.Balon3_Ay_5.Location = New Point(8, 84)
        Me.Balon3_Ay_5.Size = New Size(180, 70)
        Me.Balon2_Ay_5.Location = New Point(194, 84)
        Me.Balon2_Ay_5.Size = New Size(180, 70)
        Me.Balon1_Ay_5.Location = New Point(380, 84)
        Me.Balon1_Ay_5.Size = New Size(180, 70)
        Me.Balon10_Ay_5.Location = New Point(566, 84)
        Me.Balon10_Ay_5.Size = New Size(180, 70)
        Me.Balon9_Ay_5.Location = New Point(752, 84)
        Me.Balon9_Ay_5.Size = New Size(180, 70)
        Me.DGV_AY_5.Size = New Size(760, 120)
        Me.DGV_AY_5.Dock = DockStyle.Bottom
        Me.Pnl_Ay5.Controls.Add(Me.Balon8_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon7_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon6_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon5_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon4_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon3_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon2_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon1_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon10_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.Balon9_Ay_5)
        Me.Pnl_Ay5.Controls.Add(Me.DGV_AY_5)
        Me.Balon10_Ay_6.Location = New Point(8, 8)
        Me.Balon10_Ay_6.Size = New Size(180, 70)
        Me.Balon9_Ay_6.Location = New Point(194, 8)
        Me.Balon9_Ay_6.Size = New Size(180, 70)
        Me.Balon8_Ay_6.Location = New Point(380, 8)
        Me.Balon8_Ay_6.Size = New Size(180, 70)
        Me.Balon7_Ay_6.Location = New Point(566, 8)
        Me.Balon7_Ay_6.Size = New Size(180, 70)
        Me.Balon6_Ay_6.Location = New Point(752, 8)
        Me.Balon6_Ay_6.Size = New Size(180, 70)
        Me.Balon5_Ay_6.Location = New Point(8, 84)
        Me.Balon5_Ay_6.Size = New Size(180, 70)
        Me.Balon4_Ay_6.Location = New Point(194, 84)
        Me.Balon4_Ay_6.Size = New Size(180, 70)
        Me.Balon3_Ay_6.Location = New Point(380, 84)
        Me.Balon3_Ay_6.Size = New Size(180, 70)
        Me.Balon2_Ay_6.Location = New Point(566, 84)
        Me.Balon2_Ay_6.Size = New Size(180, 70)
        Me.Balon1_Ay_6.Location = New Point(752, 84)
        Me.Balon1_Ay_6.Size = New Size(180, 70)
        Me.DGV_AY_6.Size = New Size(760, 120)
        Me.DGV_AY_6.Dock = DockStyle.Bottom
        Me.Pnl_Ay6.Controls.Add(Me.Balon10_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon9_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon8_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon7_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon6_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon5_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon4_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon3_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon2_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.Balon1_Ay_6)
        Me.Pnl_Ay6.Controls.Add(Me.DGV_AY_6)
        Me.Balon10_Ay_7.Location = New Point(8, 8)
        Me.Balon10_Ay_7.Size = New Size(180, 70)
        Me.Balon9_Ay_7.Location = New Point(194, 8)
        Me.Balon9_Ay_7.Size = New Size(180, 70)
        Me.Balon8_Ay_7.Location = New Point(380, 8)
        Me.Balon8_Ay_7.Size = New Size(180, 70)
        Me.Balon7_Ay_7.Location = New Point(566, 8)
        Me.Balon7_Ay_7.Size = New Size(180, 70)
        Me.Balon6_Ay_7.Location = New Point(752, 8)
        Me.Balon6_Ay_7.Size = New Size(180, 70)
        Me.Balon5_Ay_7.Location = New Point(8, 84)
        Me.Balon5_Ay_7.Size = New Size(180, 70)
        Me.Balon4_Ay_7.Location = New Point(194, 84)
        Me.Balon4_Ay_7.Size = New Size(180, 70)
        Me.Balon3_Ay_7.Location = New Point(380, 84)
        Me.Balon3_Ay_7.Size = New Size(180, 70)
        Me.Balon2_Ay_7.Location = New Point(566, 84)
        Me.Balon2_Ay_7.Size = New Size(180, 70)
        Me.Balon1_Ay_7.Location = New Point(752, 84)
        Me.Balon1_Ay_7.Size = New Size(180, 70)
        Me.DGV_AY_7.Size = New Size(760, 120)
        Me.DGV_AY_7.Dock = DockStyle.Bottom
        Me.Pnl_Ay7.Controls.Add(Me.Balon10_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon9_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon8_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon7_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon6_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon5_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon4_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon3_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon2_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.Balon1_Ay_7)
        Me.Pnl_Ay7.Controls.Add(Me.DGV_AY_7)
        Me.Balon10_Ay_8.Location = New Point(8, 8)
        Me.Balon10_Ay_8.Size = New Size(180, 70)
        Me.Balon9_Ay_8.Location = New Point(194, 8)
        Me.Balon9_Ay_8.Size = New Size(180, 70)
        Me.Balon8_Ay_8.Location = New Point(380, 8)
        Me.Balon8_Ay_8.Size = New Size(180, 70)
        Me.Balon7_Ay_8.Location = New Point(566, 8)
        Me.Balon7_Ay_8.Size = New Size(180, 70)
        Me.Balon6_Ay_8.Location = New Point(752, 8)
        Me.Balon6_Ay_8.Size = New Size(180, 70)
        Me.Balon5_Ay_8.Location = New Point(8, 84)
        Me.Balon5_Ay_8.Size = New Size(180, 70)
        Me.Balon4_Ay_8.Location = New Point(194, 84)
        Me.Balon4_Ay_8.Size = New Size(180, 70)
        Me.Balon3_Ay_8.Location = New Point(380, 84)
        Me.Balon3_Ay_8.Size = New Size(180, 70)
        Me.Balon2_Ay_8.Location = New Point(566, 84)
        Me.Balon2_Ay_8.Size = New Size(180, 70)
        Me.Balon1_Ay_8.Location = New Point(752, 84)
        Me.Balon1_Ay_8.Size = New Size(180, 70)
        Me.DGV_AY_8.Size = New Size(760, 120)
        Me.DGV_AY_8.Dock = DockStyle.Bottom
        Me.Pnl_Ay8.Controls.Add(Me.Balon10_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon9_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon8_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon7_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon6_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon5_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon4_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon3_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon2_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.Balon1_Ay_8)
        Me.Pnl_Ay8.Controls.Add(Me.DGV_AY_8)
        Me.Balon10_Ay_9.Location = New Point(8, 8)
        Me.Balon10_Ay_9.Size = New Size(180, 70)
        Me.Balon9_Ay_9.Location = New Point(194, 8)
        Me.Balon9_Ay_9.Size = New Size(180, 70)
        Me.Balon8_Ay_9.Location = New Point(380, 8)
        Me.Balon8_Ay_9.Size = New Size(180, 70)
        Me.Balon7_Ay_9.Location = New Point(566, 8)
        Me.Balon7_Ay_9.Size = New Size(180, 70)
        Me.Balon6_Ay_9.Location = New Point(752, 8)
        Me.Balon6_Ay_9.Size = New Size(180, 70)
        Me.Balon5_Ay_9.Location = New Point(8, 84)
        Me.Balon5_Ay_9.Size = New Size(180, 70)
        Me.Balon4_Ay_9.Location = New Point(194, 84)
        Me.Balon4_Ay_9.Size = New Size(180, 70)
        Me.Balon3_Ay_9.Location = New Point(380, 84)
        Me.Balon3_Ay_9.Size = New Size(180, 70)
        Me.Balon2_Ay_9.Location = New Point(566, 84)
        Me.Balon2_Ay_9.Size = New Size(180, 70)
        Me.Balon1_Ay_9.Location = New Point(752, 84)
        Me.Balon1_Ay_9.Size = New Size(180, 70)
        Me.DGV_AY_9.Size = New Size(760, 120)
        Me.DGV_AY_9.Dock = DockStyle.Bottom
        Me.Pnl_Ay9.Controls.Add(Me.Balon10_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon9_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon8_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon7_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon6_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon5_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon4_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon3_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon2_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.Balon1_Ay_9)
        Me.Pnl_Ay9.Controls.Add(Me.DGV_AY_9)
        Me.Balon10_Ay_10.Location = New Point(8, 8)
        Me.Balon10_Ay_10.Size = New Size(180, 70)
        Me.Balon9_Ay_10.Location = New Point(194, 8)
        Me.Balon9_Ay_10.Size = New Size(180, 70)
        Me.Balon8_Ay_10.Location = New Point(380, 8)
        Me.Balon8_Ay_10.Size = New Size(180, 70)
        Me.Balon7_Ay_10.Location = New Point(566, 8)
        Me.Balon7_Ay_10.Size = New Size(180, 70)
        Me.Balon6_Ay_10.Location = New Point(752, 8)
        Me.Balon6_Ay_10.Size = New Size(180, 70)
        Me.Balon5_Ay_10.Location = New Point(8, 84)
        Me.Balon5_Ay_10.Size = New Size(180, 70)
        Me.Balon4_Ay_10.Location = New Point(194, 84)
        Me.Balon4_Ay_10.Size = New Size(180, 70)
        Me.Balon3_Ay_10.Location = New Point(380, 84)
        Me.Balon3_Ay_10.Size = New Size(180, 70)
        Me.Balon2_Ay_10.Location = New Point(566, 84)
        Me.Balon2_Ay_10.Size = New Size(180, 70)
        Me.Balon1_Ay_10.Location = New Point(752, 84)
        Me.Balon1_Ay_10.Size = New Size(180, 70)
        Me.DGV_AY_10.Size = New Size(760, 120)
        Me.DGV_AY_10.Dock = DockStyle.Bottom
        Me.Pnl_Ay10.Controls.Add(Me.Balon10_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon9_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon8_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon7_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon6_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon5_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon4_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon3_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon2_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.Balon1_Ay_10)
        Me.Pnl_Ay10.Controls.Add(Me.DGV_AY_10)
        Me.Balon10_Ay_11.Location = New Point(8, 8)
        Me.Balon10_Ay_11.Size = New Size(180, 70)
        Me.Balon9_Ay_11.Location = New Point(194, 8)
        Me.Balon9_Ay_11.Size = New Size(180, 70)
        Me.Balon8_Ay_11.Location = New Point(380, 8)
        Me.Balon8_Ay_11.Size = New Size(180, 70)
        Me.Balon7_Ay_11.Location = New Point(566, 8)
        Me.Balon7_Ay_11.Size = New Size(180, 70)
        Me.Balon6_Ay_11.Location = New Point(752, 8)
        Me.Balon6_Ay_11.Size = New Size(180, 70)
        Me.Balon5_Ay_11.Location = New Point(8, 84)
        Me.Balon5_Ay_11.Size = New Size(180, 70)
        Me.Balon4_Ay_11.Location = New Point(194, 84)
        Me.Balon4_Ay_11.Size = New Size(180, 70)
        Me.Balon3_Ay_11.Location = New Point(380, 84)
        Me.Balon3_Ay_11.Size = New Size(180, 70)
        Me.Balon2_Ay_11.Location = New Point(566, 84)
        Me.Balon2_Ay_11.Size = New Size(180, 70)
        Me.Balon1_Ay_11.Location = New Point(752, 84)
        Me.Balon1_Ay_11.Size = New Size(180, 70)
        Me.DGV_AY_11.Size = New Size(760, 120)
        Me.DGV_AY_11.Dock = DockStyle.Bottom
        Me.Pnl_Ay11.Controls.Add(Me.Balon10_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon9_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon8_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon7_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon6_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon5_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon4_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon3_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon2_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.Balon1_Ay_11)
        Me.Pnl_Ay11.Controls.Add(Me.DGV_AY_11)
        Me.Balon10_Ay_12.Location = New Point(8, 8)
        Me.Balon10_Ay_12.Size = New Size(180, 70)
        Me.Balon9_Ay_12.Location = New Point(194, 8)
        Me.Balon9_Ay_12.Size = New Size(180, 70)
        Me.Balon8_Ay_12.Location = New Point(380, 8)
        Me.Balon8_Ay_12.Size = New Size(180, 70)
        Me.Balon7_Ay_12.Location = New Point(566, 8)
        Me.Balon7_Ay_12.Size = New Size(180, 70)
        Me.Balon6_Ay_12.Location = New Point(752, 8)
        Me.Balon6_Ay_12.Size = New Size(180, 70)
        Me.Balon5_Ay_12.Location = New Point(8, 84)
        Me.Balon5_Ay_12.Size = New Size(180, 70)
        Me.Balon4_Ay_12.Location = New Point(194, 84)
        Me.Balon4_Ay_12.Size = New Size(180, 70)
        Me.Balon3_Ay_12.Location = New Point(380, 84)
        Me.Balon3_Ay_12.Size = New Size(180, 70)
        Me.Balon2_Ay_12.Location = New Point(566, 84)
        Me.Balon2_Ay_12.Size = New Size(180, 70)
        Me.Balon1_Ay_12.Location = New Point(752, 84)
        Me.Balon1_Ay_12.Size = New Size(180, 70)
        Me.DGV_AY_12.Size = New Size(760, 120)
        Me.DGV_AY_12.Dock = DockStyle.Bottom
        Me.Pnl_Ay12.Controls.Add(Me.Balon10_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon9_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon8_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon7_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon6_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon5_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon4_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon3_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon2_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.Balon1_Ay_12)
        Me.Pnl_Ay12.Controls.Add(Me.DGV_AY_12)
        Me.Pnl_Ay8.Dock = DockStyle.Fill
        Me.TabPage10.Controls.Add(Me.Pnl_Ay8)
        Me.Pnl_Ay9.Dock = DockStyle.Fill
        Me.TabPage11.Controls.Add(Me.Pnl_Ay9)
        Me.Pnl_Ay10.Dock = DockStyle.Fill
        Me.TabPage12.Controls.Add(Me.Pnl_Ay10)
        Me.Pnl_Ay11.Dock = DockStyle.Fill
        Me.TabPage13.Controls.Add(Me.Pnl_Ay11)
        Me.Pnl_Ay12.Dock = DockStyle.Fill
        Me.TabPage14.Controls.Add(Me.Pnl_Ay12)
        Me.Pnl_Ay6.Dock = DockStyle.Fill
        Me.TabPage8.Controls.Add(Me.Pnl_Ay6)
        Me.Pnl_Ay7.Dock = DockStyle.Fill
        Me.TabPage9.Controls.Add(Me.Pnl_Ay7)
        Me.Pnl_Ay1.Dock = DockStyle.Fill
        Me.TabPage_Ay_1.Controls.Add(Me.Pnl_Ay1)
        Me.Pnl_Ay2.Dock = DockStyle.Fill
        Me.TabPage_Ay_2.Controls.Add(Me.Pnl_Ay2)
        Me.Pnl_Ay3.Dock = DockStyle.Fill
        Me.TabPage_Ay_3.Controls.Add(Me.Pnl_Ay3)
        Me.Pnl_Ay4.Dock = DockStyle.Fill
        Me.TabPage_Ay_4.Controls.Add(Me.Pnl_Ay4)
        Me.Pnl_Ay5.Dock = DockStyle.Fill
        Me.TabPage_Ay_5.Controls.Add(Me.Pnl_Ay5)
        Me.Name = "RAPOR_KARZARAR_ANALIZ"
        Me.Text = "Kar Zarar Analizi"
        Me.Chart1.ChartAreas.Add(New DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.Chart1.Series.Add(New DataVisualization.Charting.Series("Series1"))
    End Sub
End Class
End Namespace
