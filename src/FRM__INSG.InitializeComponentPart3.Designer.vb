Imports SytaVan.CLN__STD
Imports System.Data.SqlClient

Partial Public Class FRM__INSG
    Inherits SytaVan.FRM__CHIL

    'Sezione nascosta con tutto il codice generato automaticamente da Windows Form Designer
#Region " Codice generato da Progettazione Windows Form "

    Private Sub InitializeComponentPart3()
        'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
        'Può essere modificata in Progettazione Windows Form.  
        'Non modificarla nella finestra dell'editor del codice.
        'lbTb_destsedel
        '
        Me.lbTb_destsedel.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_destsedel.Location = New System.Drawing.Point(17, 37)
        Me.lbTb_destsedel.Name = "lbTb_destsedel"
        Me.lbTb_destsedel.NTSDbField = ""
        Me.lbTb_destsedel.Size = New System.Drawing.Size(208, 13)
        Me.lbTb_destsedel.TabIndex = 17
        Me.lbTb_destsedel.Text = "Residenza / Domicilio / Sede legale italiana"
        Me.lbTb_destsedel.Tooltip = ""
        Me.lbTb_destsedel.UseMnemonic = False
        '
        'lbTb_seriemaxlen
        '
        Me.lbTb_seriemaxlen.AutoSize = True
        Me.lbTb_seriemaxlen.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_seriemaxlen.Location = New System.Drawing.Point(17, 169)
        Me.lbTb_seriemaxlen.Name = "lbTb_seriemaxlen"
        Me.lbTb_seriemaxlen.NTSDbField = ""
        Me.lbTb_seriemaxlen.Size = New System.Drawing.Size(247, 13)
        Me.lbTb_seriemaxlen.TabIndex = 16
        Me.lbTb_seriemaxlen.Text = "Lunghezza serie documenti\ordini\scadenze\ecc..."
        Me.lbTb_seriemaxlen.Tooltip = ""
        Me.lbTb_seriemaxlen.UseMnemonic = False
        '
        'lbTb_destdomf
        '
        Me.lbTb_destdomf.AutoSize = True
        Me.lbTb_destdomf.BackColor = System.Drawing.Color.Transparent
        Me.lbTb_destdomf.Location = New System.Drawing.Point(17, 15)
        Me.lbTb_destdomf.Name = "lbTb_destdomf"
        Me.lbTb_destdomf.NTSDbField = ""
        Me.lbTb_destdomf.Size = New System.Drawing.Size(82, 13)
        Me.lbTb_destdomf.TabIndex = 16
        Me.lbTb_destdomf.Text = "Domicilio Fiscale"
        Me.lbTb_destdomf.Tooltip = ""
        Me.lbTb_destdomf.UseMnemonic = False
        '
        'NtsTabPage1
        '
        Me.NtsTabPage1.AllowDrop = True
        Me.NtsTabPage1.Controls.Add(Me.pnPag1)
        Me.NtsTabPage1.Enable = True
        Me.NtsTabPage1.Name = "NtsTabPage1"
        Me.NtsTabPage1.Size = New System.Drawing.Size(609, 267)
        Me.NtsTabPage1.Text = "Moduli &1"
        Me.NtsTabPage1.Tooltip = "Moduli"
        '
        'pnPag1
        '
        Me.pnPag1.AllowDrop = True
        Me.pnPag1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag1.Appearance.Options.UseBackColor = True
        Me.pnPag1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag1.Controls.Add(Me.pnPag1Right)
        Me.pnPag1.Controls.Add(Me.pnPag1Center)
        Me.pnPag1.Controls.Add(Me.pnPag1Left)
        Me.pnPag1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag1.Location = New System.Drawing.Point(0, 0)
        Me.pnPag1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag1.Name = "pnPag1"
        Me.pnPag1.NTSActiveTrasparency = True
        Me.pnPag1.Size = New System.Drawing.Size(609, 273)
        Me.pnPag1.TabIndex = 0
        Me.pnPag1.Text = "NtsPanel1"
        '
        'pnPag1Right
        '
        Me.pnPag1Right.AllowDrop = True
        Me.pnPag1Right.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag1Right.Appearance.Options.UseBackColor = True
        Me.pnPag1Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_15)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_14)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_13)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_12)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_11)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_10)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_9)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_8)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_7)
        Me.pnPag1Right.Controls.Add(Me.ckTb_mod2_6)
        Me.pnPag1Right.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag1Right.Location = New System.Drawing.Point(409, 3)
        Me.pnPag1Right.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag1Right.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag1Right.Name = "pnPag1Right"
        Me.pnPag1Right.NTSActiveTrasparency = True
        Me.pnPag1Right.Size = New System.Drawing.Size(197, 264)
        Me.pnPag1Right.TabIndex = 23
        Me.pnPag1Right.Text = "NtsPanel1"
        '
        'ckTb_mod2_15
        '
        Me.ckTb_mod2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_15.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_mod2_15.Name = "ckTb_mod2_15"
        Me.ckTb_mod2_15.NTSCheckValue = "S"
        Me.ckTb_mod2_15.NTSUnCheckValue = "N"
        Me.ckTb_mod2_15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_15.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_15.Properties.AutoHeight = False
        Me.ckTb_mod2_15.Properties.Caption = "(a disposizione - 2)"
        Me.ckTb_mod2_15.Size = New System.Drawing.Size(123, 19)
        Me.ckTb_mod2_15.TabIndex = 30
        '
        'ckTb_mod2_14
        '
        Me.ckTb_mod2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_14.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_mod2_14.Name = "ckTb_mod2_14"
        Me.ckTb_mod2_14.NTSCheckValue = "S"
        Me.ckTb_mod2_14.NTSUnCheckValue = "N"
        Me.ckTb_mod2_14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_14.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_14.Properties.AutoHeight = False
        Me.ckTb_mod2_14.Properties.Caption = "(a disposizione - 1)"
        Me.ckTb_mod2_14.Size = New System.Drawing.Size(123, 19)
        Me.ckTb_mod2_14.TabIndex = 29
        '
        'ckTb_mod2_13
        '
        Me.ckTb_mod2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_13.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_mod2_13.Name = "ckTb_mod2_13"
        Me.ckTb_mod2_13.NTSCheckValue = "S"
        Me.ckTb_mod2_13.NTSUnCheckValue = "N"
        Me.ckTb_mod2_13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_13.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_13.Properties.AutoHeight = False
        Me.ckTb_mod2_13.Properties.Caption = "Sistema Qualità"
        Me.ckTb_mod2_13.Size = New System.Drawing.Size(104, 19)
        Me.ckTb_mod2_13.TabIndex = 28
        '
        'ckTb_mod2_12
        '
        Me.ckTb_mod2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_12.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_mod2_12.Name = "ckTb_mod2_12"
        Me.ckTb_mod2_12.NTSCheckValue = "S"
        Me.ckTb_mod2_12.NTSUnCheckValue = "N"
        Me.ckTb_mod2_12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_12.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_12.Properties.AutoHeight = False
        Me.ckTb_mod2_12.Properties.Caption = "Configuratore di prodotto"
        Me.ckTb_mod2_12.Size = New System.Drawing.Size(153, 19)
        Me.ckTb_mod2_12.TabIndex = 27
        '
        'ckTb_mod2_11
        '
        Me.ckTb_mod2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_11.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_mod2_11.Name = "ckTb_mod2_11"
        Me.ckTb_mod2_11.NTSCheckValue = "S"
        Me.ckTb_mod2_11.NTSUnCheckValue = "N"
        Me.ckTb_mod2_11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_11.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_11.Properties.AutoHeight = False
        Me.ckTb_mod2_11.Properties.Caption = "RSM"
        Me.ckTb_mod2_11.Size = New System.Drawing.Size(55, 19)
        Me.ckTb_mod2_11.TabIndex = 26
        '
        'ckTb_mod2_10
        '
        Me.ckTb_mod2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_10.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_mod2_10.Name = "ckTb_mod2_10"
        Me.ckTb_mod2_10.NTSCheckValue = "S"
        Me.ckTb_mod2_10.NTSUnCheckValue = "N"
        Me.ckTb_mod2_10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_10.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_10.Properties.AutoHeight = False
        Me.ckTb_mod2_10.Properties.Caption = "(a disposizione - 5)"
        Me.ckTb_mod2_10.Size = New System.Drawing.Size(123, 19)
        Me.ckTb_mod2_10.TabIndex = 25
        '
        'ckTb_mod2_9
        '
        Me.ckTb_mod2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_9.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_mod2_9.Name = "ckTb_mod2_9"
        Me.ckTb_mod2_9.NTSCheckValue = "S"
        Me.ckTb_mod2_9.NTSUnCheckValue = "N"
        Me.ckTb_mod2_9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_9.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_9.Properties.AutoHeight = False
        Me.ckTb_mod2_9.Properties.Caption = "Tesoreria"
        Me.ckTb_mod2_9.Size = New System.Drawing.Size(77, 19)
        Me.ckTb_mod2_9.TabIndex = 24
        '
        'ckTb_mod2_8
        '
        Me.ckTb_mod2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_8.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_mod2_8.Name = "ckTb_mod2_8"
        Me.ckTb_mod2_8.NTSCheckValue = "S"
        Me.ckTb_mod2_8.NTSUnCheckValue = "N"
        Me.ckTb_mod2_8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_8.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_8.Properties.AutoHeight = False
        Me.ckTb_mod2_8.Properties.Caption = "(a disposizione - 4)"
        Me.ckTb_mod2_8.Size = New System.Drawing.Size(123, 19)
        Me.ckTb_mod2_8.TabIndex = 23
        '
        'ckTb_mod2_7
        '
        Me.ckTb_mod2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_7.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_mod2_7.Name = "ckTb_mod2_7"
        Me.ckTb_mod2_7.NTSCheckValue = "S"
        Me.ckTb_mod2_7.NTSUnCheckValue = "N"
        Me.ckTb_mod2_7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_7.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_7.Properties.AutoHeight = False
        Me.ckTb_mod2_7.Properties.Caption = "(a disposizione - 3)"
        Me.ckTb_mod2_7.Size = New System.Drawing.Size(123, 19)
        Me.ckTb_mod2_7.TabIndex = 22
        '
        'ckTb_mod2_6
        '
        Me.ckTb_mod2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_6.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_mod2_6.Name = "ckTb_mod2_6"
        Me.ckTb_mod2_6.NTSCheckValue = "S"
        Me.ckTb_mod2_6.NTSUnCheckValue = "N"
        Me.ckTb_mod2_6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_6.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_6.Properties.AutoHeight = False
        Me.ckTb_mod2_6.Properties.Caption = "Ritenute Acconto"
        Me.ckTb_mod2_6.Size = New System.Drawing.Size(123, 19)
        Me.ckTb_mod2_6.TabIndex = 21
        '
        'pnPag1Center
        '
        Me.pnPag1Center.AllowDrop = True
        Me.pnPag1Center.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag1Center.Appearance.Options.UseBackColor = True
        Me.pnPag1Center.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod2_5)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod2_4)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod2_3)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod2_2)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod2_1)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod_15)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod_14)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod_13)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod_12)
        Me.pnPag1Center.Controls.Add(Me.ckTb_mod_11)
        Me.pnPag1Center.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag1Center.Location = New System.Drawing.Point(206, 3)
        Me.pnPag1Center.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag1Center.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag1Center.Name = "pnPag1Center"
        Me.pnPag1Center.NTSActiveTrasparency = True
        Me.pnPag1Center.Size = New System.Drawing.Size(197, 264)
        Me.pnPag1Center.TabIndex = 22
        Me.pnPag1Center.Text = "NtsPanel1"
        '
        'ckTb_mod2_5
        '
        Me.ckTb_mod2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_5.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_mod2_5.Name = "ckTb_mod2_5"
        Me.ckTb_mod2_5.NTSCheckValue = "S"
        Me.ckTb_mod2_5.NTSUnCheckValue = "N"
        Me.ckTb_mod2_5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_5.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_5.Properties.AutoHeight = False
        Me.ckTb_mod2_5.Properties.Caption = "Generaz. PDF da documenti"
        Me.ckTb_mod2_5.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_mod2_5.TabIndex = 30
        '
        'ckTb_mod2_4
        '
        Me.ckTb_mod2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_4.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_mod2_4.Name = "ckTb_mod2_4"
        Me.ckTb_mod2_4.NTSCheckValue = "S"
        Me.ckTb_mod2_4.NTSUnCheckValue = "N"
        Me.ckTb_mod2_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_4.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_4.Properties.AutoHeight = False
        Me.ckTb_mod2_4.Properties.Caption = "Intrastat"
        Me.ckTb_mod2_4.Size = New System.Drawing.Size(74, 19)
        Me.ckTb_mod2_4.TabIndex = 29
        '
        'ckTb_mod2_3
        '
        Me.ckTb_mod2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_3.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_mod2_3.Name = "ckTb_mod2_3"
        Me.ckTb_mod2_3.NTSCheckValue = "S"
        Me.ckTb_mod2_3.NTSUnCheckValue = "N"
        Me.ckTb_mod2_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_3.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_3.Properties.AutoHeight = False
        Me.ckTb_mod2_3.Properties.Caption = "Project management"
        Me.ckTb_mod2_3.Size = New System.Drawing.Size(137, 19)
        Me.ckTb_mod2_3.TabIndex = 28
        '
        'ckTb_mod2_2
        '
        Me.ckTb_mod2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_2.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_mod2_2.Name = "ckTb_mod2_2"
        Me.ckTb_mod2_2.NTSCheckValue = "S"
        Me.ckTb_mod2_2.NTSUnCheckValue = "N"
        Me.ckTb_mod2_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_2.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_2.Properties.AutoHeight = False
        Me.ckTb_mod2_2.Properties.Caption = "Tentata vendita"
        Me.ckTb_mod2_2.Size = New System.Drawing.Size(109, 19)
        Me.ckTb_mod2_2.TabIndex = 27
        '
        'ckTb_mod2_1
        '
        Me.ckTb_mod2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod2_1.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_mod2_1.Name = "ckTb_mod2_1"
        Me.ckTb_mod2_1.NTSCheckValue = "S"
        Me.ckTb_mod2_1.NTSUnCheckValue = "N"
        Me.ckTb_mod2_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod2_1.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod2_1.Properties.AutoHeight = False
        Me.ckTb_mod2_1.Properties.Caption = "Richiesta d'acquisto"
        Me.ckTb_mod2_1.Size = New System.Drawing.Size(128, 19)
        Me.ckTb_mod2_1.TabIndex = 26
        '
        'ckTb_mod_15
        '
        Me.ckTb_mod_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_15.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_mod_15.Name = "ckTb_mod_15"
        Me.ckTb_mod_15.NTSCheckValue = "S"
        Me.ckTb_mod_15.NTSUnCheckValue = "N"
        Me.ckTb_mod_15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_15.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_15.Properties.AutoHeight = False
        Me.ckTb_mod_15.Properties.Caption = "Import/Export dati"
        Me.ckTb_mod_15.Size = New System.Drawing.Size(128, 19)
        Me.ckTb_mod_15.TabIndex = 25
        '
        'ckTb_mod_14
        '
        Me.ckTb_mod_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_14.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_mod_14.Name = "ckTb_mod_14"
        Me.ckTb_mod_14.NTSCheckValue = "S"
        Me.ckTb_mod_14.NTSUnCheckValue = "N"
        Me.ckTb_mod_14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_14.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_14.Properties.AutoHeight = False
        Me.ckTb_mod_14.Properties.Caption = "Produzione"
        Me.ckTb_mod_14.Size = New System.Drawing.Size(85, 19)
        Me.ckTb_mod_14.TabIndex = 24
        '
        'ckTb_mod_13
        '
        Me.ckTb_mod_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_13.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_mod_13.Name = "ckTb_mod_13"
        Me.ckTb_mod_13.NTSCheckValue = "S"
        Me.ckTb_mod_13.NTSUnCheckValue = "N"
        Me.ckTb_mod_13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_13.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_13.Properties.AutoHeight = False
        Me.ckTb_mod_13.Properties.Caption = "Customer Service"
        Me.ckTb_mod_13.Size = New System.Drawing.Size(128, 19)
        Me.ckTb_mod_13.TabIndex = 23
        '
        'ckTb_mod_12
        '
        Me.ckTb_mod_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_12.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_mod_12.Name = "ckTb_mod_12"
        Me.ckTb_mod_12.NTSCheckValue = "S"
        Me.ckTb_mod_12.NTSUnCheckValue = "N"
        Me.ckTb_mod_12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_12.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_12.Properties.AutoHeight = False
        Me.ckTb_mod_12.Properties.Caption = "Conai"
        Me.ckTb_mod_12.Size = New System.Drawing.Size(65, 19)
        Me.ckTb_mod_12.TabIndex = 22
        '
        'ckTb_mod_11
        '
        Me.ckTb_mod_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_11.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_mod_11.Name = "ckTb_mod_11"
        Me.ckTb_mod_11.NTSCheckValue = "S"
        Me.ckTb_mod_11.NTSUnCheckValue = "N"
        Me.ckTb_mod_11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_11.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_11.Properties.AutoHeight = False
        Me.ckTb_mod_11.Properties.Caption = "Source Extender"
        Me.ckTb_mod_11.Size = New System.Drawing.Size(109, 19)
        Me.ckTb_mod_11.TabIndex = 21
        '
        'pnPag1Left
        '
        Me.pnPag1Left.AllowDrop = True
        Me.pnPag1Left.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag1Left.Appearance.Options.UseBackColor = True
        Me.pnPag1Left.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_10)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_9)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_8)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_7)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_6)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_5)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_4)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_3)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_2)
        Me.pnPag1Left.Controls.Add(Me.ckTb_mod_1)
        Me.pnPag1Left.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag1Left.Location = New System.Drawing.Point(3, 3)
        Me.pnPag1Left.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag1Left.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag1Left.Name = "pnPag1Left"
        Me.pnPag1Left.NTSActiveTrasparency = True
        Me.pnPag1Left.Size = New System.Drawing.Size(197, 264)
        Me.pnPag1Left.TabIndex = 21
        Me.pnPag1Left.Text = "NtsPanel1"
        '
        'ckTb_mod_10
        '
        Me.ckTb_mod_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_10.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_mod_10.Name = "ckTb_mod_10"
        Me.ckTb_mod_10.NTSCheckValue = "S"
        Me.ckTb_mod_10.NTSUnCheckValue = "N"
        Me.ckTb_mod_10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_10.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_10.Properties.AutoHeight = False
        Me.ckTb_mod_10.Properties.Caption = "Verticale 1"
        Me.ckTb_mod_10.Size = New System.Drawing.Size(87, 19)
        Me.ckTb_mod_10.TabIndex = 30
        '
        'ckTb_mod_9
        '
        Me.ckTb_mod_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_9.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_mod_9.Name = "ckTb_mod_9"
        Me.ckTb_mod_9.NTSCheckValue = "S"
        Me.ckTb_mod_9.NTSUnCheckValue = "N"
        Me.ckTb_mod_9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_9.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_9.Properties.AutoHeight = False
        Me.ckTb_mod_9.Properties.Caption = "Cespiti"
        Me.ckTb_mod_9.Size = New System.Drawing.Size(62, 19)
        Me.ckTb_mod_9.TabIndex = 29
        '
        'ckTb_mod_8
        '
        Me.ckTb_mod_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_8.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_mod_8.Name = "ckTb_mod_8"
        Me.ckTb_mod_8.NTSCheckValue = "S"
        Me.ckTb_mod_8.NTSUnCheckValue = "N"
        Me.ckTb_mod_8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_8.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_8.Properties.AutoHeight = False
        Me.ckTb_mod_8.Properties.Caption = "Contabilità Analitica"
        Me.ckTb_mod_8.Size = New System.Drawing.Size(120, 19)
        Me.ckTb_mod_8.TabIndex = 28
        '
        'ckTb_mod_7
        '
        Me.ckTb_mod_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_7.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_mod_7.Name = "ckTb_mod_7"
        Me.ckTb_mod_7.NTSCheckValue = "S"
        Me.ckTb_mod_7.NTSUnCheckValue = "N"
        Me.ckTb_mod_7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_7.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_7.Properties.AutoHeight = False
        Me.ckTb_mod_7.Properties.Caption = "Distinta Base"
        Me.ckTb_mod_7.Size = New System.Drawing.Size(103, 19)
        Me.ckTb_mod_7.TabIndex = 27
        '
        'ckTb_mod_6
        '
        Me.ckTb_mod_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_6.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_mod_6.Name = "ckTb_mod_6"
        Me.ckTb_mod_6.NTSCheckValue = "S"
        Me.ckTb_mod_6.NTSUnCheckValue = "N"
        Me.ckTb_mod_6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_6.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_6.Properties.AutoHeight = False
        Me.ckTb_mod_6.Properties.Caption = "Magazzino"
        Me.ckTb_mod_6.Size = New System.Drawing.Size(87, 19)
        Me.ckTb_mod_6.TabIndex = 26
        '
        'ckTb_mod_5
        '
        Me.ckTb_mod_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_5.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_mod_5.Name = "ckTb_mod_5"
        Me.ckTb_mod_5.NTSCheckValue = "S"
        Me.ckTb_mod_5.NTSUnCheckValue = "N"
        Me.ckTb_mod_5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_5.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_5.Properties.AutoHeight = False
        Me.ckTb_mod_5.Properties.Caption = "Statistiche"
        Me.ckTb_mod_5.Size = New System.Drawing.Size(87, 19)
        Me.ckTb_mod_5.TabIndex = 25
        '
        'ckTb_mod_4
        '
        Me.ckTb_mod_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_4.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_mod_4.Name = "ckTb_mod_4"
        Me.ckTb_mod_4.NTSCheckValue = "S"
        Me.ckTb_mod_4.NTSUnCheckValue = "N"
        Me.ckTb_mod_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_4.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_4.Properties.AutoHeight = False
        Me.ckTb_mod_4.Properties.Caption = "Provvigioni"
        Me.ckTb_mod_4.Size = New System.Drawing.Size(87, 19)
        Me.ckTb_mod_4.TabIndex = 24
        '
        'ckTb_mod_3
        '
        Me.ckTb_mod_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_3.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_mod_3.Name = "ckTb_mod_3"
        Me.ckTb_mod_3.NTSCheckValue = "S"
        Me.ckTb_mod_3.NTSUnCheckValue = "N"
        Me.ckTb_mod_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_3.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_3.Properties.AutoHeight = False
        Me.ckTb_mod_3.Properties.Caption = "Vendite"
        Me.ckTb_mod_3.Size = New System.Drawing.Size(87, 19)
        Me.ckTb_mod_3.TabIndex = 23
        '
        'ckTb_mod_2
        '
        Me.ckTb_mod_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_2.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_mod_2.Name = "ckTb_mod_2"
        Me.ckTb_mod_2.NTSCheckValue = "S"
        Me.ckTb_mod_2.NTSUnCheckValue = "N"
        Me.ckTb_mod_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_2.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_2.Properties.AutoHeight = False
        Me.ckTb_mod_2.Properties.Caption = "Ordini"
        Me.ckTb_mod_2.Size = New System.Drawing.Size(62, 19)
        Me.ckTb_mod_2.TabIndex = 22
        '
        'ckTb_mod_1
        '
        Me.ckTb_mod_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod_1.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_mod_1.Name = "ckTb_mod_1"
        Me.ckTb_mod_1.NTSCheckValue = "S"
        Me.ckTb_mod_1.NTSUnCheckValue = "N"
        Me.ckTb_mod_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod_1.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod_1.Properties.AutoHeight = False
        Me.ckTb_mod_1.Properties.Caption = "Contabilità Generale/semplificata"
        Me.ckTb_mod_1.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_mod_1.TabIndex = 21
        '
        'NtsTabPage2
        '
        Me.NtsTabPage2.AllowDrop = True
        Me.NtsTabPage2.Controls.Add(Me.pnPag2)
        Me.NtsTabPage2.Enable = True
        Me.NtsTabPage2.Name = "NtsTabPage2"
        Me.NtsTabPage2.Size = New System.Drawing.Size(609, 267)
        Me.NtsTabPage2.Text = "Moduli &2"
        Me.NtsTabPage2.Tooltip = "Opzioni Generali"
        '
        'pnPag2
        '
        Me.pnPag2.AllowDrop = True
        Me.pnPag2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag2.Appearance.Options.UseBackColor = True
        Me.pnPag2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag2.Controls.Add(Me.pnPag2Right)
        Me.pnPag2.Controls.Add(Me.pnPag2Center)
        Me.pnPag2.Controls.Add(Me.pnPag2Left)
        Me.pnPag2.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag2.Location = New System.Drawing.Point(0, 0)
        Me.pnPag2.Name = "pnPag2"
        Me.pnPag2.NTSActiveTrasparency = True
        Me.pnPag2.Size = New System.Drawing.Size(609, 273)
        Me.pnPag2.TabIndex = 1
        Me.pnPag2.Text = "NtsPanel1"
        '
        'pnPag2Right
        '
        Me.pnPag2Right.AllowDrop = True
        Me.pnPag2Right.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag2Right.Appearance.Options.UseBackColor = True
        Me.pnPag2Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_15)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_14)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_13)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_12)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_11)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_10)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_9)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_8)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_7)
        Me.pnPag2Right.Controls.Add(Me.ckTb_mod4_6)
        Me.pnPag2Right.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag2Right.Location = New System.Drawing.Point(409, 3)
        Me.pnPag2Right.Name = "pnPag2Right"
        Me.pnPag2Right.NTSActiveTrasparency = True
        Me.pnPag2Right.Size = New System.Drawing.Size(197, 264)
        Me.pnPag2Right.TabIndex = 23
        Me.pnPag2Right.Text = "NtsPanel1"
        '
        'ckTb_mod4_15
        '
        Me.ckTb_mod4_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_15.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_mod4_15.Name = "ckTb_mod4_15"
        Me.ckTb_mod4_15.NTSCheckValue = "S"
        Me.ckTb_mod4_15.NTSUnCheckValue = "N"
        Me.ckTb_mod4_15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_15.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_15.Properties.AutoHeight = False
        Me.ckTb_mod4_15.Properties.Caption = "Moduli Supplementari Partner"
        Me.ckTb_mod4_15.Size = New System.Drawing.Size(162, 19)
        Me.ckTb_mod4_15.TabIndex = 30
        '
        'ckTb_mod4_14
        '
        Me.ckTb_mod4_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_14.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_mod4_14.Name = "ckTb_mod4_14"
        Me.ckTb_mod4_14.NTSCheckValue = "S"
        Me.ckTb_mod4_14.NTSUnCheckValue = "N"
        Me.ckTb_mod4_14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_14.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_14.Properties.AutoHeight = False
        Me.ckTb_mod4_14.Properties.Caption = "(a disposizione - 7)"
        Me.ckTb_mod4_14.Size = New System.Drawing.Size(126, 19)
        Me.ckTb_mod4_14.TabIndex = 29
        '
        'ckTb_mod4_13
        '
        Me.ckTb_mod4_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_13.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_mod4_13.Name = "ckTb_mod4_13"
        Me.ckTb_mod4_13.NTSCheckValue = "S"
        Me.ckTb_mod4_13.NTSUnCheckValue = "N"
        Me.ckTb_mod4_13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_13.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_13.Properties.AutoHeight = False
        Me.ckTb_mod4_13.Properties.Caption = "(a disposizione - 6)"
        Me.ckTb_mod4_13.Size = New System.Drawing.Size(126, 19)
        Me.ckTb_mod4_13.TabIndex = 28
        '
        'ckTb_mod4_12
        '
        Me.ckTb_mod4_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_12.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_mod4_12.Name = "ckTb_mod4_12"
        Me.ckTb_mod4_12.NTSCheckValue = "S"
        Me.ckTb_mod4_12.NTSUnCheckValue = "N"
        Me.ckTb_mod4_12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_12.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_12.Properties.AutoHeight = False
        Me.ckTb_mod4_12.Properties.Caption = "Data-Warehouse"
        Me.ckTb_mod4_12.Size = New System.Drawing.Size(114, 19)
        Me.ckTb_mod4_12.TabIndex = 27
        '
        'ckTb_mod4_11
        '
        Me.ckTb_mod4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_11.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_mod4_11.Name = "ckTb_mod4_11"
        Me.ckTb_mod4_11.NTSCheckValue = "S"
        Me.ckTb_mod4_11.NTSUnCheckValue = "N"
        Me.ckTb_mod4_11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_11.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_11.Properties.AutoHeight = False
        Me.ckTb_mod4_11.Properties.Caption = "Moduli Supplementari Fabrikam"
        Me.ckTb_mod4_11.Size = New System.Drawing.Size(153, 19)
        Me.ckTb_mod4_11.TabIndex = 26
        '
        'ckTb_mod4_10
        '
        Me.ckTb_mod4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_mod4_10.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_mod4_10.Name = "ckTb_mod4_10"
        Me.ckTb_mod4_10.NTSCheckValue = "S"
        Me.ckTb_mod4_10.NTSUnCheckValue = "N"
        Me.ckTb_mod4_10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_mod4_10.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_mod4_10.Properties.AutoHeight = False
        Me.ckTb_mod4_10.Properties.Caption = "BUSNET Frame"
    End Sub

#End Region

End Class
