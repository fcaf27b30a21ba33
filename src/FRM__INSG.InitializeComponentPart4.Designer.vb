Partial Public Class FRM__INSG
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart4()

        Me.ckTb_mod4_10.Size = New System.Drawing.Size(100, 19)
        Me.ckTb_mod4_10.TabIndex = 25
        '
        'ckTb_mod4_9
        '
        Me.ckTb_mod4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_9.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_mod4_9.Name = "ckTb_mod4_9"
        Me.ckTb_mod4_9.NTSCheckValue = "S"
        Me.ckTb_mod4_9.NTSUnCheckValue = "N"
        Me.ckTb_mod4_9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_9.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_9.Properties.AutoHeight = False
        Me.ckTb_mod4_9.Properties.Caption = "......................................"
        Me.ckTb_mod4_9.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_mod4_9.TabIndex = 24
        '
        'ckTb_mod4_8
        '
        Me.ckTb_mod4_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_8.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_mod4_8.Name = "ckTb_mod4_8"
        Me.ckTb_mod4_8.NTSCheckValue = "S"
        Me.ckTb_mod4_8.NTSUnCheckValue = "N"
        Me.ckTb_mod4_8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_8.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_8.Properties.AutoHeight = False
        Me.ckTb_mod4_8.Properties.Caption = "......................................"
        Me.ckTb_mod4_8.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_mod4_8.TabIndex = 23
        '
        'ckTb_mod4_7
        '
        Me.ckTb_mod4_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_7.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_mod4_7.Name = "ckTb_mod4_7"
        Me.ckTb_mod4_7.NTSCheckValue = "S"
        Me.ckTb_mod4_7.NTSUnCheckValue = "N"
        Me.ckTb_mod4_7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_7.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_7.Properties.AutoHeight = False
        Me.ckTb_mod4_7.Properties.Caption = "Produzione Taglie e Colori"
        Me.ckTb_mod4_7.Size = New System.Drawing.Size(162, 19)
        Me.ckTb_mod4_7.TabIndex = 22
        '
        'ckTb_mod4_6
        '
        Me.ckTb_mod4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_6.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_mod4_6.Name = "ckTb_mod4_6"
        Me.ckTb_mod4_6.NTSCheckValue = "S"
        Me.ckTb_mod4_6.NTSUnCheckValue = "N"
        Me.ckTb_mod4_6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_6.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_6.Properties.AutoHeight = False
        Me.ckTb_mod4_6.Properties.Caption = "Elenchi Iva Clienti-Fornitori"
        Me.ckTb_mod4_6.Size = New System.Drawing.Size(162, 19)
        Me.ckTb_mod4_6.TabIndex = 21
        '
        'pnPag2Center
        '
        Me.pnPag2Center.AllowDrop = True
        Me.pnPag2Center.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag2Center.Appearance.Options.UseBackColor = True
        Me.pnPag2Center.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod4_5)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod4_4)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod4_3)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod4_2)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod4_1)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod3_15)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod3_14)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod3_13)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod3_12)
        Me.pnPag2Center.Controls.Add(Me.ckTb_mod3_11)
        Me.pnPag2Center.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag2Center.Location = New System.Drawing.Point(206, 3)
        Me.pnPag2Center.Name = "pnPag2Center"
        Me.pnPag2Center.NTSActiveTrasparency = True
        Me.pnPag2Center.Size = New System.Drawing.Size(197, 264)
        Me.pnPag2Center.TabIndex = 22
        Me.pnPag2Center.Text = "NtsPanel1"
        '
        'ckTb_mod4_5
        '
        Me.ckTb_mod4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_5.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_mod4_5.Name = "ckTb_mod4_5"
        Me.ckTb_mod4_5.NTSCheckValue = "S"
        Me.ckTb_mod4_5.NTSUnCheckValue = "N"
        Me.ckTb_mod4_5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_5.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_5.Properties.AutoHeight = False
        Me.ckTb_mod4_5.Properties.Caption = "Commesse light"
        Me.ckTb_mod4_5.Size = New System.Drawing.Size(109, 19)
        Me.ckTb_mod4_5.TabIndex = 30
        '
        'ckTb_mod4_4
        '
        Me.ckTb_mod4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_4.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_mod4_4.Name = "ckTb_mod4_4"
        Me.ckTb_mod4_4.NTSCheckValue = "S"
        Me.ckTb_mod4_4.NTSUnCheckValue = "N"
        Me.ckTb_mod4_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_4.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_4.Properties.AutoHeight = False
        Me.ckTb_mod4_4.Properties.Caption = "Non Solo Shop"
        Me.ckTb_mod4_4.Size = New System.Drawing.Size(109, 19)
        Me.ckTb_mod4_4.TabIndex = 29
        '
        'ckTb_mod4_3
        '
        Me.ckTb_mod4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_3.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_mod4_3.Name = "ckTb_mod4_3"
        Me.ckTb_mod4_3.NTSCheckValue = "S"
        Me.ckTb_mod4_3.NTSUnCheckValue = "N"
        Me.ckTb_mod4_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_3.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_3.Properties.AutoHeight = False
        Me.ckTb_mod4_3.Properties.Caption = "International"
        Me.ckTb_mod4_3.Size = New System.Drawing.Size(93, 19)
        Me.ckTb_mod4_3.TabIndex = 28
        '
        'ckTb_mod4_2
        '
        Me.ckTb_mod4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_2.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_mod4_2.Name = "ckTb_mod4_2"
        Me.ckTb_mod4_2.NTSCheckValue = "S"
        Me.ckTb_mod4_2.NTSUnCheckValue = "N"
        Me.ckTb_mod4_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_2.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_2.Properties.AutoHeight = False
        Me.ckTb_mod4_2.Properties.Caption = "Verticale 2"
        Me.ckTb_mod4_2.Size = New System.Drawing.Size(88, 19)
        Me.ckTb_mod4_2.TabIndex = 27
        '
        'ckTb_mod4_1
        '
        Me.ckTb_mod4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_1.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_mod4_1.Name = "ckTb_mod4_1"
        Me.ckTb_mod4_1.NTSCheckValue = "S"
        Me.ckTb_mod4_1.NTSUnCheckValue = "N"
        Me.ckTb_mod4_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_1.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_1.Properties.AutoHeight = False
        Me.ckTb_mod4_1.Properties.Caption = "Logistica Extended"
        Me.ckTb_mod4_1.Size = New System.Drawing.Size(128, 19)
        Me.ckTb_mod4_1.TabIndex = 26
        '
        'ckTb_mod3_15
        '
        Me.ckTb_mod3_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_15.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_mod3_15.Name = "ckTb_mod3_15"
        Me.ckTb_mod3_15.NTSCheckValue = "S"
        Me.ckTb_mod3_15.NTSUnCheckValue = "N"
        Me.ckTb_mod3_15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_15.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_15.Properties.AutoHeight = False
        Me.ckTb_mod3_15.Properties.Caption = "F24 BUSINESS"
        Me.ckTb_mod3_15.Size = New System.Drawing.Size(109, 19)
        Me.ckTb_mod3_15.TabIndex = 25
        '
        'ckTb_mod3_14
        '
        Me.ckTb_mod3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_14.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_mod3_14.Name = "ckTb_mod3_14"
        Me.ckTb_mod3_14.NTSCheckValue = "S"
        Me.ckTb_mod3_14.NTSUnCheckValue = "N"
        Me.ckTb_mod3_14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_14.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_14.Properties.AutoHeight = False
        Me.ckTb_mod3_14.Properties.Caption = "Contab. professionisti"
        Me.ckTb_mod3_14.Size = New System.Drawing.Size(141, 19)
        Me.ckTb_mod3_14.TabIndex = 24
        '
        'ckTb_mod3_13
        '
        Me.ckTb_mod3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_13.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_mod3_13.Name = "ckTb_mod3_13"
        Me.ckTb_mod3_13.NTSCheckValue = "S"
        Me.ckTb_mod3_13.NTSUnCheckValue = "N"
        Me.ckTb_mod3_13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_13.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_13.Properties.AutoHeight = False
        Me.ckTb_mod3_13.Properties.Caption = "Magazzino EASY"
        Me.ckTb_mod3_13.Size = New System.Drawing.Size(109, 19)
        Me.ckTb_mod3_13.TabIndex = 23
        '
        'ckTb_mod3_12
        '
        Me.ckTb_mod3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_12.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_mod3_12.Name = "ckTb_mod3_12"
        Me.ckTb_mod3_12.NTSCheckValue = "S"
        Me.ckTb_mod3_12.NTSUnCheckValue = "N"
        Me.ckTb_mod3_12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_12.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_12.Properties.AutoHeight = False
        Me.ckTb_mod3_12.Properties.Caption = "Ordini EASY"
        Me.ckTb_mod3_12.Size = New System.Drawing.Size(88, 19)
        Me.ckTb_mod3_12.TabIndex = 22
        '
        'ckTb_mod3_11
        '
        Me.ckTb_mod3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_11.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_mod3_11.Name = "ckTb_mod3_11"
        Me.ckTb_mod3_11.NTSCheckValue = "S"
        Me.ckTb_mod3_11.NTSUnCheckValue = "N"
        Me.ckTb_mod3_11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_11.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_11.Properties.AutoHeight = False
        Me.ckTb_mod3_11.Properties.Caption = "Contabilità generale EASY"
        Me.ckTb_mod3_11.Size = New System.Drawing.Size(152, 19)
        Me.ckTb_mod3_11.TabIndex = 21
        '
        'pnPag2Left
        '
        Me.pnPag2Left.AllowDrop = True
        Me.pnPag2Left.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag2Left.Appearance.Options.UseBackColor = True
        Me.pnPag2Left.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_10)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_9)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_8)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_7)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_6)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_5)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_4)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_3)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_2)
        Me.pnPag2Left.Controls.Add(Me.ckTb_mod3_1)
        Me.pnPag2Left.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag2Left.Location = New System.Drawing.Point(3, 3)
        Me.pnPag2Left.Name = "pnPag2Left"
        Me.pnPag2Left.NTSActiveTrasparency = True
        Me.pnPag2Left.Size = New System.Drawing.Size(197, 264)
        Me.pnPag2Left.TabIndex = 21
        Me.pnPag2Left.Text = "NtsPanel1"
        '
        'ckTb_mod3_10
        '
        Me.ckTb_mod3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_10.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_mod3_10.Name = "ckTb_mod3_10"
        Me.ckTb_mod3_10.NTSCheckValue = "S"
        Me.ckTb_mod3_10.NTSUnCheckValue = "N"
        Me.ckTb_mod3_10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_10.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_10.Properties.AutoHeight = False
        Me.ckTb_mod3_10.Properties.Caption = "Anagrafiche Generali"
        Me.ckTb_mod3_10.Size = New System.Drawing.Size(133, 19)
        Me.ckTb_mod3_10.TabIndex = 30
        '
        'ckTb_mod3_9
        '
        Me.ckTb_mod3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_9.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_mod3_9.Name = "ckTb_mod3_9"
        Me.ckTb_mod3_9.NTSCheckValue = "S"
        Me.ckTb_mod3_9.NTSUnCheckValue = "N"
        Me.ckTb_mod3_9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_9.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_9.Properties.AutoHeight = False
        Me.ckTb_mod3_9.Properties.Caption = "Telematico Oper. Rilevanti Iva"
        Me.ckTb_mod3_9.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_mod3_9.TabIndex = 29
        '
        'ckTb_mod3_8
        '
        Me.ckTb_mod3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_8.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_mod3_8.Name = "ckTb_mod3_8"
        Me.ckTb_mod3_8.NTSCheckValue = "S"
        Me.ckTb_mod3_8.NTSUnCheckValue = "N"
        Me.ckTb_mod3_8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_8.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_8.Properties.AutoHeight = False
        Me.ckTb_mod3_8.Properties.Caption = "Parcellazione"
        Me.ckTb_mod3_8.Size = New System.Drawing.Size(94, 19)
        Me.ckTb_mod3_8.TabIndex = 28
        '
        'ckTb_mod3_7
        '
        Me.ckTb_mod3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_7.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_mod3_7.Name = "ckTb_mod3_7"
        Me.ckTb_mod3_7.NTSCheckValue = "S"
        Me.ckTb_mod3_7.NTSUnCheckValue = "N"
        Me.ckTb_mod3_7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_7.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_7.Properties.AutoHeight = False
        Me.ckTb_mod3_7.Properties.Caption = "Picking"
        Me.ckTb_mod3_7.Size = New System.Drawing.Size(59, 19)
        Me.ckTb_mod3_7.TabIndex = 27
        '
        'ckTb_mod3_6
        '
        Me.ckTb_mod3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_6.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_mod3_6.Name = "ckTb_mod3_6"
        Me.ckTb_mod3_6.NTSCheckValue = "S"
        Me.ckTb_mod3_6.NTSUnCheckValue = "N"
        Me.ckTb_mod3_6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_6.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_6.Properties.AutoHeight = False
        Me.ckTb_mod3_6.Properties.Caption = "CRM"
        Me.ckTb_mod3_6.Size = New System.Drawing.Size(50, 19)
        Me.ckTb_mod3_6.TabIndex = 26
        '
        'ckTb_mod3_5
        '
        Me.ckTb_mod3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_5.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_mod3_5.Name = "ckTb_mod3_5"
        Me.ckTb_mod3_5.NTSCheckValue = "S"
        Me.ckTb_mod3_5.NTSUnCheckValue = "N"
        Me.ckTb_mod3_5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_5.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_5.Properties.AutoHeight = False
        Me.ckTb_mod3_5.Properties.Caption = "Black List"
        Me.ckTb_mod3_5.Size = New System.Drawing.Size(78, 19)
        Me.ckTb_mod3_5.TabIndex = 25
        '
        'ckTb_mod3_4
        '
        Me.ckTb_mod3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_4.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_mod3_4.Name = "ckTb_mod3_4"
        Me.ckTb_mod3_4.NTSCheckValue = "S"
        Me.ckTb_mod3_4.NTSUnCheckValue = "N"
        Me.ckTb_mod3_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_4.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_4.Properties.AutoHeight = False
        Me.ckTb_mod3_4.Properties.Caption = "Bilancio UE e nota integrativa"
        Me.ckTb_mod3_4.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_mod3_4.TabIndex = 24
        '
        'ckTb_mod3_3
        '
        Me.ckTb_mod3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_3.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_mod3_3.Name = "ckTb_mod3_3"
        Me.ckTb_mod3_3.NTSCheckValue = "S"
        Me.ckTb_mod3_3.NTSUnCheckValue = "N"
        Me.ckTb_mod3_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_3.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_3.Properties.AutoHeight = False
        Me.ckTb_mod3_3.Properties.Caption = "Taglie e colori"
        Me.ckTb_mod3_3.Size = New System.Drawing.Size(94, 19)
        Me.ckTb_mod3_3.TabIndex = 23
        '
        'ckTb_mod3_2
        '
        Me.ckTb_mod3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_2.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_mod3_2.Name = "ckTb_mod3_2"
        Me.ckTb_mod3_2.NTSCheckValue = "S"
        Me.ckTb_mod3_2.NTSUnCheckValue = "N"
        Me.ckTb_mod3_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_2.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_2.Properties.AutoHeight = False
        Me.ckTb_mod3_2.Properties.Caption = "Retail"
        Me.ckTb_mod3_2.Size = New System.Drawing.Size(59, 19)
        Me.ckTb_mod3_2.TabIndex = 22
        '
        'ckTb_mod3_1
        '
        Me.ckTb_mod3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod3_1.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_mod3_1.Name = "ckTb_mod3_1"
        Me.ckTb_mod3_1.NTSCheckValue = "S"
        Me.ckTb_mod3_1.NTSUnCheckValue = "N"
        Me.ckTb_mod3_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod3_1.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod3_1.Properties.AutoHeight = False
        Me.ckTb_mod3_1.Properties.Caption = "Configuratore su distinta neutra"
        Me.ckTb_mod3_1.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_mod3_1.TabIndex = 21
        '
        'NtsTabPage4
        '
        Me.NtsTabPage4.AllowDrop = True
        Me.NtsTabPage4.Controls.Add(Me.pnPag4)
        Me.NtsTabPage4.Enable = True
        Me.NtsTabPage4.Name = "NtsTabPage4"
        Me.NtsTabPage4.Size = New System.Drawing.Size(609, 267)
        Me.NtsTabPage4.Text = "Mod Supl"
        Me.NtsTabPage4.Tooltip = "Moduli supplementari"
        '
        'pnPag4
        '
        Me.pnPag4.AllowDrop = True
        Me.pnPag4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag4.Appearance.Options.UseBackColor = True
        Me.pnPag4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag4.Controls.Add(Me.pnPag4Right)
        Me.pnPag4.Controls.Add(Me.pnPag4Center)
        Me.pnPag4.Controls.Add(Me.pnPag4Left)
        Me.pnPag4.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag4.Location = New System.Drawing.Point(0, 0)
        Me.pnPag4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag4.Name = "pnPag4"
        Me.pnPag4.NTSActiveTrasparency = True
        Me.pnPag4.Size = New System.Drawing.Size(609, 273)
        Me.pnPag4.TabIndex = 2
        Me.pnPag4.Text = "NtsPanel1"
        '
        'pnPag4Right
        '
        Me.pnPag4Right.AllowDrop = True
        Me.pnPag4Right.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag4Right.Appearance.Options.UseBackColor = True
        Me.pnPag4Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_30)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_29)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_28)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_27)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_26)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_25)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_24)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_23)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_22)
        Me.pnPag4Right.Controls.Add(Me.ckTb_modsup_21)
        Me.pnPag4Right.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag4Right.Location = New System.Drawing.Point(409, 3)
        Me.pnPag4Right.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag4Right.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag4Right.Name = "pnPag4Right"
        Me.pnPag4Right.NTSActiveTrasparency = True
        Me.pnPag4Right.Size = New System.Drawing.Size(197, 264)
        Me.pnPag4Right.TabIndex = 23
        Me.pnPag4Right.Text = "NtsPanel1"
        '
        'ckTb_modsup_30
        '
        Me.ckTb_modsup_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_30.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modsup_30.Name = "ckTb_modsup_30"
        Me.ckTb_modsup_30.NTSCheckValue = "S"
        Me.ckTb_modsup_30.NTSUnCheckValue = "N"
        Me.ckTb_modsup_30.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_30.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_30.Properties.AutoHeight = False
        Me.ckTb_modsup_30.Properties.Caption = "Friendly"
        Me.ckTb_modsup_30.Size = New System.Drawing.Size(22, 19)
        Me.ckTb_modsup_30.TabIndex = 30
        Me.ckTb_modsup_30.Visible = False
        '
        'ckTb_modsup_29
        '
        Me.ckTb_modsup_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_29.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modsup_29.Name = "ckTb_modsup_29"
        Me.ckTb_modsup_29.NTSCheckValue = "S"
        Me.ckTb_modsup_29.NTSUnCheckValue = "N"
        Me.ckTb_modsup_29.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_29.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_29.Properties.AutoHeight = False
        Me.ckTb_modsup_29.Properties.Caption = "Smart Business Framework"
        Me.ckTb_modsup_29.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_29.TabIndex = 29
        '
        'ckTb_modsup_28
        '
        Me.ckTb_modsup_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_28.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modsup_28.Name = "ckTb_modsup_28"
        Me.ckTb_modsup_28.NTSCheckValue = "S"
        Me.ckTb_modsup_28.NTSUnCheckValue = "N"
        Me.ckTb_modsup_28.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_28.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_28.Properties.AutoHeight = False
        Me.ckTb_modsup_28.Properties.Caption = "Crystal Reports 64bit server"
        Me.ckTb_modsup_28.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_28.TabIndex = 28
        '
        'ckTb_modsup_27
        '
        Me.ckTb_modsup_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_27.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modsup_27.Name = "ckTb_modsup_27"
        Me.ckTb_modsup_27.NTSCheckValue = "S"
        Me.ckTb_modsup_27.NTSUnCheckValue = "N"
        Me.ckTb_modsup_27.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_27.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_27.Properties.AutoHeight = False
        Me.ckTb_modsup_27.Properties.Caption = "......................................"
        Me.ckTb_modsup_27.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_27.TabIndex = 27
        '
        'ckTb_modsup_26
        '
        Me.ckTb_modsup_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_26.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modsup_26.Name = "ckTb_modsup_26"
        Me.ckTb_modsup_26.NTSCheckValue = "S"
        Me.ckTb_modsup_26.NTSUnCheckValue = "N"
        Me.ckTb_modsup_26.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_26.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_26.Properties.AutoHeight = False
        Me.ckTb_modsup_26.Properties.Caption = "Contratti e Condizioni Commerciali"
        Me.ckTb_modsup_26.Size = New System.Drawing.Size(191, 19)
        Me.ckTb_modsup_26.TabIndex = 26
        '
        'ckTb_modsup_25
        '
        Me.ckTb_modsup_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_25.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modsup_25.Name = "ckTb_modsup_25"
        Me.ckTb_modsup_25.NTSCheckValue = "S"
        Me.ckTb_modsup_25.NTSUnCheckValue = "N"
        Me.ckTb_modsup_25.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_25.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_25.Properties.AutoHeight = False
        Me.ckTb_modsup_25.Properties.Caption = "Customer Service Map View"
        Me.ckTb_modsup_25.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_25.TabIndex = 25
        '
        'ckTb_modsup_24
        '
        Me.ckTb_modsup_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_24.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modsup_24.Name = "ckTb_modsup_24"
        Me.ckTb_modsup_24.NTSCheckValue = "S"
        Me.ckTb_modsup_24.NTSUnCheckValue = "N"
        Me.ckTb_modsup_24.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_24.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_24.Properties.AutoHeight = False
        Me.ckTb_modsup_24.Properties.Caption = "Business For People Guest Ext."
        Me.ckTb_modsup_24.Size = New System.Drawing.Size(191, 19)
        Me.ckTb_modsup_24.TabIndex = 24
        '
        'ckTb_modsup_23
        '
        Me.ckTb_modsup_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_23.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modsup_23.Name = "ckTb_modsup_23"
        Me.ckTb_modsup_23.NTSCheckValue = "S"
        Me.ckTb_modsup_23.NTSUnCheckValue = "N"
        Me.ckTb_modsup_23.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_23.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_23.Properties.AutoHeight = False
        Me.ckTb_modsup_23.Properties.Caption = "Collegamento a e-Commerce"
        Me.ckTb_modsup_23.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_23.TabIndex = 23
        '
        'ckTb_modsup_22
        '
        Me.ckTb_modsup_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_22.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modsup_22.Name = "ckTb_modsup_22"
        Me.ckTb_modsup_22.NTSCheckValue = "S"
        Me.ckTb_modsup_22.NTSUnCheckValue = "N"
        Me.ckTb_modsup_22.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_22.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_22.Properties.AutoHeight = False
        Me.ckTb_modsup_22.Properties.Caption = "Dichiarazione di intenti"
        Me.ckTb_modsup_22.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_22.TabIndex = 22
        '
        'ckTb_modsup_21
        '
        Me.ckTb_modsup_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_21.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modsup_21.Name = "ckTb_modsup_21"
        Me.ckTb_modsup_21.NTSCheckValue = "S"
        Me.ckTb_modsup_21.NTSUnCheckValue = "N"
        Me.ckTb_modsup_21.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_21.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_21.Properties.AutoHeight = False
        Me.ckTb_modsup_21.Properties.Caption = "Pec-mail"
        Me.ckTb_modsup_21.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_21.TabIndex = 21
        '
        'pnPag4Center
        '
        Me.pnPag4Center.AllowDrop = True
        Me.pnPag4Center.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag4Center.Appearance.Options.UseBackColor = True
        Me.pnPag4Center.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_20)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_19)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_18)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_17)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_16)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_15)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_14)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_13)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_12)
        Me.pnPag4Center.Controls.Add(Me.ckTb_modsup_11)
        Me.pnPag4Center.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag4Center.Location = New System.Drawing.Point(206, 3)
        Me.pnPag4Center.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag4Center.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag4Center.Name = "pnPag4Center"
        Me.pnPag4Center.NTSActiveTrasparency = True
        Me.pnPag4Center.Size = New System.Drawing.Size(197, 264)
        Me.pnPag4Center.TabIndex = 22
        Me.pnPag4Center.Text = "NtsPanel1"
        '
        'ckTb_modsup_20
        '
        Me.ckTb_modsup_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_20.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modsup_20.Name = "ckTb_modsup_20"
        Me.ckTb_modsup_20.NTSCheckValue = "S"
        Me.ckTb_modsup_20.NTSUnCheckValue = "N"
        Me.ckTb_modsup_20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_20.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_20.Properties.AutoHeight = False
        Me.ckTb_modsup_20.Properties.Caption = "Analisi Fattibilità Impegni"
        Me.ckTb_modsup_20.Size = New System.Drawing.Size(145, 19)
        Me.ckTb_modsup_20.TabIndex = 30
        '
        'ckTb_modsup_19
        '
        Me.ckTb_modsup_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_19.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modsup_19.Name = "ckTb_modsup_19"
        Me.ckTb_modsup_19.NTSCheckValue = "S"
        Me.ckTb_modsup_19.NTSUnCheckValue = "N"
        Me.ckTb_modsup_19.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_19.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_19.Properties.AutoHeight = False
        Me.ckTb_modsup_19.Properties.Caption = "Bus4People Extented"
        Me.ckTb_modsup_19.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_19.TabIndex = 29
        '
        'ckTb_modsup_18
        '
        Me.ckTb_modsup_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_18.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modsup_18.Name = "ckTb_modsup_18"
        Me.ckTb_modsup_18.NTSCheckValue = "S"
        Me.ckTb_modsup_18.NTSUnCheckValue = "N"
        Me.ckTb_modsup_18.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_18.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_18.Properties.AutoHeight = False
        Me.ckTb_modsup_18.Properties.Caption = "Collegamento a NetPro Classic"
        Me.ckTb_modsup_18.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_18.TabIndex = 28
        '
        'ckTb_modsup_17
        '
        Me.ckTb_modsup_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_17.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modsup_17.Name = "ckTb_modsup_17"
        Me.ckTb_modsup_17.NTSCheckValue = "S"
        Me.ckTb_modsup_17.NTSUnCheckValue = "N"
        Me.ckTb_modsup_17.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_17.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_17.Properties.AutoHeight = False
        Me.ckTb_modsup_17.Properties.Caption = "......................................"
        Me.ckTb_modsup_17.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_17.TabIndex = 27
        '
        'ckTb_modsup_16
        '
        Me.ckTb_modsup_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_16.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modsup_16.Name = "ckTb_modsup_16"
        Me.ckTb_modsup_16.NTSCheckValue = "S"
        Me.ckTb_modsup_16.NTSUnCheckValue = "N"
        Me.ckTb_modsup_16.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_16.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_16.Properties.AutoHeight = False
        Me.ckTb_modsup_16.Properties.Caption = "Gestione incassi/pagam. differiti"

    End Sub

End Class
