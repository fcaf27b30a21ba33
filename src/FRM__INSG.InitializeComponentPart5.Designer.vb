Imports System.Data.SqlClient
Imports SytaVan.CLN__STD
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors

Partial Public Class FRM__INSG
	Inherits FRM__CHIL

#Region " Codice generato dalla Progettazione Windows Form "

	Private Sub InitializeComponentPart5()
		'
		'ckTb_modsup_16
		'
        Me.ckTb_modsup_16.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_16.TabIndex = 26
        '
        'ckTb_modsup_15
        '
        Me.ckTb_modsup_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_15.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modsup_15.Name = "ckTb_modsup_15"
        Me.ckTb_modsup_15.NTSCheckValue = "S"
        Me.ckTb_modsup_15.NTSUnCheckValue = "N"
        Me.ckTb_modsup_15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_15.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_15.Properties.AutoHeight = False
        Me.ckTb_modsup_15.Properties.Caption = "Gestione punti vendita recovery"
        Me.ckTb_modsup_15.Size = New System.Drawing.Size(191, 19)
        Me.ckTb_modsup_15.TabIndex = 25
        '
        'ckTb_modsup_14
        '
        Me.ckTb_modsup_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_14.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modsup_14.Name = "ckTb_modsup_14"
        Me.ckTb_modsup_14.NTSCheckValue = "S"
        Me.ckTb_modsup_14.NTSUnCheckValue = "N"
        Me.ckTb_modsup_14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_14.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_14.Properties.AutoHeight = False
        Me.ckTb_modsup_14.Properties.Caption = "Gestione punti vendita extended"
        Me.ckTb_modsup_14.Size = New System.Drawing.Size(191, 19)
        Me.ckTb_modsup_14.TabIndex = 24
        '
        'ckTb_modsup_13
        '
        Me.ckTb_modsup_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_13.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modsup_13.Name = "ckTb_modsup_13"
        Me.ckTb_modsup_13.NTSCheckValue = "S"
        Me.ckTb_modsup_13.NTSUnCheckValue = "N"
        Me.ckTb_modsup_13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_13.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_13.Properties.AutoHeight = False
        Me.ckTb_modsup_13.Properties.Caption = "Gestione punti vendita"
        Me.ckTb_modsup_13.Size = New System.Drawing.Size(145, 19)
        Me.ckTb_modsup_13.TabIndex = 23
        '
        'ckTb_modsup_12
        '
        Me.ckTb_modsup_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_12.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modsup_12.Name = "ckTb_modsup_12"
        Me.ckTb_modsup_12.NTSCheckValue = "S"
        Me.ckTb_modsup_12.NTSUnCheckValue = "N"
        Me.ckTb_modsup_12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_12.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_12.Properties.AutoHeight = False
        Me.ckTb_modsup_12.Properties.Caption = "Tesoreria Extended"
        Me.ckTb_modsup_12.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_12.TabIndex = 22
        '
        'ckTb_modsup_11
        '
        Me.ckTb_modsup_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_11.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modsup_11.Name = "ckTb_modsup_11"
        Me.ckTb_modsup_11.NTSCheckValue = "S"
        Me.ckTb_modsup_11.NTSUnCheckValue = "N"
        Me.ckTb_modsup_11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_11.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_11.Properties.AutoHeight = False
        Me.ckTb_modsup_11.Properties.Caption = "Tesoreria e flussi finanziari"
        Me.ckTb_modsup_11.Size = New System.Drawing.Size(160, 19)
        Me.ckTb_modsup_11.TabIndex = 21
        '
        'pnPag4Left
        '
        Me.pnPag4Left.AllowDrop = True
        Me.pnPag4Left.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag4Left.Appearance.Options.UseBackColor = True
        Me.pnPag4Left.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_10)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_9)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_8)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_7)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_6)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_5)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_4)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_3)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_2)
        Me.pnPag4Left.Controls.Add(Me.ckTb_modsup_1)
        Me.pnPag4Left.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag4Left.Location = New System.Drawing.Point(3, 3)
        Me.pnPag4Left.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag4Left.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag4Left.Name = "pnPag4Left"
        Me.pnPag4Left.NTSActiveTrasparency = True
        Me.pnPag4Left.Size = New System.Drawing.Size(197, 264)
        Me.pnPag4Left.TabIndex = 21
        Me.pnPag4Left.Text = "NtsPanel1"
        '
        'ckTb_modsup_10
        '
        Me.ckTb_modsup_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_10.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modsup_10.Name = "ckTb_modsup_10"
        Me.ckTb_modsup_10.NTSCheckValue = "S"
        Me.ckTb_modsup_10.NTSUnCheckValue = "N"
        Me.ckTb_modsup_10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_10.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_10.Properties.AutoHeight = False
        Me.ckTb_modsup_10.Properties.Caption = "Desktop Consolle"
        Me.ckTb_modsup_10.Size = New System.Drawing.Size(115, 19)
        Me.ckTb_modsup_10.TabIndex = 30
        '
        'ckTb_modsup_9
        '
        Me.ckTb_modsup_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_9.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modsup_9.Name = "ckTb_modsup_9"
        Me.ckTb_modsup_9.NTSCheckValue = "S"
        Me.ckTb_modsup_9.NTSUnCheckValue = "N"
        Me.ckTb_modsup_9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_9.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_9.Properties.AutoHeight = False
        Me.ckTb_modsup_9.Properties.Caption = "Budget e controllo di gestione"
        Me.ckTb_modsup_9.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_9.TabIndex = 29
        '
        'ckTb_modsup_8
        '
        Me.ckTb_modsup_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_8.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modsup_8.Name = "ckTb_modsup_8"
        Me.ckTb_modsup_8.NTSCheckValue = "S"
        Me.ckTb_modsup_8.NTSUnCheckValue = "N"
        Me.ckTb_modsup_8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_8.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_8.Properties.AutoHeight = False
        Me.ckTb_modsup_8.Properties.Caption = "Contabilità Analitica DC"
        Me.ckTb_modsup_8.Size = New System.Drawing.Size(143, 19)
        Me.ckTb_modsup_8.TabIndex = 28
        '
        'ckTb_modsup_7
        '
        Me.ckTb_modsup_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_7.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modsup_7.Name = "ckTb_modsup_7"
        Me.ckTb_modsup_7.NTSCheckValue = "S"
        Me.ckTb_modsup_7.NTSUnCheckValue = "N"
        Me.ckTb_modsup_7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_7.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_7.Properties.AutoHeight = False
        Me.ckTb_modsup_7.Properties.Caption = "Datawarehouse  Extended"
        Me.ckTb_modsup_7.Size = New System.Drawing.Size(158, 19)
        Me.ckTb_modsup_7.TabIndex = 27
        '
        'ckTb_modsup_6
        '
        Me.ckTb_modsup_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_6.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modsup_6.Name = "ckTb_modsup_6"
        Me.ckTb_modsup_6.NTSCheckValue = "S"
        Me.ckTb_modsup_6.NTSUnCheckValue = "N"
        Me.ckTb_modsup_6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_6.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_6.Properties.AutoHeight = False
        Me.ckTb_modsup_6.Properties.Caption = "E-mail integrata"
        Me.ckTb_modsup_6.Size = New System.Drawing.Size(107, 19)
        Me.ckTb_modsup_6.TabIndex = 26
        '
        'ckTb_modsup_5
        '
        Me.ckTb_modsup_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_5.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modsup_5.Name = "ckTb_modsup_5"
        Me.ckTb_modsup_5.NTSCheckValue = "S"
        Me.ckTb_modsup_5.NTSUnCheckValue = "N"
        Me.ckTb_modsup_5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_5.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_5.Properties.AutoHeight = False
        Me.ckTb_modsup_5.Properties.Caption = "......................................"
        Me.ckTb_modsup_5.Size = New System.Drawing.Size(115, 19)
        Me.ckTb_modsup_5.TabIndex = 25
        '
        'ckTb_modsup_4
        '
        Me.ckTb_modsup_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_4.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modsup_4.Name = "ckTb_modsup_4"
        Me.ckTb_modsup_4.NTSCheckValue = "S"
        Me.ckTb_modsup_4.NTSUnCheckValue = "N"
        Me.ckTb_modsup_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_4.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_4.Properties.AutoHeight = False
        Me.ckTb_modsup_4.Properties.Caption = "......................................"
        Me.ckTb_modsup_4.Size = New System.Drawing.Size(85, 19)
        Me.ckTb_modsup_4.TabIndex = 24
        '
        'ckTb_modsup_3
        '
        Me.ckTb_modsup_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_3.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modsup_3.Name = "ckTb_modsup_3"
        Me.ckTb_modsup_3.NTSCheckValue = "S"
        Me.ckTb_modsup_3.NTSUnCheckValue = "N"
        Me.ckTb_modsup_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_3.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_3.Properties.AutoHeight = False
        Me.ckTb_modsup_3.Properties.Caption = "Logistica su palmari"
        Me.ckTb_modsup_3.Size = New System.Drawing.Size(128, 19)
        Me.ckTb_modsup_3.TabIndex = 23
        '
        'ckTb_modsup_2
        '
        Me.ckTb_modsup_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_2.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modsup_2.Name = "ckTb_modsup_2"
        Me.ckTb_modsup_2.NTSCheckValue = "S"
        Me.ckTb_modsup_2.NTSUnCheckValue = "N"
        Me.ckTb_modsup_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_2.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_2.Properties.AutoHeight = False
        Me.ckTb_modsup_2.Properties.Caption = "Controllo ric. merce su palmare"
        Me.ckTb_modsup_2.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsup_2.TabIndex = 22
        '
        'ckTb_modsup_1
        '
        Me.ckTb_modsup_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsup_1.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modsup_1.Name = "ckTb_modsup_1"
        Me.ckTb_modsup_1.NTSCheckValue = "S"
        Me.ckTb_modsup_1.NTSUnCheckValue = "N"
        Me.ckTb_modsup_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsup_1.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsup_1.Properties.AutoHeight = False
        Me.ckTb_modsup_1.Properties.Caption = "Inventari su palmare"
        Me.ckTb_modsup_1.Size = New System.Drawing.Size(128, 19)
        Me.ckTb_modsup_1.TabIndex = 21
        '
        'NtsTabPage5
        '
        Me.NtsTabPage5.AllowDrop = True
        Me.NtsTabPage5.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.NtsTabPage5.Appearance.Header.Options.UseFont = True
        Me.NtsTabPage5.Controls.Add(Me.pnPag5)
        Me.NtsTabPage5.Enable = True
        Me.NtsTabPage5.Name = "NtsTabPage5"
        Me.NtsTabPage5.Size = New System.Drawing.Size(609, 267)
        Me.NtsTabPage5.Text = "Mod Supl Ext"
        Me.NtsTabPage5.Tooltip = "Moduli supplementari Estesi"
        '
        'pnPag5
        '
        Me.pnPag5.AllowDrop = True
        Me.pnPag5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag5.Appearance.Options.UseBackColor = True
        Me.pnPag5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag5.Controls.Add(Me.pnPag5Right)
        Me.pnPag5.Controls.Add(Me.pnPag5Center)
        Me.pnPag5.Controls.Add(Me.pnPag5Left)
        Me.pnPag5.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag5.Location = New System.Drawing.Point(0, 0)
        Me.pnPag5.Name = "pnPag5"
        Me.pnPag5.NTSActiveTrasparency = True
        Me.pnPag5.Size = New System.Drawing.Size(609, 273)
        Me.pnPag5.TabIndex = 3
        Me.pnPag5.Text = "NtsPanel1"
        '
        'pnPag5Right
        '
        Me.pnPag5Right.AllowDrop = True
        Me.pnPag5Right.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag5Right.Appearance.Options.UseBackColor = True
        Me.pnPag5Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_30)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_29)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_28)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_27)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_26)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_25)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_24)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_23)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_22)
        Me.pnPag5Right.Controls.Add(Me.ckTb_modsupext_21)
        Me.pnPag5Right.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag5Right.Location = New System.Drawing.Point(409, 3)
        Me.pnPag5Right.Name = "pnPag5Right"
        Me.pnPag5Right.NTSActiveTrasparency = True
        Me.pnPag5Right.Size = New System.Drawing.Size(197, 264)
        Me.pnPag5Right.TabIndex = 23
        Me.pnPag5Right.Text = "NtsPanel1"
        '
        'ckTb_modsupext_30
        '
        Me.ckTb_modsupext_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_30.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modsupext_30.Name = "ckTb_modsupext_30"
        Me.ckTb_modsupext_30.NTSCheckValue = "S"
        Me.ckTb_modsupext_30.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_30.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_30.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_30.Properties.AutoHeight = False
        Me.ckTb_modsupext_30.Properties.Caption = "......................................"
        Me.ckTb_modsupext_30.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_30.TabIndex = 30
        '
        'ckTb_modsupext_29
        '
        Me.ckTb_modsupext_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_29.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modsupext_29.Name = "ckTb_modsupext_29"
        Me.ckTb_modsupext_29.NTSCheckValue = "S"
        Me.ckTb_modsupext_29.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_29.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_29.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_29.Properties.AutoHeight = False
        Me.ckTb_modsupext_29.Properties.Caption = "......................................"
        Me.ckTb_modsupext_29.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_29.TabIndex = 29
        '
        'ckTb_modsupext_28
        '
        Me.ckTb_modsupext_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_28.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modsupext_28.Name = "ckTb_modsupext_28"
        Me.ckTb_modsupext_28.NTSCheckValue = "S"
        Me.ckTb_modsupext_28.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_28.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_28.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_28.Properties.AutoHeight = False
        Me.ckTb_modsupext_28.Properties.Caption = "......................................"
        Me.ckTb_modsupext_28.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_28.TabIndex = 28
        '
        'ckTb_modsupext_27
        '
        Me.ckTb_modsupext_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_27.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modsupext_27.Name = "ckTb_modsupext_27"
        Me.ckTb_modsupext_27.NTSCheckValue = "S"
        Me.ckTb_modsupext_27.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_27.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_27.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_27.Properties.AutoHeight = False
        Me.ckTb_modsupext_27.Properties.Caption = "......................................"
        Me.ckTb_modsupext_27.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_27.TabIndex = 27
        '
        'ckTb_modsupext_26
        '
        Me.ckTb_modsupext_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_26.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modsupext_26.Name = "ckTb_modsupext_26"
        Me.ckTb_modsupext_26.NTSCheckValue = "S"
        Me.ckTb_modsupext_26.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_26.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_26.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_26.Properties.AutoHeight = False
        Me.ckTb_modsupext_26.Properties.Caption = "......................................"
        Me.ckTb_modsupext_26.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_26.TabIndex = 26
        '
        'ckTb_modsupext_25
        '
        Me.ckTb_modsupext_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_25.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modsupext_25.Name = "ckTb_modsupext_25"
        Me.ckTb_modsupext_25.NTSCheckValue = "S"
        Me.ckTb_modsupext_25.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_25.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_25.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_25.Properties.AutoHeight = False
        Me.ckTb_modsupext_25.Properties.Caption = "......................................"
        Me.ckTb_modsupext_25.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_25.TabIndex = 25
        '
        'ckTb_modsupext_24
        '
        Me.ckTb_modsupext_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_24.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modsupext_24.Name = "ckTb_modsupext_24"
        Me.ckTb_modsupext_24.NTSCheckValue = "S"
        Me.ckTb_modsupext_24.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_24.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_24.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_24.Properties.AutoHeight = False
        Me.ckTb_modsupext_24.Properties.Caption = "......................................"
        Me.ckTb_modsupext_24.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_24.TabIndex = 24
        '
        'ckTb_modsupext_23
        '
        Me.ckTb_modsupext_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_23.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modsupext_23.Name = "ckTb_modsupext_23"
        Me.ckTb_modsupext_23.NTSCheckValue = "S"
        Me.ckTb_modsupext_23.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_23.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_23.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_23.Properties.AutoHeight = False
        Me.ckTb_modsupext_23.Properties.Caption = "......................................"
        Me.ckTb_modsupext_23.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_23.TabIndex = 23
        '
        'ckTb_modsupext_22
        '
        Me.ckTb_modsupext_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_22.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modsupext_22.Name = "ckTb_modsupext_22"
        Me.ckTb_modsupext_22.NTSCheckValue = "S"
        Me.ckTb_modsupext_22.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_22.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_22.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_22.Properties.AutoHeight = False
        Me.ckTb_modsupext_22.Properties.Caption = "......................................"
        Me.ckTb_modsupext_22.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_22.TabIndex = 22
        '
        'ckTb_modsupext_21
        '
        Me.ckTb_modsupext_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_21.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modsupext_21.Name = "ckTb_modsupext_21"
        Me.ckTb_modsupext_21.NTSCheckValue = "S"
        Me.ckTb_modsupext_21.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_21.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_21.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_21.Properties.AutoHeight = False
        Me.ckTb_modsupext_21.Properties.Caption = "......................................"
        Me.ckTb_modsupext_21.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_21.TabIndex = 21
        '
        'pnPag5Center
        '
        Me.pnPag5Center.AllowDrop = True
        Me.pnPag5Center.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag5Center.Appearance.Options.UseBackColor = True
        Me.pnPag5Center.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_20)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_19)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_18)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_17)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_16)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_15)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_14)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_13)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_12)
        Me.pnPag5Center.Controls.Add(Me.ckTb_modsupext_11)
        Me.pnPag5Center.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag5Center.Location = New System.Drawing.Point(206, 3)
        Me.pnPag5Center.Name = "pnPag5Center"
        Me.pnPag5Center.NTSActiveTrasparency = True
        Me.pnPag5Center.Size = New System.Drawing.Size(197, 264)
        Me.pnPag5Center.TabIndex = 22
        Me.pnPag5Center.Text = "NtsPanel1"
        '
        'ckTb_modsupext_20
        '
        Me.ckTb_modsupext_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_20.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modsupext_20.Name = "ckTb_modsupext_20"
        Me.ckTb_modsupext_20.NTSCheckValue = "S"
        Me.ckTb_modsupext_20.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_20.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_20.Properties.AutoHeight = False
        Me.ckTb_modsupext_20.Properties.Caption = "......................................"
        Me.ckTb_modsupext_20.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_20.TabIndex = 30
        '
        'ckTb_modsupext_19
        '
        Me.ckTb_modsupext_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_19.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modsupext_19.Name = "ckTb_modsupext_19"
        Me.ckTb_modsupext_19.NTSCheckValue = "S"
        Me.ckTb_modsupext_19.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_19.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_19.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_19.Properties.AutoHeight = False
        Me.ckTb_modsupext_19.Properties.Caption = "......................................"
        Me.ckTb_modsupext_19.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_19.TabIndex = 29
        '
        'ckTb_modsupext_18
        '
        Me.ckTb_modsupext_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_18.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modsupext_18.Name = "ckTb_modsupext_18"
        Me.ckTb_modsupext_18.NTSCheckValue = "S"
        Me.ckTb_modsupext_18.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_18.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_18.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_18.Properties.AutoHeight = False
        Me.ckTb_modsupext_18.Properties.Caption = "......................................"
        Me.ckTb_modsupext_18.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_18.TabIndex = 28
        '
        'ckTb_modsupext_17
        '
        Me.ckTb_modsupext_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_17.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modsupext_17.Name = "ckTb_modsupext_17"
        Me.ckTb_modsupext_17.NTSCheckValue = "S"
        Me.ckTb_modsupext_17.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_17.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_17.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_17.Properties.AutoHeight = False
        Me.ckTb_modsupext_17.Properties.Caption = "......................................"
        Me.ckTb_modsupext_17.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_17.TabIndex = 27
        '
        'ckTb_modsupext_16
        '
        Me.ckTb_modsupext_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_16.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modsupext_16.Name = "ckTb_modsupext_16"
        Me.ckTb_modsupext_16.NTSCheckValue = "S"
        Me.ckTb_modsupext_16.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_16.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_16.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_16.Properties.AutoHeight = False
        Me.ckTb_modsupext_16.Properties.Caption = "......................................"
        Me.ckTb_modsupext_16.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_16.TabIndex = 26
        '
        'ckTb_modsupext_15
        '
        Me.ckTb_modsupext_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_15.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modsupext_15.Name = "ckTb_modsupext_15"
        Me.ckTb_modsupext_15.NTSCheckValue = "S"
        Me.ckTb_modsupext_15.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_15.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_15.Properties.AutoHeight = False
        Me.ckTb_modsupext_15.Properties.Caption = "......................................"
        Me.ckTb_modsupext_15.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_15.TabIndex = 25
        '
        'ckTb_modsupext_14
        '
        Me.ckTb_modsupext_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_14.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modsupext_14.Name = "ckTb_modsupext_14"
        Me.ckTb_modsupext_14.NTSCheckValue = "S"
        Me.ckTb_modsupext_14.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_14.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_14.Properties.AutoHeight = False
        Me.ckTb_modsupext_14.Properties.Caption = "......................................"
        Me.ckTb_modsupext_14.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_14.TabIndex = 24
        '
        'ckTb_modsupext_13
        '
        Me.ckTb_modsupext_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_13.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modsupext_13.Name = "ckTb_modsupext_13"
        Me.ckTb_modsupext_13.NTSCheckValue = "S"
        Me.ckTb_modsupext_13.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_13.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_13.Properties.AutoHeight = False
        Me.ckTb_modsupext_13.Properties.Caption = "......................................"
        Me.ckTb_modsupext_13.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_13.TabIndex = 23
        '
        'ckTb_modsupext_12
        '
        Me.ckTb_modsupext_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_12.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modsupext_12.Name = "ckTb_modsupext_12"
        Me.ckTb_modsupext_12.NTSCheckValue = "S"
        Me.ckTb_modsupext_12.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_12.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_12.Properties.AutoHeight = False
        Me.ckTb_modsupext_12.Properties.Caption = "......................................"
        Me.ckTb_modsupext_12.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_12.TabIndex = 22
        '
        'ckTb_modsupext_11
        '
        Me.ckTb_modsupext_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_11.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modsupext_11.Name = "ckTb_modsupext_11"
        Me.ckTb_modsupext_11.NTSCheckValue = "S"
        Me.ckTb_modsupext_11.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_11.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_11.Properties.AutoHeight = False
        Me.ckTb_modsupext_11.Properties.Caption = "......................................"
        Me.ckTb_modsupext_11.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_11.TabIndex = 21
        '
        'pnPag5Left
        '
        Me.pnPag5Left.AllowDrop = True
        Me.pnPag5Left.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag5Left.Appearance.Options.UseBackColor = True
        Me.pnPag5Left.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_10)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_9)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_8)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_7)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_6)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_5)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_4)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_3)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_2)
        Me.pnPag5Left.Controls.Add(Me.ckTb_modsupext_1)
        Me.pnPag5Left.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag5Left.Location = New System.Drawing.Point(3, 3)
        Me.pnPag5Left.Name = "pnPag5Left"
        Me.pnPag5Left.NTSActiveTrasparency = True
        Me.pnPag5Left.Size = New System.Drawing.Size(197, 264)
        Me.pnPag5Left.TabIndex = 21
        Me.pnPag5Left.Text = "NtsPanel1"
        '
        'ckTb_modsupext_10
        '
        Me.ckTb_modsupext_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_10.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modsupext_10.Name = "ckTb_modsupext_10"
        Me.ckTb_modsupext_10.NTSCheckValue = "S"
        Me.ckTb_modsupext_10.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_10.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_10.Properties.AutoHeight = False
        Me.ckTb_modsupext_10.Properties.Caption = "......................................"
        Me.ckTb_modsupext_10.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_10.TabIndex = 30
        '
        'ckTb_modsupext_9
        '
        Me.ckTb_modsupext_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_9.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modsupext_9.Name = "ckTb_modsupext_9"
        Me.ckTb_modsupext_9.NTSCheckValue = "S"
        Me.ckTb_modsupext_9.NTSUnCheckValue = "N"
        Me.ckTb_modsupext_9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modsupext_9.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modsupext_9.Properties.AutoHeight = False
        Me.ckTb_modsupext_9.Properties.Caption = "......................................"
        Me.ckTb_modsupext_9.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modsupext_9.TabIndex = 29
        '
        'ckTb_modsupext_8
        '
        Me.ckTb_modsupext_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modsupext_8.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modsupext_8.Name = "ckTb_modsupext_8"
        Me.ckTb_modsupext_8.NTSCheckValue = "S"
        Me.ckTb_modsupext_8.NTSUnCheckValue = "N"
    End Sub

#End Region

End Class
