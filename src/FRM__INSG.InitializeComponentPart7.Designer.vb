Imports System.Resources
Imports System.ComponentModel
Partial Public Class FRM__INSG
    Inherits FRM__CHIL

    Private Sub InitializeComponentPart7()
        Me.pnPag7Right.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag7Right.Appearance.Options.UseBackColor = True
        Me.pnPag7Right.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_30)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_29)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_28)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_27)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_26)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_25)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_24)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_23)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_22)
        Me.pnPag7Right.Controls.Add(Me.ckTb_modptnext_21)
        Me.pnPag7Right.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag7Right.Location = New System.Drawing.Point(409, 3)
        Me.pnPag7Right.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.pnPag7Right.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag7Right.Name = "pnPag7Right"
        Me.pnPag7Right.NTSActiveTrasparency = True
        Me.pnPag7Right.Size = New System.Drawing.Size(197, 264)
        Me.pnPag7Right.TabIndex = 23
        Me.pnPag7Right.Text = "NtsPanel1"
        '
        'ckTb_modptnext_30
        '
        Me.ckTb_modptnext_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_30.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modptnext_30.Name = "ckTb_modptnext_30"
        Me.ckTb_modptnext_30.NTSCheckValue = "S"
        Me.ckTb_modptnext_30.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_30.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_30.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_30.Properties.AutoHeight = False
        Me.ckTb_modptnext_30.Properties.Caption = "......................................"
        Me.ckTb_modptnext_30.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_30.TabIndex = 30
        '
        'ckTb_modptnext_29
        '
        Me.ckTb_modptnext_29.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_29.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modptnext_29.Name = "ckTb_modptnext_29"
        Me.ckTb_modptnext_29.NTSCheckValue = "S"
        Me.ckTb_modptnext_29.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_29.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_29.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_29.Properties.AutoHeight = False
        Me.ckTb_modptnext_29.Properties.Caption = "......................................"
        Me.ckTb_modptnext_29.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_29.TabIndex = 29
        '
        'ckTb_modptnext_28
        '
        Me.ckTb_modptnext_28.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_28.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modptnext_28.Name = "ckTb_modptnext_28"
        Me.ckTb_modptnext_28.NTSCheckValue = "S"
        Me.ckTb_modptnext_28.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_28.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_28.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_28.Properties.AutoHeight = False
        Me.ckTb_modptnext_28.Properties.Caption = "......................................"
        Me.ckTb_modptnext_28.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_28.TabIndex = 28
        '
        'ckTb_modptnext_27
        '
        Me.ckTb_modptnext_27.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_27.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modptnext_27.Name = "ckTb_modptnext_27"
        Me.ckTb_modptnext_27.NTSCheckValue = "S"
        Me.ckTb_modptnext_27.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_27.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_27.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_27.Properties.AutoHeight = False
        Me.ckTb_modptnext_27.Properties.Caption = "......................................"
        Me.ckTb_modptnext_27.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_27.TabIndex = 27
        '
        'ckTb_modptnext_26
        '
        Me.ckTb_modptnext_26.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_26.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modptnext_26.Name = "ckTb_modptnext_26"
        Me.ckTb_modptnext_26.NTSCheckValue = "S"
        Me.ckTb_modptnext_26.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_26.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_26.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_26.Properties.AutoHeight = False
        Me.ckTb_modptnext_26.Properties.Caption = "......................................"
        Me.ckTb_modptnext_26.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_26.TabIndex = 26
        '
        'ckTb_modptnext_25
        '
        Me.ckTb_modptnext_25.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_25.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modptnext_25.Name = "ckTb_modptnext_25"
        Me.ckTb_modptnext_25.NTSCheckValue = "S"
        Me.ckTb_modptnext_25.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_25.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_25.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_25.Properties.AutoHeight = False
        Me.ckTb_modptnext_25.Properties.Caption = "......................................"
        Me.ckTb_modptnext_25.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_25.TabIndex = 25
        '
        'ckTb_modptnext_24
        '
        Me.ckTb_modptnext_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_24.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modptnext_24.Name = "ckTb_modptnext_24"
        Me.ckTb_modptnext_24.NTSCheckValue = "S"
        Me.ckTb_modptnext_24.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_24.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_24.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_24.Properties.AutoHeight = False
        Me.ckTb_modptnext_24.Properties.Caption = "......................................"
        Me.ckTb_modptnext_24.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_24.TabIndex = 24
        '
        'ckTb_modptnext_23
        '
        Me.ckTb_modptnext_23.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_23.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modptnext_23.Name = "ckTb_modptnext_23"
        Me.ckTb_modptnext_23.NTSCheckValue = "S"
        Me.ckTb_modptnext_23.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_23.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_23.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_23.Properties.AutoHeight = False
        Me.ckTb_modptnext_23.Properties.Caption = "......................................"
        Me.ckTb_modptnext_23.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_23.TabIndex = 23
        '
        'ckTb_modptnext_22
        '
        Me.ckTb_modptnext_22.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_22.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modptnext_22.Name = "ckTb_modptnext_22"
        Me.ckTb_modptnext_22.NTSCheckValue = "S"
        Me.ckTb_modptnext_22.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_22.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_22.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_22.Properties.AutoHeight = False
        Me.ckTb_modptnext_22.Properties.Caption = "......................................"
        Me.ckTb_modptnext_22.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_22.TabIndex = 22
        '
        'ckTb_modptnext_21
        '
        Me.ckTb_modptnext_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_21.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modptnext_21.Name = "ckTb_modptnext_21"
        Me.ckTb_modptnext_21.NTSCheckValue = "S"
        Me.ckTb_modptnext_21.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_21.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_21.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_21.Properties.AutoHeight = False
        Me.ckTb_modptnext_21.Properties.Caption = "......................................"
        Me.ckTb_modptnext_21.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_21.TabIndex = 21
        '
        'pnPag7Center
        '
        Me.pnPag7Center.AllowDrop = True
        Me.pnPag7Center.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag7Center.Appearance.Options.UseBackColor = True
        Me.pnPag7Center.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_20)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_19)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_18)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_17)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_16)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_15)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_14)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_13)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_12)
        Me.pnPag7Center.Controls.Add(Me.ckTb_modptnext_11)
        Me.pnPag7Center.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag7Center.Location = New System.Drawing.Point(206, 3)
        Me.pnPag7Center.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.pnPag7Center.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag7Center.Name = "pnPag7Center"
        Me.pnPag7Center.NTSActiveTrasparency = True
        Me.pnPag7Center.Size = New System.Drawing.Size(197, 264)
        Me.pnPag7Center.TabIndex = 22
        Me.pnPag7Center.Text = "NtsPanel1"
        '
        'ckTb_modptnext_20
        '
        Me.ckTb_modptnext_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_20.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modptnext_20.Name = "ckTb_modptnext_20"
        Me.ckTb_modptnext_20.NTSCheckValue = "S"
        Me.ckTb_modptnext_20.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_20.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_20.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_20.Properties.AutoHeight = False
        Me.ckTb_modptnext_20.Properties.Caption = "......................................"
        Me.ckTb_modptnext_20.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_20.TabIndex = 30
        '
        'ckTb_modptnext_19
        '
        Me.ckTb_modptnext_19.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_19.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modptnext_19.Name = "ckTb_modptnext_19"
        Me.ckTb_modptnext_19.NTSCheckValue = "S"
        Me.ckTb_modptnext_19.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_19.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_19.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_19.Properties.AutoHeight = False
        Me.ckTb_modptnext_19.Properties.Caption = "......................................"
        Me.ckTb_modptnext_19.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_19.TabIndex = 29
        '
        'ckTb_modptnext_18
        '
        Me.ckTb_modptnext_18.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_18.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modptnext_18.Name = "ckTb_modptnext_18"
        Me.ckTb_modptnext_18.NTSCheckValue = "S"
        Me.ckTb_modptnext_18.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_18.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_18.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_18.Properties.AutoHeight = False
        Me.ckTb_modptnext_18.Properties.Caption = "......................................"
        Me.ckTb_modptnext_18.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_18.TabIndex = 28
        '
        'ckTb_modptnext_17
        '
        Me.ckTb_modptnext_17.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_17.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modptnext_17.Name = "ckTb_modptnext_17"
        Me.ckTb_modptnext_17.NTSCheckValue = "S"
        Me.ckTb_modptnext_17.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_17.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_17.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_17.Properties.AutoHeight = False
        Me.ckTb_modptnext_17.Properties.Caption = "......................................"
        Me.ckTb_modptnext_17.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_17.TabIndex = 27
        '
        'ckTb_modptnext_16
        '
        Me.ckTb_modptnext_16.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_16.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modptnext_16.Name = "ckTb_modptnext_16"
        Me.ckTb_modptnext_16.NTSCheckValue = "S"
        Me.ckTb_modptnext_16.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_16.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_16.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_16.Properties.AutoHeight = False
        Me.ckTb_modptnext_16.Properties.Caption = "......................................"
        Me.ckTb_modptnext_16.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_16.TabIndex = 26
        '
        'ckTb_modptnext_15
        '
        Me.ckTb_modptnext_15.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_15.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modptnext_15.Name = "ckTb_modptnext_15"
        Me.ckTb_modptnext_15.NTSCheckValue = "S"
        Me.ckTb_modptnext_15.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_15.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_15.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_15.Properties.AutoHeight = False
        Me.ckTb_modptnext_15.Properties.Caption = "......................................"
        Me.ckTb_modptnext_15.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_15.TabIndex = 25
        '
        'ckTb_modptnext_14
        '
        Me.ckTb_modptnext_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_14.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modptnext_14.Name = "ckTb_modptnext_14"
        Me.ckTb_modptnext_14.NTSCheckValue = "S"
        Me.ckTb_modptnext_14.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_14.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_14.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_14.Properties.AutoHeight = False
        Me.ckTb_modptnext_14.Properties.Caption = "......................................"
        Me.ckTb_modptnext_14.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_14.TabIndex = 24
        '
        'ckTb_modptnext_13
        '
        Me.ckTb_modptnext_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_13.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modptnext_13.Name = "ckTb_modptnext_13"
        Me.ckTb_modptnext_13.NTSCheckValue = "S"
        Me.ckTb_modptnext_13.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_13.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_13.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_13.Properties.AutoHeight = False
        Me.ckTb_modptnext_13.Properties.Caption = "......................................"
        Me.ckTb_modptnext_13.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_13.TabIndex = 23
        '
        'ckTb_modptnext_12
        '
        Me.ckTb_modptnext_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_12.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modptnext_12.Name = "ckTb_modptnext_12"
        Me.ckTb_modptnext_12.NTSCheckValue = "S"
        Me.ckTb_modptnext_12.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_12.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_12.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_12.Properties.AutoHeight = False
        Me.ckTb_modptnext_12.Properties.Caption = "......................................"
        Me.ckTb_modptnext_12.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_12.TabIndex = 22
        '
        'ckTb_modptnext_11
        '
        Me.ckTb_modptnext_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_11.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modptnext_11.Name = "ckTb_modptnext_11"
        Me.ckTb_modptnext_11.NTSCheckValue = "S"
        Me.ckTb_modptnext_11.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_11.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_11.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_11.Properties.AutoHeight = False
        Me.ckTb_modptnext_11.Properties.Caption = "......................................"
        Me.ckTb_modptnext_11.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_11.TabIndex = 21
        '
        'pnPag7Left
        '
        Me.pnPag7Left.AllowDrop = True
        Me.pnPag7Left.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag7Left.Appearance.Options.UseBackColor = True
        Me.pnPag7Left.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_10)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_9)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_8)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_7)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_6)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_5)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_4)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_3)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_2)
        Me.pnPag7Left.Controls.Add(Me.ckTb_modptnext_1)
        Me.pnPag7Left.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnPag7Left.Location = New System.Drawing.Point(3, 3)
        Me.pnPag7Left.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.pnPag7Left.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag7Left.Name = "pnPag7Left"
        Me.pnPag7Left.NTSActiveTrasparency = True
        Me.pnPag7Left.Size = New System.Drawing.Size(197, 264)
        Me.pnPag7Left.TabIndex = 21
        Me.pnPag7Left.Text = "NtsPanel1"
        '
        'ckTb_modptnext_10
        '
        Me.ckTb_modptnext_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_10.Location = New System.Drawing.Point(3, 229)
        Me.ckTb_modptnext_10.Name = "ckTb_modptnext_10"
        Me.ckTb_modptnext_10.NTSCheckValue = "S"
        Me.ckTb_modptnext_10.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_10.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_10.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_10.Properties.AutoHeight = False
        Me.ckTb_modptnext_10.Properties.Caption = "......................................"
        Me.ckTb_modptnext_10.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_10.TabIndex = 30
        '
        'ckTb_modptnext_9
        '
        Me.ckTb_modptnext_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_9.Location = New System.Drawing.Point(3, 205)
        Me.ckTb_modptnext_9.Name = "ckTb_modptnext_9"
        Me.ckTb_modptnext_9.NTSCheckValue = "S"
        Me.ckTb_modptnext_9.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_9.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_9.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_9.Properties.AutoHeight = False
        Me.ckTb_modptnext_9.Properties.Caption = "......................................"
        Me.ckTb_modptnext_9.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_9.TabIndex = 29
        '
        'ckTb_modptnext_8
        '
        Me.ckTb_modptnext_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_8.Location = New System.Drawing.Point(3, 181)
        Me.ckTb_modptnext_8.Name = "ckTb_modptnext_8"
        Me.ckTb_modptnext_8.NTSCheckValue = "S"
        Me.ckTb_modptnext_8.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_8.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_8.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_8.Properties.AutoHeight = False
        Me.ckTb_modptnext_8.Properties.Caption = "......................................"
        Me.ckTb_modptnext_8.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_8.TabIndex = 28
        '
        'ckTb_modptnext_7
        '
        Me.ckTb_modptnext_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_7.Location = New System.Drawing.Point(3, 157)
        Me.ckTb_modptnext_7.Name = "ckTb_modptnext_7"
        Me.ckTb_modptnext_7.NTSCheckValue = "S"
        Me.ckTb_modptnext_7.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_7.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_7.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_7.Properties.AutoHeight = False
        Me.ckTb_modptnext_7.Properties.Caption = "......................................"
        Me.ckTb_modptnext_7.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_7.TabIndex = 27
        '
        'ckTb_modptnext_6
        '
        Me.ckTb_modptnext_6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_6.Location = New System.Drawing.Point(3, 133)
        Me.ckTb_modptnext_6.Name = "ckTb_modptnext_6"
        Me.ckTb_modptnext_6.NTSCheckValue = "S"
        Me.ckTb_modptnext_6.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_6.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_6.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_6.Properties.AutoHeight = False
        Me.ckTb_modptnext_6.Properties.Caption = "......................................"
        Me.ckTb_modptnext_6.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_6.TabIndex = 26
        '
        'ckTb_modptnext_5
        '
        Me.ckTb_modptnext_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_5.Location = New System.Drawing.Point(3, 109)
        Me.ckTb_modptnext_5.Name = "ckTb_modptnext_5"
        Me.ckTb_modptnext_5.NTSCheckValue = "S"
        Me.ckTb_modptnext_5.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_5.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_5.Properties.AutoHeight = False
        Me.ckTb_modptnext_5.Properties.Caption = "......................................"
        Me.ckTb_modptnext_5.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_5.TabIndex = 25
        '
        'ckTb_modptnext_4
        '
        Me.ckTb_modptnext_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_4.Location = New System.Drawing.Point(3, 85)
        Me.ckTb_modptnext_4.Name = "ckTb_modptnext_4"
        Me.ckTb_modptnext_4.NTSCheckValue = "S"
        Me.ckTb_modptnext_4.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_4.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_4.Properties.AutoHeight = False
        Me.ckTb_modptnext_4.Properties.Caption = "......................................"
        Me.ckTb_modptnext_4.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_4.TabIndex = 24
        '
        'ckTb_modptnext_3
        '
        Me.ckTb_modptnext_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_3.Location = New System.Drawing.Point(3, 61)
        Me.ckTb_modptnext_3.Name = "ckTb_modptnext_3"
        Me.ckTb_modptnext_3.NTSCheckValue = "S"
        Me.ckTb_modptnext_3.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_3.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_3.Properties.AutoHeight = False
        Me.ckTb_modptnext_3.Properties.Caption = "......................................"
        Me.ckTb_modptnext_3.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_3.TabIndex = 23
        '
        'ckTb_modptnext_2
        '
        Me.ckTb_modptnext_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_2.Location = New System.Drawing.Point(3, 37)
        Me.ckTb_modptnext_2.Name = "ckTb_modptnext_2"
        Me.ckTb_modptnext_2.NTSCheckValue = "S"
        Me.ckTb_modptnext_2.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_2.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_2.Properties.AutoHeight = False
        Me.ckTb_modptnext_2.Properties.Caption = "......................................"
        Me.ckTb_modptnext_2.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_2.TabIndex = 22
        '
        'ckTb_modptnext_1
        '
        Me.ckTb_modptnext_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckTb_modptnext_1.Location = New System.Drawing.Point(3, 13)
        Me.ckTb_modptnext_1.Name = "ckTb_modptnext_1"
        Me.ckTb_modptnext_1.NTSCheckValue = "S"
        Me.ckTb_modptnext_1.NTSUnCheckValue = "N"
        Me.ckTb_modptnext_1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ckTb_modptnext_1.Properties.Appearance.Options.UseBackColor = True
        Me.ckTb_modptnext_1.Properties.AutoHeight = False
        Me.ckTb_modptnext_1.Properties.Caption = "......................................"
        Me.ckTb_modptnext_1.Size = New System.Drawing.Size(180, 19)
        Me.ckTb_modptnext_1.TabIndex = 21
        '
        'FRM__INSG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(618, 326)
        Me.Controls.Add(Me.tsInsg)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FRM__INSG"
        Me.Text = "INIZIALIZZAZIONE DATABASE AZIENDA"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsInsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsInsg.ResumeLayout(False)
        Me.NtsTabPage8.ResumeLayout(False)
        CType(Me.pnPag8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag8.ResumeLayout(False)
        Me.pnPag8.PerformLayout()
        CType(Me.ckSconGenex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSconClCliDaList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSconSpecNoCum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSconti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbScPrior.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSc6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSc5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSc4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSc3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSc1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSc6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSc5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSc4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSc3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSc2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSc1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage3.ResumeLayout(False)
        CType(Me.pnPag3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag3.ResumeLayout(False)
        Me.pnPag3.PerformLayout()
        CType(Me.edTb_maxlencodart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_seriemaxlen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_annopaghe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_anno770.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_annodich.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTb_opz_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_destcorr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_destresan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_destsedel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edTb_destdomf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckXx_codditcsc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage1.ResumeLayout(False)
        CType(Me.pnPag1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag1.ResumeLayout(False)
        CType(Me.pnPag1Right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag1Right.ResumeLayout(False)
        Me.pnPag1Right.PerformLayout()
        CType(Me.ckTb_mod2_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPag1Center, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag1Center.ResumeLayout(False)
        Me.pnPag1Center.PerformLayout()
        CType(Me.ckTb_mod2_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod2_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPag1Left, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag1Left.ResumeLayout(False)
        Me.pnPag1Left.PerformLayout()
        CType(Me.ckTb_mod_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NtsTabPage2.ResumeLayout(False)
        CType(Me.pnPag2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag2.ResumeLayout(False)
        CType(Me.pnPag2Right, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag2Right.ResumeLayout(False)
        Me.pnPag2Right.PerformLayout()
        CType(Me.ckTb_mod4_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnPag2Center, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPag2Center.ResumeLayout(False)
        Me.pnPag2Center.PerformLayout()
        CType(Me.ckTb_mod4_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod4_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckTb_mod3_15.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
