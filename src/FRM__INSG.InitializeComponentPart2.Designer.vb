Partial Public Class FRM__INSG

    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart2()

        '
        'lbSc5
        '
        Me.lbSc5.BackColor = System.Drawing.Color.Transparent
        Me.lbSc5.Location = New System.Drawing.Point(412, 231)
        Me.lbSc5.Name = "lbSc5"
        Me.lbSc5.NTSDbField = ""
        Me.lbSc5.Size = New System.Drawing.Size(49, 13)
        Me.lbSc5.TabIndex = 45
        Me.lbSc5.Text = "Sconto 5"
        Me.lbSc5.Tooltip = ""
        Me.lbSc5.UseMnemonic = False
        '
        'lbSc4
        '
        Me.lbSc4.AutoSize = True
        Me.lbSc4.BackColor = System.Drawing.Color.Transparent
        Me.lbSc4.Location = New System.Drawing.Point(315, 231)
        Me.lbSc4.Name = "lbSc4"
        Me.lbSc4.NTSDbField = ""
        Me.lbSc4.Size = New System.Drawing.Size(49, 13)
        Me.lbSc4.TabIndex = 44
        Me.lbSc4.Text = "Sconto 4"
        Me.lbSc4.Tooltip = ""
        Me.lbSc4.UseMnemonic = False
        '
        'lbSc3
        '
        Me.lbSc3.AutoSize = True
        Me.lbSc3.BackColor = System.Drawing.Color.Transparent
        Me.lbSc3.Location = New System.Drawing.Point(220, 231)
        Me.lbSc3.Name = "lbSc3"
        Me.lbSc3.NTSDbField = ""
        Me.lbSc3.Size = New System.Drawing.Size(49, 13)
        Me.lbSc3.TabIndex = 43
        Me.lbSc3.Text = "Sconto 3"
        Me.lbSc3.Tooltip = ""
        Me.lbSc3.UseMnemonic = False
        '
        'lbSc2
        '
        Me.lbSc2.AutoSize = True
        Me.lbSc2.BackColor = System.Drawing.Color.Transparent
        Me.lbSc2.Location = New System.Drawing.Point(125, 231)
        Me.lbSc2.Name = "lbSc2"
        Me.lbSc2.NTSDbField = ""
        Me.lbSc2.Size = New System.Drawing.Size(49, 13)
        Me.lbSc2.TabIndex = 42
        Me.lbSc2.Text = "Sconto 2"
        Me.lbSc2.Tooltip = ""
        Me.lbSc2.UseMnemonic = False
        '
        'lbSc1
        '
        Me.lbSc1.AutoSize = True
        Me.lbSc1.BackColor = System.Drawing.Color.Transparent
        Me.lbSc1.Location = New System.Drawing.Point(26, 231)
        Me.lbSc1.Name = "lbSc1"
        Me.lbSc1.NTSDbField = ""
        Me.lbSc1.Size = New System.Drawing.Size(49, 13)
        Me.lbSc1.TabIndex = 41
        Me.lbSc1.Text = "Sconto 1"
        Me.lbSc1.Tooltip = ""
        Me.lbSc1.UseMnemonic = False
        '
        'ckSconClCliDaList
        '
        Me.ckSconClCliDaList.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSconClCliDaList.Location = New System.Drawing.Point(9, 184)
        Me.ckSconClCliDaList.Name = "ckSconClCliDaList"
        Me.ckSconClCliDaList.NTSCheckValue = "S"
        Me.ckSconClCliDaList.NTSUnCheckValue = " "
        Me.ckSconClCliDaList.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSconClCliDaList.Properties.Appearance.Options.UseBackColor = True
        Me.ckSconClCliDaList.Properties.AutoHeight = False
        Me.ckSconClCliDaList.Properties.Caption = "Classe sconto cliente presa da numero listino"
        Me.ckSconClCliDaList.Size = New System.Drawing.Size(249, 19)
        Me.ckSconClCliDaList.TabIndex = 40
        '
        'ckSconSpecNoCum
        '
        Me.ckSconSpecNoCum.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSconSpecNoCum.Location = New System.Drawing.Point(9, 204)
        Me.ckSconSpecNoCum.Name = "ckSconSpecNoCum"
        Me.ckSconSpecNoCum.NTSCheckValue = "S"
        Me.ckSconSpecNoCum.NTSUnCheckValue = " "
        Me.ckSconSpecNoCum.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSconSpecNoCum.Properties.Appearance.Options.UseBackColor = True
        Me.ckSconSpecNoCum.Properties.AutoHeight = False
        Me.ckSconSpecNoCum.Properties.Caption = "Ignora altri sconti se trovato sconto specifico cliente / articolo"
        Me.ckSconSpecNoCum.Size = New System.Drawing.Size(329, 19)
        Me.ckSconSpecNoCum.TabIndex = 39
        '
        'ckSconti
        '
        Me.ckSconti.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSconti.Location = New System.Drawing.Point(9, 13)
        Me.ckSconti.Name = "ckSconti"
        Me.ckSconti.NTSCheckValue = "S"
        Me.ckSconti.NTSUnCheckValue = " "
        Me.ckSconti.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSconti.Properties.Appearance.Options.UseBackColor = True
        Me.ckSconti.Properties.AutoHeight = False
        Me.ckSconti.Properties.Caption = "Gestisci gli sconti"
        Me.ckSconti.Size = New System.Drawing.Size(119, 19)
        Me.ckSconti.TabIndex = 38
        '
        'lbPrior
        '
        Me.lbPrior.AutoSize = True
        Me.lbPrior.BackColor = System.Drawing.Color.Transparent
        Me.lbPrior.Location = New System.Drawing.Point(388, 15)
        Me.lbPrior.Name = "lbPrior"
        Me.lbPrior.NTSDbField = ""
        Me.lbPrior.Size = New System.Drawing.Size(41, 13)
        Me.lbPrior.TabIndex = 37
        Me.lbPrior.Text = "Priorità"
        Me.lbPrior.Tooltip = ""
        Me.lbPrior.UseMnemonic = False
        '
        'cbScPrior
        '
        Me.cbScPrior.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbScPrior.DataSource = Nothing
        Me.cbScPrior.DisplayMember = ""
        Me.cbScPrior.Location = New System.Drawing.Point(472, 12)
        Me.cbScPrior.Name = "cbScPrior"
        Me.cbScPrior.NTSDbField = ""
        Me.cbScPrior.Properties.AutoHeight = False
        Me.cbScPrior.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbScPrior.Properties.DropDownRows = 30
        Me.cbScPrior.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbScPrior.SelectedValue = ""
        Me.cbScPrior.Size = New System.Drawing.Size(113, 20)
        Me.cbScPrior.TabIndex = 36
        Me.cbScPrior.ValueMember = ""
        '
        'cbSc6
        '
        Me.cbSc6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbSc6.DataSource = Nothing
        Me.cbSc6.DisplayMember = ""
        Me.cbSc6.Location = New System.Drawing.Point(494, 247)
        Me.cbSc6.Name = "cbSc6"
        Me.cbSc6.NTSDbField = ""
        Me.cbSc6.Properties.AutoHeight = False
        Me.cbSc6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSc6.Properties.DropDownRows = 30
        Me.cbSc6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbSc6.SelectedValue = ""
        Me.cbSc6.Size = New System.Drawing.Size(91, 20)
        Me.cbSc6.TabIndex = 35
        Me.cbSc6.ValueMember = ""
        '
        'cbSc5
        '
        Me.cbSc5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbSc5.DataSource = Nothing
        Me.cbSc5.DisplayMember = ""
        Me.cbSc5.Location = New System.Drawing.Point(397, 247)
        Me.cbSc5.Name = "cbSc5"
        Me.cbSc5.NTSDbField = ""
        Me.cbSc5.Properties.AutoHeight = False
        Me.cbSc5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSc5.Properties.DropDownRows = 30
        Me.cbSc5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbSc5.SelectedValue = ""
        Me.cbSc5.Size = New System.Drawing.Size(91, 20)
        Me.cbSc5.TabIndex = 34
        Me.cbSc5.ValueMember = ""
        '
        'cbSc4
        '
        Me.cbSc4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbSc4.DataSource = Nothing
        Me.cbSc4.DisplayMember = ""
        Me.cbSc4.Location = New System.Drawing.Point(300, 247)
        Me.cbSc4.Name = "cbSc4"
        Me.cbSc4.NTSDbField = ""
        Me.cbSc4.Properties.AutoHeight = False
        Me.cbSc4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSc4.Properties.DropDownRows = 30
        Me.cbSc4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbSc4.SelectedValue = ""
        Me.cbSc4.Size = New System.Drawing.Size(91, 20)
        Me.cbSc4.TabIndex = 33
        Me.cbSc4.ValueMember = ""
        '
        'cbSc3
        '
        Me.cbSc3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbSc3.DataSource = Nothing
        Me.cbSc3.DisplayMember = ""
        Me.cbSc3.Location = New System.Drawing.Point(203, 247)
        Me.cbSc3.Name = "cbSc3"
        Me.cbSc3.NTSDbField = ""
        Me.cbSc3.Properties.AutoHeight = False
        Me.cbSc3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSc3.Properties.DropDownRows = 30
        Me.cbSc3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbSc3.SelectedValue = ""
        Me.cbSc3.Size = New System.Drawing.Size(91, 20)
        Me.cbSc3.TabIndex = 32
        Me.cbSc3.ValueMember = ""
        '
        'cbSc2
        '
        Me.cbSc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbSc2.DataSource = Nothing
        Me.cbSc2.DisplayMember = ""
        Me.cbSc2.Location = New System.Drawing.Point(106, 247)
        Me.cbSc2.Name = "cbSc2"
        Me.cbSc2.NTSDbField = ""
        Me.cbSc2.Properties.AutoHeight = False
        Me.cbSc2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSc2.Properties.DropDownRows = 30
        Me.cbSc2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbSc2.SelectedValue = ""
        Me.cbSc2.Size = New System.Drawing.Size(91, 20)
        Me.cbSc2.TabIndex = 31
        Me.cbSc2.ValueMember = ""
        '
        'cbSc1
        '
        Me.cbSc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbSc1.DataSource = Nothing
        Me.cbSc1.DisplayMember = ""
        Me.cbSc1.Location = New System.Drawing.Point(9, 247)
        Me.cbSc1.Name = "cbSc1"
        Me.cbSc1.NTSDbField = ""
        Me.cbSc1.Properties.AutoHeight = False
        Me.cbSc1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbSc1.Properties.DropDownRows = 30
        Me.cbSc1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbSc1.SelectedValue = ""
        Me.cbSc1.Size = New System.Drawing.Size(91, 20)
        Me.cbSc1.TabIndex = 30
        Me.cbSc1.ValueMember = ""
        '
        'ckSc6
        '
        Me.ckSc6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSc6.Location = New System.Drawing.Point(9, 132)
        Me.ckSc6.Name = "ckSc6"
        Me.ckSc6.NTSCheckValue = "S"
        Me.ckSc6.NTSUnCheckValue = " "
        Me.ckSc6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSc6.Properties.Appearance.Options.UseBackColor = True
        Me.ckSc6.Properties.AutoHeight = False
        Me.ckSc6.Properties.Caption = "Gestisci sconto F - generico cliente"
        Me.ckSc6.Size = New System.Drawing.Size(203, 19)
        Me.ckSc6.TabIndex = 29
        '
        'ckSc5
        '
        Me.ckSc5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSc5.Location = New System.Drawing.Point(9, 114)
        Me.ckSc5.Name = "ckSc5"
        Me.ckSc5.NTSCheckValue = "S"
        Me.ckSc5.NTSUnCheckValue = " "
        Me.ckSc5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSc5.Properties.Appearance.Options.UseBackColor = True
        Me.ckSc5.Properties.AutoHeight = False
        Me.ckSc5.Properties.Caption = "Gestisci sconto E - generico articolo"
        Me.ckSc5.Size = New System.Drawing.Size(203, 19)
        Me.ckSc5.TabIndex = 28
        '
        'ckSc4
        '
        Me.ckSc4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSc4.Location = New System.Drawing.Point(9, 96)
        Me.ckSc4.Name = "ckSc4"
        Me.ckSc4.NTSCheckValue = "S"
        Me.ckSc4.NTSUnCheckValue = " "
        Me.ckSc4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSc4.Properties.Appearance.Options.UseBackColor = True
        Me.ckSc4.Properties.AutoHeight = False
        Me.ckSc4.Properties.Caption = "Gestisci sconto D - classe articolo / classe cliente"
        Me.ckSc4.Size = New System.Drawing.Size(265, 19)
        Me.ckSc4.TabIndex = 27
        '
        'ckSc3
        '
        Me.ckSc3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSc3.Location = New System.Drawing.Point(9, 78)
        Me.ckSc3.Name = "ckSc3"
        Me.ckSc3.NTSCheckValue = "S"
        Me.ckSc3.NTSUnCheckValue = " "
        Me.ckSc3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSc3.Properties.Appearance.Options.UseBackColor = True
        Me.ckSc3.Properties.AutoHeight = False
        Me.ckSc3.Properties.Caption = "Gestisci sconto C - cliente / classe articolo"
        Me.ckSc3.Size = New System.Drawing.Size(242, 19)
        Me.ckSc3.TabIndex = 26
        '
        'ckSc2
        '
        Me.ckSc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSc2.Location = New System.Drawing.Point(9, 60)
        Me.ckSc2.Name = "ckSc2"
        Me.ckSc2.NTSCheckValue = "S"
        Me.ckSc2.NTSUnCheckValue = " "
        Me.ckSc2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSc2.Properties.Appearance.Options.UseBackColor = True
        Me.ckSc2.Properties.AutoHeight = False
        Me.ckSc2.Properties.Caption = "Gestisci sconto B - articolo / classe cliente"
        Me.ckSc2.Size = New System.Drawing.Size(242, 19)
        Me.ckSc2.TabIndex = 25
        '
        'ckSc1
        '
        Me.ckSc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckSc1.Location = New System.Drawing.Point(9, 42)
        Me.ckSc1.Name = "ckSc1"
        Me.ckSc1.NTSCheckValue = "S"
        Me.ckSc1.NTSUnCheckValue = " "
        Me.ckSc1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckSc1.Properties.Appearance.Options.UseBackColor = True
        Me.ckSc1.Properties.AutoHeight = False
        Me.ckSc1.Properties.Caption = "Gestisci sconto A - specifico cliente / articolo"
        Me.ckSc1.Size = New System.Drawing.Size(242, 19)
        Me.ckSc1.TabIndex = 24
        '
        'NtsTabPage3
        '
        Me.NtsTabPage3.AllowDrop = True
        Me.NtsTabPage3.Controls.Add(Me.pnPag3)
        Me.NtsTabPage3.Enable = True
        Me.NtsTabPage3.Name = "NtsTabPage3"
        Me.NtsTabPage3.Size = New System.Drawing.Size(609, 267)
        Me.NtsTabPage3.Text = "&Altro"
        Me.NtsTabPage3.Tooltip = "Altri Files di Personalizzazione"
        '
        'pnPag3
        '
        Me.pnPag3.AllowDrop = True
        Me.pnPag3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag3.Appearance.Options.UseBackColor = True
        Me.pnPag3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag3.Controls.Add(Me.edTb_maxlencodart)
        Me.pnPag3.Controls.Add(Me.lbTb_maxlencodart)
        Me.pnPag3.Controls.Add(Me.edTb_seriemaxlen)
        Me.pnPag3.Controls.Add(Me.edTb_annopaghe)
        Me.pnPag3.Controls.Add(Me.edTb_anno770)
        Me.pnPag3.Controls.Add(Me.edTb_annodich)
        Me.pnPag3.Controls.Add(Me.cbTb_opz_1)
        Me.pnPag3.Controls.Add(Me.edTb_destcorr)
        Me.pnPag3.Controls.Add(Me.edTb_destresan)
        Me.pnPag3.Controls.Add(Me.edTb_destsedel)
        Me.pnPag3.Controls.Add(Me.edTb_destdomf)
        Me.pnPag3.Controls.Add(Me.ckXx_codditcsc)
        Me.pnPag3.Controls.Add(Me.lbTb_anno770)
        Me.pnPag3.Controls.Add(Me.lbTb_annodich)
        Me.pnPag3.Controls.Add(Me.lbTb_opz_1)
        Me.pnPag3.Controls.Add(Me.lbTb_destcorr)
        Me.pnPag3.Controls.Add(Me.lbTb_destresan)
        Me.pnPag3.Controls.Add(Me.lbTb_destsedel)
        Me.pnPag3.Controls.Add(Me.lbTb_seriemaxlen)
        Me.pnPag3.Controls.Add(Me.lbTb_destdomf)
        Me.pnPag3.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag3.Location = New System.Drawing.Point(0, 0)
        Me.pnPag3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag3.Name = "pnPag3"
        Me.pnPag3.NTSActiveTrasparency = True
        Me.pnPag3.Size = New System.Drawing.Size(609, 273)
        Me.pnPag3.TabIndex = 16
        Me.pnPag3.Text = "NtsPanel1"
        '
        'edTb_maxlencodart
        '
        Me.edTb_maxlencodart.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_maxlencodart.EditValue = "18"
        Me.edTb_maxlencodart.Location = New System.Drawing.Point(276, 188)
        Me.edTb_maxlencodart.Name = "edTb_maxlencodart"
        Me.edTb_maxlencodart.NTSDbField = ""
        Me.edTb_maxlencodart.NTSFormat = "0"
        Me.edTb_maxlencodart.NTSForzaVisZoom = False
        Me.edTb_maxlencodart.NTSOldValue = "18"
        Me.edTb_maxlencodart.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_maxlencodart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_maxlencodart.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_maxlencodart.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_maxlencodart.Properties.AutoHeight = False
        Me.edTb_maxlencodart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_maxlencodart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_maxlencodart.Size = New System.Drawing.Size(25, 20)
        Me.edTb_maxlencodart.TabIndex = 34
        '
        'lbTb_maxlencodart
        '
        Me.lbTb_maxlencodart.AutoSize = True
        Me.lbTb_maxlencodart.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_maxlencodart.Location = New System.Drawing.Point(17, 191)
        Me.lbTb_maxlencodart.Name = "lbTb_maxlencodart"
        Me.lbTb_maxlencodart.NTSDbField = ""
        Me.lbTb_maxlencodart.Size = New System.Drawing.Size(129, 13)
        Me.lbTb_maxlencodart.TabIndex = 33
        Me.lbTb_maxlencodart.Text = "Lunghezza codice articolo"
        Me.lbTb_maxlencodart.Tooltip = ""
        Me.lbTb_maxlencodart.UseMnemonic = False
        '
        'edTb_seriemaxlen
        '
        Me.edTb_seriemaxlen.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_seriemaxlen.EditValue = "1"
        Me.edTb_seriemaxlen.Location = New System.Drawing.Point(276, 166)
        Me.edTb_seriemaxlen.Name = "edTb_seriemaxlen"
        Me.edTb_seriemaxlen.NTSDbField = ""
        Me.edTb_seriemaxlen.NTSFormat = "0"
        Me.edTb_seriemaxlen.NTSForzaVisZoom = False
        Me.edTb_seriemaxlen.NTSOldValue = "1"
        Me.edTb_seriemaxlen.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_seriemaxlen.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_seriemaxlen.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_seriemaxlen.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_seriemaxlen.Properties.AutoHeight = False
        Me.edTb_seriemaxlen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_seriemaxlen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_seriemaxlen.Size = New System.Drawing.Size(25, 20)
        Me.edTb_seriemaxlen.TabIndex = 32
        '
        'edTb_annopaghe
        '
        Me.edTb_annopaghe.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_annopaghe.EditValue = "0"
        Me.edTb_annopaghe.Location = New System.Drawing.Point(363, 144)
        Me.edTb_annopaghe.Name = "edTb_annopaghe"
        Me.edTb_annopaghe.NTSDbField = ""
        Me.edTb_annopaghe.NTSFormat = "0"
        Me.edTb_annopaghe.NTSForzaVisZoom = False
        Me.edTb_annopaghe.NTSOldValue = ""
        Me.edTb_annopaghe.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_annopaghe.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_annopaghe.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_annopaghe.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_annopaghe.Properties.AutoHeight = False
        Me.edTb_annopaghe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_annopaghe.Properties.MaxLength = 65536
        Me.edTb_annopaghe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_annopaghe.Size = New System.Drawing.Size(57, 20)
        Me.edTb_annopaghe.TabIndex = 31
        '
        'edTb_anno770
        '
        Me.edTb_anno770.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_anno770.EditValue = "0"
        Me.edTb_anno770.Location = New System.Drawing.Point(276, 144)
        Me.edTb_anno770.Name = "edTb_anno770"
        Me.edTb_anno770.NTSDbField = ""
        Me.edTb_anno770.NTSFormat = "0"
        Me.edTb_anno770.NTSForzaVisZoom = False
        Me.edTb_anno770.NTSOldValue = ""
        Me.edTb_anno770.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_anno770.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_anno770.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_anno770.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_anno770.Properties.AutoHeight = False
        Me.edTb_anno770.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_anno770.Properties.MaxLength = 65536
        Me.edTb_anno770.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_anno770.Size = New System.Drawing.Size(81, 20)
        Me.edTb_anno770.TabIndex = 30
        '
        'edTb_annodich
        '
        Me.edTb_annodich.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edTb_annodich.EditValue = "0"
        Me.edTb_annodich.Location = New System.Drawing.Point(276, 122)
        Me.edTb_annodich.Name = "edTb_annodich"
        Me.edTb_annodich.NTSDbField = ""
        Me.edTb_annodich.NTSFormat = "0"
        Me.edTb_annodich.NTSForzaVisZoom = False
        Me.edTb_annodich.NTSOldValue = ""
        Me.edTb_annodich.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_annodich.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_annodich.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_annodich.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_annodich.Properties.AutoHeight = False
        Me.edTb_annodich.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_annodich.Properties.MaxLength = 65536
        Me.edTb_annodich.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_annodich.Size = New System.Drawing.Size(81, 20)
        Me.edTb_annodich.TabIndex = 29
        '
        'cbTb_opz_1
        '
        Me.cbTb_opz_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbTb_opz_1.DataSource = Nothing
        Me.cbTb_opz_1.DisplayMember = ""
        Me.cbTb_opz_1.Location = New System.Drawing.Point(276, 100)
        Me.cbTb_opz_1.Name = "cbTb_opz_1"
        Me.cbTb_opz_1.NTSDbField = ""
        Me.cbTb_opz_1.Properties.AutoHeight = False
        Me.cbTb_opz_1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbTb_opz_1.Properties.DropDownRows = 30
        Me.cbTb_opz_1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbTb_opz_1.SelectedValue = ""
        Me.cbTb_opz_1.Size = New System.Drawing.Size(186, 20)
        Me.cbTb_opz_1.TabIndex = 28
        Me.cbTb_opz_1.ValueMember = ""
        '
        'edTb_destcorr
        '
        Me.edTb_destcorr.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_destcorr.EditValue = "0"
        Me.edTb_destcorr.Location = New System.Drawing.Point(276, 78)
        Me.edTb_destcorr.Name = "edTb_destcorr"
        Me.edTb_destcorr.NTSDbField = ""
        Me.edTb_destcorr.NTSFormat = "0"
        Me.edTb_destcorr.NTSForzaVisZoom = False
        Me.edTb_destcorr.NTSOldValue = ""
        Me.edTb_destcorr.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_destcorr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_destcorr.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_destcorr.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_destcorr.Properties.AutoHeight = False
        Me.edTb_destcorr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_destcorr.Properties.MaxLength = 65536
        Me.edTb_destcorr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_destcorr.Size = New System.Drawing.Size(102, 20)
        Me.edTb_destcorr.TabIndex = 27
        '
        'edTb_destresan
        '
        Me.edTb_destresan.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_destresan.EditValue = "0"
        Me.edTb_destresan.Location = New System.Drawing.Point(276, 56)
        Me.edTb_destresan.Name = "edTb_destresan"
        Me.edTb_destresan.NTSDbField = ""
        Me.edTb_destresan.NTSFormat = "0"
        Me.edTb_destresan.NTSForzaVisZoom = False
        Me.edTb_destresan.NTSOldValue = ""
        Me.edTb_destresan.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_destresan.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_destresan.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_destresan.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_destresan.Properties.AutoHeight = False
        Me.edTb_destresan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_destresan.Properties.MaxLength = 65536
        Me.edTb_destresan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_destresan.Size = New System.Drawing.Size(102, 20)
        Me.edTb_destresan.TabIndex = 26
        '
        'edTb_destsedel
        '
        Me.edTb_destsedel.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_destsedel.EditValue = "0"
        Me.edTb_destsedel.Location = New System.Drawing.Point(276, 34)
        Me.edTb_destsedel.Name = "edTb_destsedel"
        Me.edTb_destsedel.NTSDbField = ""
        Me.edTb_destsedel.NTSFormat = "0"
        Me.edTb_destsedel.NTSForzaVisZoom = False
        Me.edTb_destsedel.NTSOldValue = ""
        Me.edTb_destsedel.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_destsedel.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_destsedel.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_destsedel.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_destsedel.Properties.AutoHeight = False
        Me.edTb_destsedel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_destsedel.Properties.MaxLength = 65536
        Me.edTb_destsedel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_destsedel.Size = New System.Drawing.Size(103, 20)
        Me.edTb_destsedel.TabIndex = 25
        '
        'edTb_destdomf
        '
        Me.edTb_destdomf.Cursor = System.Windows.Forms.Cursors.Default
        Me.edTb_destdomf.EditValue = "0"
        Me.edTb_destdomf.Location = New System.Drawing.Point(276, 12)
        Me.edTb_destdomf.Name = "edTb_destdomf"
        Me.edTb_destdomf.NTSDbField = ""
        Me.edTb_destdomf.NTSFormat = "0"
        Me.edTb_destdomf.NTSForzaVisZoom = False
        Me.edTb_destdomf.NTSOldValue = ""
        Me.edTb_destdomf.Properties.Appearance.Options.UseTextOptions = True
        Me.edTb_destdomf.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edTb_destdomf.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edTb_destdomf.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edTb_destdomf.Properties.AutoHeight = False
        Me.edTb_destdomf.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edTb_destdomf.Properties.MaxLength = 65536
        Me.edTb_destdomf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edTb_destdomf.Size = New System.Drawing.Size(103, 20)
        Me.edTb_destdomf.TabIndex = 24
        '
        'ckXx_codditcsc
        '
        Me.ckXx_codditcsc.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckXx_codditcsc.Location = New System.Drawing.Point(20, 218)
        Me.ckXx_codditcsc.Name = "ckXx_codditcsc"
        Me.ckXx_codditcsc.NTSCheckValue = "S"
        Me.ckXx_codditcsc.NTSUnCheckValue = " "
        Me.ckXx_codditcsc.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckXx_codditcsc.Properties.Appearance.Options.UseBackColor = True
        Me.ckXx_codditcsc.Properties.AutoHeight = False
        Me.ckXx_codditcsc.Properties.Caption = "Crea automaticamente contropartite generiche"
        Me.ckXx_codditcsc.Size = New System.Drawing.Size(255, 19)
        Me.ckXx_codditcsc.TabIndex = 23
        Me.ckXx_codditcsc.Visible = False
        '
        'lbTb_anno770
        '
        Me.lbTb_anno770.AutoSize = True
        Me.lbTb_anno770.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_anno770.Location = New System.Drawing.Point(17, 147)
        Me.lbTb_anno770.Name = "lbTb_anno770"
        Me.lbTb_anno770.NTSDbField = ""
        Me.lbTb_anno770.Size = New System.Drawing.Size(226, 13)
        Me.lbTb_anno770.TabIndex = 22
        Me.lbTb_anno770.Text = "Anno corrente dichiarazioni sostituti d'imposta"
        Me.lbTb_anno770.Tooltip = ""
        Me.lbTb_anno770.UseMnemonic = False
        '
        'lbTb_annodich
        '
        Me.lbTb_annodich.AutoSize = True
        Me.lbTb_annodich.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_annodich.Location = New System.Drawing.Point(17, 125)
        Me.lbTb_annodich.Name = "lbTb_annodich"
        Me.lbTb_annodich.NTSDbField = ""
        Me.lbTb_annodich.Size = New System.Drawing.Size(170, 13)
        Me.lbTb_annodich.TabIndex = 21
        Me.lbTb_annodich.Text = "Anno corrente dichiarazioni redditi"
        Me.lbTb_annodich.Tooltip = ""
        Me.lbTb_annodich.UseMnemonic = False
        '
        'lbTb_opz_1
        '
        Me.lbTb_opz_1.AutoSize = True
        Me.lbTb_opz_1.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_opz_1.Location = New System.Drawing.Point(17, 103)
        Me.lbTb_opz_1.Name = "lbTb_opz_1"
        Me.lbTb_opz_1.NTSDbField = ""
        Me.lbTb_opz_1.Size = New System.Drawing.Size(78, 13)
        Me.lbTb_opz_1.TabIndex = 20
        Me.lbTb_opz_1.Text = "Valuta Azienda"
        Me.lbTb_opz_1.Tooltip = ""
        Me.lbTb_opz_1.UseMnemonic = False
        '
        'lbTb_destcorr
        '
        Me.lbTb_destcorr.AutoSize = True
        Me.lbTb_destcorr.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_destcorr.Location = New System.Drawing.Point(17, 81)
        Me.lbTb_destcorr.Name = "lbTb_destcorr"
        Me.lbTb_destcorr.NTSDbField = ""
        Me.lbTb_destcorr.Size = New System.Drawing.Size(163, 13)
        Me.lbTb_destcorr.TabIndex = 19
        Me.lbTb_destcorr.Text = "Luogo esercizio attività all'estero"
        Me.lbTb_destcorr.Tooltip = ""
        Me.lbTb_destcorr.UseMnemonic = False
        '
        'lbTb_destresan
        '
        Me.lbTb_destresan.AutoSize = True
        Me.lbTb_destresan.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_destresan.Location = New System.Drawing.Point(17, 59)
        Me.lbTb_destresan.Name = "lbTb_destresan"
        Me.lbTb_destresan.NTSDbField = ""
        Me.lbTb_destresan.Size = New System.Drawing.Size(155, 13)
        Me.lbTb_destresan.TabIndex = 18
        Me.lbTb_destresan.Text = "Residenza / Sede legale estera"
        Me.lbTb_destresan.Tooltip = ""
        Me.lbTb_destresan.UseMnemonic = False
        '
        'lbTb_destsedel
        '
        Me.lbTb_destsedel.AutoSize = True
    End Sub

End Class
