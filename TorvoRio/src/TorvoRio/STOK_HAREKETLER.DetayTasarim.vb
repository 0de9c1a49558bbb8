' Builds the control tree of the STOK_HAREKETLER form in one setup routine, SplitMenu, which must
' run before any of these fields are read or shown. It creates the components and gives most of
' them a shared container, suspends layout on every container it will fill, and opens
' initialization on the two grids. It then sets the look, docking, size and parent of each
' control, and finally closes initialization and resumes layout, so the tree is laid out once
' instead of after every property. Panel1 docks to the right and holds two header labels, two
' date-range pickers and a totals block, while Panel5 fills its parent with captioned rows of
' drop-down lists. A separate group of drop-down lists gets only resource columns, a name and a
' position, and only two of that group are added to any container here.
Namespace TorvoRio
Partial Public Class STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The attribute makes the debugger step over this method instead of into it, so stepping
    ''' through form construction skips its several hundred property assignments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub SplitMenu()
        ' nextVersion is passed to the constructors of the labels, panels, drop-down lists and
        ' grids below, while FromToDate and CompStokAraToplam are created without it. Assigning a
        ' new Container drops any earlier one held in this field.
        Me.nextVersion = New System.ComponentModel.Container()
        ' The resource manager finds the form's resources through the type's name. Renaming
        ' STOK_HAREKETLER, or moving it out of TorvoRio without moving its resource file, makes
        ' every GetObject below throw MissingManifestResourceException. Each Columns list is
        ' stored under the key "<control name>.Columns". A missing key returns Nothing, which
        ' CType passes on, so Columns is set to Nothing. A stored value of any type other than
        ' List(Of ColumnHeader) throws InvalidCastException.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(STOK_HAREKETLER))
        ' These ten lists are never constructed in this routine, so their fields must already hold
        ' instances when it runs, or each of these lines throws NullReferenceException. Each of
        ' them is given the same Name again in its own block further down, so both assignments
        ' must change together if a list is renamed.
        Me.CMBHARGRUBU_GIDIS_DEPO_ADI.Name = "CMBHARGRUBU_GIDIS_DEPO_ADI"
        Me.CMBHARGRUBU_ADI.Name = "CMBHARGRUBU_ADI"
        Me.CMBHARGRUBU_KODU.Name = "CMBHARGRUBU_KODU"
        Me.CMBTIPI.Name = "CMBTIPI"
        Me.CMBHAR_ALT_GRUBU.Name = "CMBHAR_ALT_GRUBU"
        Me.CMBHAR_ALT_GRUBU_KODU.Name = "CMBHAR_ALT_GRUBU_KODU"
        Me.CMBKAYNAK_GIDIS_DEPO_ADI.Name = "CMBKAYNAK_GIDIS_DEPO_ADI"
        Me.CMBKAYNAK_ADI.Name = "CMBKAYNAK_ADI"
        Me.CMBKAYNAK_ADI_ADRES.Name = "CMBKAYNAK_ADI_ADRES"
        Me.CMBHAR_KASA_KODU.Name = "CMBHAR_KASA_KODU"
        ' Creation order does not decide layout, because parents and docking are set later through
        ' Controls.Add and Dock. A new control can go anywhere in this block, as long as it is
        ' created before its first property is set.
        Me.LabelServis1 = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.LabelServis = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.Panel1 = New TorvoRio.vbs_Panel(Me.nextVersion)
        Me.FromToDate29 = New TorvoRio.FromToDate()
        Me.FromToDate30 = New TorvoRio.FromToDate()
        Me.LabelOzel29 = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.LabelKayitTarihi16 = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.CompStokAraToplam30 = New TorvoRio.CompStokAraToplam()
        Me.CmbHarGrubu_Gidis_Depo_Kodu = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.CMBKAYNAK_GIDIS_DEPO_KODU = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.CMBKAYNAK_KODU_ADRES = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.CMBKAYNAK_KODU = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.CMBFIS_NO = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.Panel5 = New TorvoRio.vbs_Panel(Me.nextVersion)
        Me.LabelServis33 = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.CmbISTIHSAT_KODU_ADI = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.LabelServis32 = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.CmbISTIHSAT_KODU = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.LabelServis31 = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.CmbCariKodu_Adres = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.CMBHAR_ARACI_PLAKA = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.LabelServis30 = New TorvoRio.vbs_Label(Me.nextVersion)
        Me.CMBGUMRUK_ADI = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.CMBGUMRUK_KODU = New TorvoRio.VbsDropDownList(Me.nextVersion)
        Me.GridBirimOzellikleri = New TorvoRio.CalismaModuLisans(Me.nextVersion)
        Me.GridHareketDetay = New TorvoRio.CalismaModuLisans(Me.nextVersion)
        Me.CMBHAR_KASA_ADI = New TorvoRio.VbsDropDownList(Me.nextVersion)
        ' Layout is suspended on each container that receives children or docking changes, so the
        ' many Dock, Size and Controls.Add steps below don't each start a layout pass. These ten
        ' SuspendLayout calls pair with the ten ResumeLayout calls at the end, and dropping a
        ' ResumeLayout leaves that control's layout suspended.
        Me.LabelServis1.SuspendLayout()
        Me.LabelServis.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.LabelOzel29.SuspendLayout()
        Me.LabelKayitTarihi16.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.LabelServis33.SuspendLayout()
        Me.LabelServis32.SuspendLayout()
        Me.LabelServis31.SuspendLayout()
        Me.LabelServis30.SuspendLayout()
        ' Each grid is cast to ISupportInitialize so that BeginInit can defer its setup until the
        ' matching EndInit near the end. If CalismaModuLisans did not implement that interface,
        ' the cast would throw InvalidCastException at run time.
        CType(Me.GridBirimOzellikleri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridHareketDetay, System.ComponentModel.ISupportInitialize).BeginInit()
        ' The form is suspended last here and resumed last at the end, so its suspension encloses
        ' all the child changes.
        Me.SuspendLayout()
        '
        'CMBHARGRUBU_GIDIS_DEPO_ADI
        '
        Me.CMBHARGRUBU_GIDIS_DEPO_ADI.Columns = CType(resources.GetObject("CMBHARGRUBU_GIDIS_DEPO_ADI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' This point lies far outside the 1631 by 820 client size set at the end: x 53086 against
        ' a width of 1631. Inside a parent of the form's size, the list therefore falls outside
        ' the visible area.
        Me.CMBHARGRUBU_GIDIS_DEPO_ADI.Location = New System.Drawing.Point(53086, 53668)
        Me.CMBHARGRUBU_GIDIS_DEPO_ADI.Name = "CMBHARGRUBU_GIDIS_DEPO_ADI"
        '
        'CMBHARGRUBU_ADI
        '
        Me.CMBHARGRUBU_ADI.Columns = CType(resources.GetObject("CMBHARGRUBU_ADI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' Like the other lists in this group, it gets no Size, Dock or parent here. Only its
        ' resource columns, its position and its name come from this routine.
        Me.CMBHARGRUBU_ADI.Location = New System.Drawing.Point(22579, 57445)
        Me.CMBHARGRUBU_ADI.Name = "CMBHARGRUBU_ADI"
        '
        'CMBHARGRUBU_KODU
        '
        Me.CMBHARGRUBU_KODU.Columns = CType(resources.GetObject("CMBHARGRUBU_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBHARGRUBU_KODU.Location = New System.Drawing.Point(77514, 41593)
        Me.CMBHARGRUBU_KODU.Name = "CMBHARGRUBU_KODU"
        '
        'CMBTIPI
        '
        Me.CMBTIPI.Columns = CType(resources.GetObject("CMBTIPI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' The y of -6778 places the list above the top edge of its parent's client area. CMBFIS_NO
        ' further down is given exactly the same point, so the two would overlap in a shared
        ' parent.
        Me.CMBTIPI.Location = New System.Drawing.Point(46160, -6778)
        Me.CMBTIPI.Name = "CMBTIPI"
        '
        'CMBHAR_ALT_GRUBU
        '
        Me.CMBHAR_ALT_GRUBU.Columns = CType(resources.GetObject("CMBHAR_ALT_GRUBU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' This is the same point as CMBHARGRUBU_KODU above. Lists in this group that share a
        ' position would stack on top of each other in any shared parent.
        Me.CMBHAR_ALT_GRUBU.Location = New System.Drawing.Point(77514, 41593)
        Me.CMBHAR_ALT_GRUBU.Name = "CMBHAR_ALT_GRUBU"
        '
        'CMBHAR_ALT_GRUBU_KODU
        '
        Me.CMBHAR_ALT_GRUBU_KODU.Columns = CType(resources.GetObject("CMBHAR_ALT_GRUBU_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBHAR_ALT_GRUBU_KODU.Location = New System.Drawing.Point(38379, -6778)
        Me.CMBHAR_ALT_GRUBU_KODU.Name = "CMBHAR_ALT_GRUBU_KODU"
        '
        'CMBKAYNAK_GIDIS_DEPO_ADI
        '
        Me.CMBKAYNAK_GIDIS_DEPO_ADI.Columns = CType(resources.GetObject("CMBKAYNAK_GIDIS_DEPO_ADI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' Both coordinates are negative, so the list lies above and to the left of its parent's
        ' origin. CMBKAYNAK_ADI_ADRES, two blocks below, takes exactly this point.
        Me.CMBKAYNAK_GIDIS_DEPO_ADI.Location = New System.Drawing.Point(-6401, -80847)
        Me.CMBKAYNAK_GIDIS_DEPO_ADI.Name = "CMBKAYNAK_GIDIS_DEPO_ADI"
        '
        'CMBKAYNAK_ADI
        '
        Me.CMBKAYNAK_ADI.Columns = CType(resources.GetObject("CMBKAYNAK_ADI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBKAYNAK_ADI.Location = New System.Drawing.Point(27396, 79261)
        Me.CMBKAYNAK_ADI.Name = "CMBKAYNAK_ADI"
        '
        'CMBKAYNAK_ADI_ADRES
        '
        Me.CMBKAYNAK_ADI_ADRES.Columns = CType(resources.GetObject("CMBKAYNAK_ADI_ADRES.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBKAYNAK_ADI_ADRES.Location = New System.Drawing.Point(-6401, -80847)
        Me.CMBKAYNAK_ADI_ADRES.Name = "CMBKAYNAK_ADI_ADRES"
        '
        'CMBHAR_KASA_KODU
        '
        Me.CMBHAR_KASA_KODU.Columns = CType(resources.GetObject("CMBHAR_KASA_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' CMBHAR_KASA_ADI, configured at the very end of the routine, is given this same point.
        Me.CMBHAR_KASA_KODU.Location = New System.Drawing.Point(4705, -80902)
        Me.CMBHAR_KASA_KODU.Name = "CMBHAR_KASA_KODU"
        '
        'LabelServis1
        '
        Me.LabelServis1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelServis1.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelServis1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelServis1.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelServis1.Appearance.Options.UseBackColor = True
        Me.LabelServis1.Appearance.Options.UseFont = True
        Me.LabelServis1.Appearance.Options.UseForeColor = True
        Me.LabelServis1.Appearance.Options.UseTextOptions = True
        Me.LabelServis1.AppearanceHover.Options.UseTextOptions = True
        Me.LabelServis1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelServis1.InitNewRow = True
        ' All eight vbs_Label controls in this routine use Left text layout and Middle vertical
        ' style. Only the four in Panel1's branch (this one, LabelServis, LabelOzel29 and
        ' LabelKayitTarihi16) also set InitNewRow.
        Me.LabelServis1.Location = New System.Drawing.Point(0, 0)
        Me.LabelServis1.Name = "LabelServis1"
        Me.LabelServis1.Padding = New System.Windows.Forms.Padding(2)
        ' The stored 504 by 22 is the designer size only. Under Dock Top the width follows the
        ' parent after layout, and only the height of 22 stays in effect.
        Me.LabelServis1.Size = New System.Drawing.Size(504, 22)
        ' TabIndex values only order siblings. LabelServis1 is the sole child of LabelOzel29, so
        ' its 10477 does not compete with the same number on labels in other containers.
        Me.LabelServis1.TabIndex = 10477
        Me.LabelServis1.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelServis1.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'LabelServis
        '
        Me.LabelServis.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelServis.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelServis.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelServis.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelServis.Appearance.Options.UseBackColor = True
        Me.LabelServis.Appearance.Options.UseFont = True
        Me.LabelServis.Appearance.Options.UseForeColor = True
        Me.LabelServis.Appearance.Options.UseTextOptions = True
        Me.LabelServis.AppearanceHover.Options.UseTextOptions = True
        Me.LabelServis.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelServis.InitNewRow = True
        Me.LabelServis.Location = New System.Drawing.Point(0, 0)
        Me.LabelServis.Name = "LabelServis"
        Me.LabelServis.Padding = New System.Windows.Forms.Padding(2)
        ' LabelServis has the same appearance as LabelServis1 and differs only in its stored size.
        ' LabelKayitTarihi16 holds it the same way LabelOzel29 holds LabelServis1, and none of
        ' these four header labels gets a Text here.
        Me.LabelServis.Size = New System.Drawing.Size(626, 24)
        Me.LabelServis.TabIndex = 10477
        Me.LabelServis.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelServis.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'Panel1
        '
        Me.Panel1.Appearance.BackColor = System.Drawing.Color.LightSkyBlue
        ' Under WinForms docking, the child added last is laid out first. CompStokAraToplam30
        ' claims the bottom strip, then LabelKayitTarihi16 takes the top, and LabelOzel29 goes
        ' directly below it. The two FromToDate pickers have no Dock and keep their fixed
        ' locations, so reordering these Add calls changes which docked control sits outermost.
        Me.Panel1.Controls.Add(Me.FromToDate29)
        Me.Panel1.Controls.Add(Me.FromToDate30)
        Me.Panel1.Controls.Add(Me.LabelOzel29)
        Me.Panel1.Controls.Add(Me.LabelKayitTarihi16)
        Me.Panel1.Controls.Add(Me.CompStokAraToplam30)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        ' The stored bounds end exactly at the form's client edges: 1267 + 364 = 1631 and 143 +
        ' 667 = 810, the values given to ClientSize at the end. Dock Right keeps the width of 364
        ' and stretches the height to the parent.
        Me.Panel1.Location = New System.Drawing.Point(1267, 143)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(364, 667)
        Me.Panel1.TabIndex = 10498
        '
        'FromToDate29
        '
        Me.FromToDate29.Appearance.BackColor = System.Drawing.Color.White
        Me.FromToDate29.Appearance.Options.UseBackColor = True
        Me.FromToDate29.AppearanceLabel.BackColor = System.Drawing.Color.AliceBlue
        Me.FromToDate29.AppearanceLabel.BackColor2 = System.Drawing.Color.DarkBlue
        Me.FromToDate29.AppearanceLabel.BackColorAlpha = 128
        Me.FromToDate29.AppearanceLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FromToDate29.AppearanceLabel.ForeColor = System.Drawing.Color.DimGray
        Me.FromToDate29.AppearanceLabel.Options.UseBackColor = True
        Me.FromToDate29.AppearanceLabel.Options.UseBorderColor = True
        Me.FromToDate29.AppearanceLabel.Options.UseFont = True
        Me.FromToDate29.AppearanceLabel.Options.UseForeColor = True
        Me.FromToDate29.AppearanceLabel.Options.UseTextOptions = True
        Me.FromToDate29.AreaBorderColor = System.Drawing.Color.White
        Me.FromToDate29.AreaFromFontStyle = System.Drawing.FontStyle.Regular
        Me.FromToDate29.AreaFromForeColor = System.Drawing.Color.DimGray
        Me.FromToDate29.AreaFromText = "İlk Sevk Tarihi"
        ' AreaFromToolTip, AreaToToolTip and ButtonExpandToolTip are explicitly set to Nothing on
        ' both pickers, so this routine gives them no tooltip text.
        Me.FromToDate29.AreaFromToolTip = Nothing
        Me.FromToDate29.AreaSpace = 75
        Me.FromToDate29.AreaToFontStyle = System.Drawing.FontStyle.Regular
        Me.FromToDate29.AreaToForeColor = System.Drawing.Color.DimGray
        Me.FromToDate29.AreaToText = "Son Sevk Tarihi"
        Me.FromToDate29.AreaToToolTip = Nothing
        Me.FromToDate29.ButtonExpandBackColor = System.Drawing.Color.AliceBlue
        Me.FromToDate29.ButtonExpandBackColor2 = System.Drawing.Color.RoyalBlue
        Me.FromToDate29.ButtonExpandText = "Özel >>"
        Me.FromToDate29.ButtonExpandToolTip = Nothing
        ' This routine supplies only the caption text of the seven minus-button menu items.
        ' Nothing here binds an action to any of them, so editing a caption changes the wording
        ' only.
        Me.FromToDate29.ButtonMinusMenuItem01 = "Dün Kayıt Edilen"
        Me.FromToDate29.ButtonMinusMenuItem02 = "Son 3 Gün Kayıt Edilenler"
        Me.FromToDate29.ButtonMinusMenuItem03 = "Son 7 Gün Kayıt Edilenler"
        Me.FromToDate29.ButtonMinusMenuItem04 = "Son 15 Gün Kayıt Edilenler"
        Me.FromToDate29.ButtonMinusMenuItem05 = "Son 2 Hafta Kayıt Edilenler"
        Me.FromToDate29.ButtonMinusMenuItem06 = "Son 3 Hafta Kayıt Edilenler"
        Me.FromToDate29.ButtonMinusMenuItem07 = "Son 4 Hafta Kayıt Edilenler"
        ' At y 118 with a height of 40, this picker covers y 118 to 157 of Panel1, directly below
        ' FromToDate30 at y 77 to 116. Neither picker is docked, so resizing the docked header
        ' labels does not move them.
        Me.FromToDate29.Location = New System.Drawing.Point(1, 118)
        Me.FromToDate29.Name = "FromToDate29"
        Me.FromToDate29.PerText = ""
        Me.FromToDate29.PrmLen = 10
        Me.FromToDate29.PrmNumericMaskMask = "# ### ### ### ##0.00"
        Me.FromToDate29.PrmNumericMaskRoundValue = False
        Me.FromToDate29.PrmNumericMaskShowCueText = "0,00"
        Me.FromToDate29.Size = New System.Drawing.Size(360, 40)
        ' FromToDate29, FromToDate30 and CompStokAraToplam30 all have TabIndex 0 in Panel1. Among
        ' them, tab order falls back to their order in Panel1's Controls instead of these numbers.
        Me.FromToDate29.TabIndex = 0
        Me.FromToDate29.TextFrom1 = ""
        ' TextFrom2 and TextTo2 get the same Date, so the range starts with both ends equal.
        ' TextFrom1 and TextTo1 are set to empty strings alongside them, and FromToDate30 repeats
        ' the same four assignments.
        Me.FromToDate29.TextFrom2 = New Date(2014, 5, 21, 0, 0, 0, 0)
        Me.FromToDate29.TextTo1 = ""
        Me.FromToDate29.TextTo2 = New Date(2014, 5, 21, 0, 0, 0, 0)
        '
        'FromToDate30
        '
        Me.FromToDate30.Appearance.BackColor = System.Drawing.Color.White
        Me.FromToDate30.Appearance.Options.UseBackColor = True
        Me.FromToDate30.AppearanceLabel.BackColor = System.Drawing.Color.AliceBlue
        Me.FromToDate30.AppearanceLabel.BackColor2 = System.Drawing.Color.DarkBlue
        Me.FromToDate30.AppearanceLabel.BackColorAlpha = 128
        Me.FromToDate30.AppearanceLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.FromToDate30.AppearanceLabel.ForeColor = System.Drawing.Color.DimGray
        Me.FromToDate30.AppearanceLabel.Options.UseBackColor = True
        Me.FromToDate30.AppearanceLabel.Options.UseBorderColor = True
        Me.FromToDate30.AppearanceLabel.Options.UseFont = True
        Me.FromToDate30.AppearanceLabel.Options.UseForeColor = True
        Me.FromToDate30.AppearanceLabel.Options.UseTextOptions = True
        Me.FromToDate30.AreaBorderColor = System.Drawing.Color.White
        Me.FromToDate30.AreaFromFontStyle = System.Drawing.FontStyle.Regular
        Me.FromToDate30.AreaFromForeColor = System.Drawing.Color.DimGray
        Me.FromToDate30.AreaFromText = "Sevk Müş. Sipariş Tarihi"
        Me.FromToDate30.AreaFromToolTip = Nothing
        Me.FromToDate30.AreaSpace = 75
        Me.FromToDate30.AreaToFontStyle = System.Drawing.FontStyle.Regular
        Me.FromToDate30.AreaToForeColor = System.Drawing.Color.DimGray
        Me.FromToDate30.AreaToText = "Son Sevk Müş. Sipariş Tarihi"
        Me.FromToDate30.AreaToToolTip = Nothing
        Me.FromToDate30.ButtonExpandBackColor = System.Drawing.Color.AliceBlue
        Me.FromToDate30.ButtonExpandBackColor2 = System.Drawing.Color.RoyalBlue
        Me.FromToDate30.ButtonExpandText = "Özel >>"
        Me.FromToDate30.ButtonExpandToolTip = Nothing
        Me.FromToDate30.ButtonMinusMenuItem01 = "Dün Kayıt Edilen"
        Me.FromToDate30.ButtonMinusMenuItem02 = "Son 3 Gün Kayıt Edilenler"
        Me.FromToDate30.ButtonMinusMenuItem03 = "Son 7 Gün Kayıt Edilenler"
        Me.FromToDate30.ButtonMinusMenuItem04 = "Son 15 Gün Kayıt Edilenler"
        Me.FromToDate30.ButtonMinusMenuItem05 = "Son 2 Hafta Kayıt Edilenler"
        Me.FromToDate30.ButtonMinusMenuItem06 = "Son 3 Hafta Kayıt Edilenler"
        Me.FromToDate30.ButtonMinusMenuItem07 = "Son 4 Hafta Kayıt Edilenler"
        ' At y 77 and 40 pixels tall, this picker ends one pixel above FromToDate29. Its two
        ' captions are the only texts that distinguish it from that picker.
        Me.FromToDate30.Location = New System.Drawing.Point(2, 77)
        Me.FromToDate30.Name = "FromToDate30"
        Me.FromToDate30.PerText = ""
        Me.FromToDate30.PrmLen = 10
        Me.FromToDate30.PrmNumericMaskMask = "# ### ### ### ##0.00"
        Me.FromToDate30.PrmNumericMaskRoundValue = False
        Me.FromToDate30.PrmNumericMaskShowCueText = "0,00"
        Me.FromToDate30.Size = New System.Drawing.Size(360, 40)
        Me.FromToDate30.TabIndex = 0
        Me.FromToDate30.TextFrom1 = ""
        Me.FromToDate30.TextFrom2 = New Date(2014, 5, 21, 0, 0, 0, 0)
        Me.FromToDate30.TextTo1 = ""
        Me.FromToDate30.TextTo2 = New Date(2014, 5, 21, 0, 0, 0, 0)
        '
        'LabelOzel29
        '
        Me.LabelOzel29.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelOzel29.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelOzel29.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelOzel29.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelOzel29.Appearance.Options.UseBackColor = True
        Me.LabelOzel29.Appearance.Options.UseFont = True
        Me.LabelOzel29.Appearance.Options.UseForeColor = True
        Me.LabelOzel29.Appearance.Options.UseTextOptions = True
        Me.LabelOzel29.AppearanceHover.Options.UseTextOptions = True
        ' This Add makes LabelOzel29 the parent of LabelServis1, so LabelServis1's Dock Top is
        ' resolved inside this label instead of inside Panel1.
        Me.LabelOzel29.Controls.Add(Me.LabelServis1)
        Me.LabelOzel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelOzel29.InitNewRow = True
        ' Dock Top overrides the stored y of 52. LabelKayitTarihi16 is docked first and takes the
        ' top strip, and this label is placed directly below it, so its final y follows
        ' LabelKayitTarihi16's height.
        Me.LabelOzel29.Location = New System.Drawing.Point(0, 52)
        Me.LabelOzel29.Name = "LabelOzel29"
        Me.LabelOzel29.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelOzel29.Size = New System.Drawing.Size(364, 22)
        ' LabelOzel29 and LabelKayitTarihi16 are siblings in Panel1 with the same TabIndex of
        ' 10477. Between them, tab order falls back to their order in Panel1's Controls.
        Me.LabelOzel29.TabIndex = 10477
        Me.LabelOzel29.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelOzel29.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'LabelKayitTarihi16
        '
        Me.LabelKayitTarihi16.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelKayitTarihi16.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelKayitTarihi16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelKayitTarihi16.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelKayitTarihi16.Appearance.Options.UseBackColor = True
        Me.LabelKayitTarihi16.Appearance.Options.UseFont = True
        Me.LabelKayitTarihi16.Appearance.Options.UseForeColor = True
        Me.LabelKayitTarihi16.Appearance.Options.UseTextOptions = True
        Me.LabelKayitTarihi16.AppearanceHover.Options.UseTextOptions = True
        ' LabelServis goes inside this label the same way LabelServis1 goes inside LabelOzel29, so
        ' both header pairs nest one docked label inside another.
        Me.LabelKayitTarihi16.Controls.Add(Me.LabelServis)
        Me.LabelKayitTarihi16.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelKayitTarihi16.InitNewRow = True
        Me.LabelKayitTarihi16.Location = New System.Drawing.Point(0, 0)
        Me.LabelKayitTarihi16.Name = "LabelKayitTarihi16"
        Me.LabelKayitTarihi16.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelKayitTarihi16.Size = New System.Drawing.Size(364, 26)
        Me.LabelKayitTarihi16.TabIndex = 10477
        Me.LabelKayitTarihi16.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelKayitTarihi16.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'CompStokAraToplam30
        '
        Me.CompStokAraToplam30.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.Appearance.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceOrtalamaBirimFiyat.Options.UseTextOptions = True
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceToplamCikisFiyati.Options.UseTextOptions = True
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceToplamCikisMiktari.Options.UseTextOptions = True
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceToplamCikisTutari.Options.UseTextOptions = True
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceToplamGirisFiyati.Options.UseTextOptions = True
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceToplamGirisMiktari.Options.UseTextOptions = True
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceToplamGirisTutari.Options.UseTextOptions = True
        Me.CompStokAraToplam30.AppearanceToplamStok.BackColor = System.Drawing.Color.AliceBlue
        Me.CompStokAraToplam30.AppearanceToplamStok.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.CompStokAraToplam30.AppearanceToplamStok.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.CompStokAraToplam30.AppearanceToplamStok.ForeColor = System.Drawing.Color.DimGray
        Me.CompStokAraToplam30.AppearanceToplamStok.Options.UseBackColor = True
        Me.CompStokAraToplam30.AppearanceToplamStok.Options.UseFont = True
        Me.CompStokAraToplam30.AppearanceToplamStok.Options.UseForeColor = True
        Me.CompStokAraToplam30.AppearanceToplamStok.Options.UseTextOptions = True
        ' Dock Bottom with a height of 123 puts this block at y 667 - 123 = 544 in Panel1's
        ' 667-pixel height. That is the Location stored on the next line, and the width stretches
        ' to Panel1's.
        Me.CompStokAraToplam30.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CompStokAraToplam30.Location = New System.Drawing.Point(0, 544)
        Me.CompStokAraToplam30.Name = "CompStokAraToplam30"
        Me.CompStokAraToplam30.Size = New System.Drawing.Size(364, 123)
        Me.CompStokAraToplam30.TabIndex = 0
        '
        'CmbHarGrubu_Gidis_Depo_Kodu
        '
        Me.CmbHarGrubu_Gidis_Depo_Kodu.Columns = CType(resources.GetObject("CmbHarGrubu_Gidis_Depo_Kodu.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' The six lists in this stretch are constructed in this routine, but like the first group
        ' they get only resource columns, a position and a name. None of them is added to a
        ' container here.
        Me.CmbHarGrubu_Gidis_Depo_Kodu.Location = New System.Drawing.Point(-9335, -59122)
        Me.CmbHarGrubu_Gidis_Depo_Kodu.Name = "CmbHarGrubu_Gidis_Depo_Kodu"
        '
        'CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU
        '
        Me.CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU.Columns = CType(resources.GetObject("CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU.Location = New System.Drawing.Point(29013, 73162)
        Me.CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU.Name = "CMBHAR_ALT_GRUBU_GIDIS_DEPO_KODU"
        '
        'CMBKAYNAK_GIDIS_DEPO_KODU
        '
        Me.CMBKAYNAK_GIDIS_DEPO_KODU.Columns = CType(resources.GetObject("CMBKAYNAK_GIDIS_DEPO_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBKAYNAK_GIDIS_DEPO_KODU.Location = New System.Drawing.Point(-19542, -83394)
        Me.CMBKAYNAK_GIDIS_DEPO_KODU.Name = "CMBKAYNAK_GIDIS_DEPO_KODU"
        '
        'CMBKAYNAK_KODU_ADRES
        '
        Me.CMBKAYNAK_KODU_ADRES.Columns = CType(resources.GetObject("CMBKAYNAK_KODU_ADRES.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' CMBKAYNAK_KODU_ADRES and CMBKAYNAK_KODU share this point of (-87343, 71218), so they
        ' would overlap in a shared parent.
        Me.CMBKAYNAK_KODU_ADRES.Location = New System.Drawing.Point(-87343, 71218)
        Me.CMBKAYNAK_KODU_ADRES.Name = "CMBKAYNAK_KODU_ADRES"
        '
        'CMBKAYNAK_KODU
        '
        Me.CMBKAYNAK_KODU.Columns = CType(resources.GetObject("CMBKAYNAK_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBKAYNAK_KODU.Location = New System.Drawing.Point(-87343, 71218)
        Me.CMBKAYNAK_KODU.Name = "CMBKAYNAK_KODU"
        '
        'CMBFIS_NO
        '
        Me.CMBFIS_NO.Columns = CType(resources.GetObject("CMBFIS_NO.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBFIS_NO.Location = New System.Drawing.Point(46160, -6778)
        Me.CMBFIS_NO.Name = "CMBFIS_NO"
        '
        'Panel5
        '
        Me.Panel5.Appearance.BackColor = System.Drawing.Color.LightSkyBlue
        ' CmbISTIHSAT_KODU_ADI, CmbISTIHSAT_KODU, CmbCariKodu_Adres and CMBGUMRUK_ADI are added
        ' here and then added again to a caption label below. A WinForms control has one parent,
        ' and the later Add removes it from Panel5. As a result, only the four labels,
        ' CMBHAR_ARACI_PLAKA and CMBGUMRUK_KODU stay direct children of Panel5.
        Me.Panel5.Controls.Add(Me.LabelServis33)
        Me.Panel5.Controls.Add(Me.CmbISTIHSAT_KODU_ADI)
        Me.Panel5.Controls.Add(Me.LabelServis32)
        Me.Panel5.Controls.Add(Me.CmbISTIHSAT_KODU)
        Me.Panel5.Controls.Add(Me.LabelServis31)
        Me.Panel5.Controls.Add(Me.CmbCariKodu_Adres)
        Me.Panel5.Controls.Add(Me.CMBHAR_ARACI_PLAKA)
        Me.Panel5.Controls.Add(Me.LabelServis30)
        Me.Panel5.Controls.Add(Me.CMBGUMRUK_ADI)
        Me.Panel5.Controls.Add(Me.CMBGUMRUK_KODU)
        ' Dock Fill gives Panel5 whatever area its parent leaves after docked siblings, so the
        ' stored 626 by 167 is only the designer size.
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(626, 167)
        Me.Panel5.TabIndex = 10500
        '
        'LabelServis33
        '
        Me.LabelServis33.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelServis33.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelServis33.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelServis33.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelServis33.Appearance.Options.UseBackColor = True
        Me.LabelServis33.Appearance.Options.UseFont = True
        Me.LabelServis33.Appearance.Options.UseForeColor = True
        Me.LabelServis33.Appearance.Options.UseTextOptions = True
        Me.LabelServis33.AppearanceHover.Options.UseTextOptions = True
        ' This Add moves CmbISTIHSAT_KODU_ADI out of Panel5 into this label. Its Dock Fill is then
        ' resolved against the label's area instead of the panel's.
        Me.LabelServis33.Controls.Add(Me.CmbISTIHSAT_KODU_ADI)
        Me.LabelServis33.Dock = System.Windows.Forms.DockStyle.Top
        ' The caption rows are each 24 pixels tall. The last three are stored back to back at 81,
        ' 105 and 129 (81 + 24 = 105, 105 + 24 = 129), so this bottom row ends at 153, inside
        ' Panel5's stored height of 167.
        Me.LabelServis33.Location = New System.Drawing.Point(0, 129)
        Me.LabelServis33.Name = "LabelServis33"
        Me.LabelServis33.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelServis33.Size = New System.Drawing.Size(626, 24)
        Me.LabelServis33.TabIndex = 10488
        ' The caption begins with spaces that push the visible text right inside the label. They
        ' are part of the string, so trimming it changes where the text appears.
        Me.LabelServis33.Text = "        İştihsal Kodu - İştihsal Adı"
        Me.LabelServis33.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelServis33.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'CmbISTIHSAT_KODU_ADI
        '
        Me.CmbISTIHSAT_KODU_ADI.Columns = CType(resources.GetObject("CmbISTIHSAT_KODU_ADI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CmbISTIHSAT_KODU_ADI.Dock = System.Windows.Forms.DockStyle.Fill
        ' KeyDetect is set to True on CmbISTIHSAT_KODU_ADI, CmbISTIHSAT_KODU and CMBGUMRUK_ADI.
        ' CmbCariKodu_Adres, the fourth list docked into a caption row, does not set it here.
        Me.CmbISTIHSAT_KODU_ADI.KeyDetect = True
        ' The stored bounds fit the 626 by 24 label: x 150 plus width 474 ends at 624, which is
        ' 626 minus 2 pixels of right padding. The height of 20 is 24 minus 2 top and 2 bottom.
        ' The filled area therefore starts at x 150, leaving the left of the row uncovered for the
        ' caption text.
        Me.CmbISTIHSAT_KODU_ADI.Location = New System.Drawing.Point(150, 2)
        Me.CmbISTIHSAT_KODU_ADI.Name = "CmbISTIHSAT_KODU_ADI"
        Me.CmbISTIHSAT_KODU_ADI.Size = New System.Drawing.Size(474, 20)
        Me.CmbISTIHSAT_KODU_ADI.TabIndex = 4
        '
        'LabelServis32
        '
        Me.LabelServis32.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelServis32.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelServis32.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelServis32.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelServis32.Appearance.Options.UseBackColor = True
        Me.LabelServis32.Appearance.Options.UseFont = True
        Me.LabelServis32.Appearance.Options.UseForeColor = True
        Me.LabelServis32.Appearance.Options.UseTextOptions = True
        Me.LabelServis32.AppearanceHover.Options.UseTextOptions = True
        Me.LabelServis32.Controls.Add(Me.CmbISTIHSAT_KODU)
        Me.LabelServis32.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelServis32.Location = New System.Drawing.Point(0, 105)
        Me.LabelServis32.Name = "LabelServis32"
        Me.LabelServis32.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelServis32.Size = New System.Drawing.Size(626, 24)
        Me.LabelServis32.TabIndex = 10486
        Me.LabelServis32.Text = "        İştihsal Kodu"
        Me.LabelServis32.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelServis32.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'CmbISTIHSAT_KODU
        '
        Me.CmbISTIHSAT_KODU.Columns = CType(resources.GetObject("CmbISTIHSAT_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CmbISTIHSAT_KODU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmbISTIHSAT_KODU.KeyDetect = True
        Me.CmbISTIHSAT_KODU.Location = New System.Drawing.Point(150, 2)
        Me.CmbISTIHSAT_KODU.Name = "CmbISTIHSAT_KODU"
        Me.CmbISTIHSAT_KODU.Size = New System.Drawing.Size(474, 20)
        ' TabIndex values 1 to 4 on the four row lists only rank each list within its own label,
        ' since each is that label's only child. Tab order between rows comes from the labels'
        ' values 10483, 10485, 10486 and 10488, which rise from the top row down.
        Me.CmbISTIHSAT_KODU.TabIndex = 3
        '
        'LabelServis31
        '
        Me.LabelServis31.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelServis31.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelServis31.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelServis31.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelServis31.Appearance.Options.UseBackColor = True
        Me.LabelServis31.Appearance.Options.UseFont = True
        Me.LabelServis31.Appearance.Options.UseForeColor = True
        Me.LabelServis31.Appearance.Options.UseTextOptions = True
        Me.LabelServis31.AppearanceHover.Options.UseTextOptions = True
        ' CmbCariKodu_Adres moves from Panel5 into this row the same way the two lists below it
        ' do.
        Me.LabelServis31.Controls.Add(Me.CmbCariKodu_Adres)
        Me.LabelServis31.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelServis31.Location = New System.Drawing.Point(0, 81)
        Me.LabelServis31.Name = "LabelServis31"
        Me.LabelServis31.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelServis31.Size = New System.Drawing.Size(626, 24)
        Me.LabelServis31.TabIndex = 10485
        Me.LabelServis31.Text = "        Cari Kodu - Adres"
        Me.LabelServis31.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelServis31.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'CmbCariKodu_Adres
        '
        Me.CmbCariKodu_Adres.Columns = CType(resources.GetObject("CmbCariKodu_Adres.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CmbCariKodu_Adres.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmbCariKodu_Adres.Location = New System.Drawing.Point(150, 2)
        Me.CmbCariKodu_Adres.Name = "CmbCariKodu_Adres"
        Me.CmbCariKodu_Adres.Size = New System.Drawing.Size(474, 20)
        Me.CmbCariKodu_Adres.TabIndex = 2
        '
        'CMBHAR_ARACI_PLAKA
        '
        Me.CMBHAR_ARACI_PLAKA.Columns = CType(resources.GetObject("CMBHAR_ARACI_PLAKA.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' CMBHAR_ARACI_PLAKA stays a direct child of Panel5 with no Dock. Both coordinates are
        ' negative, so it lies above and to the left of Panel5's origin, and CMBGUMRUK_KODU is
        ' given the identical point.
        Me.CMBHAR_ARACI_PLAKA.Location = New System.Drawing.Point(-34632, -63858)
        Me.CMBHAR_ARACI_PLAKA.Name = "CMBHAR_ARACI_PLAKA"
        '
        'LabelServis30
        '
        Me.LabelServis30.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.LabelServis30.Appearance.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.LabelServis30.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LabelServis30.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelServis30.Appearance.Options.UseBackColor = True
        Me.LabelServis30.Appearance.Options.UseFont = True
        Me.LabelServis30.Appearance.Options.UseForeColor = True
        Me.LabelServis30.Appearance.Options.UseTextOptions = True
        Me.LabelServis30.AppearanceHover.Options.UseTextOptions = True
        ' CMBGUMRUK_ADI leaves Panel5 for this top row, while its neighbour CMBGUMRUK_KODU is not
        ' moved and remains in Panel5.
        Me.LabelServis30.Controls.Add(Me.CMBGUMRUK_ADI)
        Me.LabelServis30.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelServis30.Location = New System.Drawing.Point(0, 0)
        Me.LabelServis30.Name = "LabelServis30"
        Me.LabelServis30.Padding = New System.Windows.Forms.Padding(2)
        Me.LabelServis30.Size = New System.Drawing.Size(626, 24)
        Me.LabelServis30.TabIndex = 10483
        Me.LabelServis30.Text = "            Gümrük Kodu - Gümrük Adı"
        Me.LabelServis30.TextLayout = TorvoRio.vbs_Label.vbs_LabelTextLayout.Left
        Me.LabelServis30.VerticalStyle = TorvoRio.vbs_Label.vbs_LabelVerticalStyle.Middle
        '
        'CMBGUMRUK_ADI
        '
        Me.CMBGUMRUK_ADI.Columns = CType(resources.GetObject("CMBGUMRUK_ADI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBGUMRUK_ADI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CMBGUMRUK_ADI.KeyDetect = True
        Me.CMBGUMRUK_ADI.Location = New System.Drawing.Point(150, 2)
        Me.CMBGUMRUK_ADI.Name = "CMBGUMRUK_ADI"
        Me.CMBGUMRUK_ADI.Size = New System.Drawing.Size(474, 20)
        Me.CMBGUMRUK_ADI.TabIndex = 1
        '
        'CMBGUMRUK_KODU
        '
        Me.CMBGUMRUK_KODU.Columns = CType(resources.GetObject("CMBGUMRUK_KODU.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        Me.CMBGUMRUK_KODU.Location = New System.Drawing.Point(-34632, -63858)
        Me.CMBGUMRUK_KODU.Name = "CMBGUMRUK_KODU"
        '
        'GridBirimOzellikleri
        '
        Me.GridBirimOzellikleri.Navigation_BottomMenuAppearance.PrmBackColor = System.Drawing.Color.AliceBlue
        Me.GridBirimOzellikleri.Navigation_BottomMenuAppearance.PrmBackColor2 = System.Drawing.Color.RoyalBlue
        ' The Font is built at 7 with GraphicsUnit.Point, so the size is in points. The value 162
        ' is passed as the Byte gdiCharSet argument of this Font constructor, and GridHareketDetay
        ' repeats the same call.
        Me.GridBirimOzellikleri.Navigation_BottomMenuAppearance.PrmFont = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GridBirimOzellikleri.Navigation_BottomMenuAppearance.PrmForeColor = System.Drawing.Color.DimGray
        Me.GridBirimOzellikleri.Navigation_BottomMenuAppearance.PrmTransparancy = 7
        ' This grid starts hidden and, unlike GridHareketDetay, has no Dock, so it keeps this 115
        ' by 91 box at (111, 141) if it is later shown.
        Me.GridBirimOzellikleri.Location = New System.Drawing.Point(111, 141)
        Me.GridBirimOzellikleri.Name = "GridBirimOzellikleri"
        ' Both grids set PrmEnableAndDisable to False and allow editing and deleting. They differ
        ' only in size, docking, visibility and GridHareketDetay's white background.
        Me.GridBirimOzellikleri.PrmEnableAndDisable = False
        Me.GridBirimOzellikleri.PrmAllowEditing = True
        Me.GridBirimOzellikleri.PrmAllowDeleting = True
        Me.GridBirimOzellikleri.Size = New System.Drawing.Size(115, 91)
        Me.GridBirimOzellikleri.TabIndex = 10499
        Me.GridBirimOzellikleri.Visible = False
        '
        'GridHareketDetay
        '
        Me.GridHareketDetay.Appearance.BackColor = System.Drawing.Color.White
        Me.GridHareketDetay.Appearance.Options.UseBackColor = True
        ' With Dock Fill, the stored 1000 by 450 is replaced by whatever area its parent leaves,
        ' so the grid resizes with that parent.
        Me.GridHareketDetay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridHareketDetay.Location = New System.Drawing.Point(0, 0)
        Me.GridHareketDetay.Name = "GridHareketDetay"
        Me.GridHareketDetay.Navigation_BottomMenuAppearance.PrmBackColor = System.Drawing.Color.AliceBlue
        Me.GridHareketDetay.Navigation_BottomMenuAppearance.PrmBackColor2 = System.Drawing.Color.RoyalBlue
        Me.GridHareketDetay.Navigation_BottomMenuAppearance.PrmFont = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GridHareketDetay.Navigation_BottomMenuAppearance.PrmForeColor = System.Drawing.Color.DimGray
        Me.GridHareketDetay.Navigation_BottomMenuAppearance.PrmTransparancy = 7
        Me.GridHareketDetay.PrmEnableAndDisable = False
        Me.GridHareketDetay.PrmAllowEditing = True
        Me.GridHareketDetay.PrmAllowDeleting = True
        Me.GridHareketDetay.Size = New System.Drawing.Size(1000, 450)
        Me.GridHareketDetay.TabIndex = 10489
        '
        'CMBHAR_KASA_ADI
        '
        Me.CMBHAR_KASA_ADI.Columns = CType(resources.GetObject("CMBHAR_KASA_ADI.Columns"), System.Collections.Generic.List(Of System.Windows.Forms.ColumnHeader))
        ' This list shares (4705, -80902) with CMBHAR_KASA_KODU. The two are configured far apart
        ' in this routine but end at one point.
        Me.CMBHAR_KASA_ADI.Location = New System.Drawing.Point(4705, -80902)
        Me.CMBHAR_KASA_ADI.Name = "CMBHAR_KASA_ADI"
        '
        'STOK_HAREKETLER
        '
        Me.ClientSize = New System.Drawing.Size(1631, 810)
        Me.Name = "STOK_HAREKETLER"
        ' Tag receives the String "1000", not an Integer, so any code reading it must convert it
        ' before a numeric comparison.
        Me.Tag = "1000"
        Me.Text = "..."
        ' Layout resumes on the same ten controls that were suspended. Passing False defers the
        ' layout pass, so docked bounds are applied at the next layout, such as when the form is
        ' first shown or PerformLayout is called.
        Me.LabelServis1.ResumeLayout(False)
        Me.LabelServis.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.LabelOzel29.ResumeLayout(False)
        Me.LabelKayitTarihi16.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.LabelServis33.ResumeLayout(False)
        Me.LabelServis32.ResumeLayout(False)
        Me.LabelServis31.ResumeLayout(False)
        Me.LabelServis30.ResumeLayout(False)
        ' EndInit comes after all grid properties are set, so each grid applies them together. It
        ' runs before the form's own ResumeLayout, so the grids are initialized by the time layout
        ' resumes.
        CType(Me.GridBirimOzellikleri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridHareketDetay, System.ComponentModel.ISupportInitialize).EndInit()
        ' Resuming the form last, with False, closes the outermost suspension. Nothing in this
        ' routine calls PerformLayout, so the first layout pass of the whole tree happens later.
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
