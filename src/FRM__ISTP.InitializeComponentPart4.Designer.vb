Partial Class FRM__ISTP
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart4()
        Me.edPz_Val14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val14.Properties.AutoHeight = False
        Me.edPz_Val14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val14.Properties.MaxLength = 65536
        Me.edPz_Val14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val14.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val14.TabIndex = 30
        Me.edPz_Val13.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val13.Location = New System.Drawing.Point(498, 71)
        Me.edPz_Val13.Name = "edPz_Val13"
        Me.edPz_Val13.NTSDbField = ""
        Me.edPz_Val13.NTSForzaVisZoom = False
        Me.edPz_Val13.NTSOldValue = ""
        Me.edPz_Val13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val13.Properties.AutoHeight = False
        Me.edPz_Val13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val13.Properties.MaxLength = 65536
        Me.edPz_Val13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val13.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val13.TabIndex = 29
        Me.edPz_Val12.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val12.Location = New System.Drawing.Point(498, 49)
        Me.edPz_Val12.Name = "edPz_Val12"
        Me.edPz_Val12.NTSDbField = ""
        Me.edPz_Val12.NTSForzaVisZoom = False
        Me.edPz_Val12.NTSOldValue = ""
        Me.edPz_Val12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val12.Properties.AutoHeight = False
        Me.edPz_Val12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val12.Properties.MaxLength = 65536
        Me.edPz_Val12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val12.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val12.TabIndex = 28
        Me.edPz_Val11.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val11.Location = New System.Drawing.Point(498, 27)
        Me.edPz_Val11.Name = "edPz_Val11"
        Me.edPz_Val11.NTSDbField = ""
        Me.edPz_Val11.NTSForzaVisZoom = False
        Me.edPz_Val11.NTSOldValue = ""
        Me.edPz_Val11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val11.Properties.AutoHeight = False
        Me.edPz_Val11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val11.Properties.MaxLength = 65536
        Me.edPz_Val11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val11.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val11.TabIndex = 27
        Me.cbPz_Op15.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op15.DataSource = Nothing
        Me.cbPz_Op15.DisplayMember = ""
        Me.cbPz_Op15.Location = New System.Drawing.Point(418, 115)
        Me.cbPz_Op15.Name = "cbPz_Op15"
        Me.cbPz_Op15.NTSDbField = ""
        Me.cbPz_Op15.Properties.AutoHeight = False
        Me.cbPz_Op15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op15.Properties.DropDownRows = 30
        Me.cbPz_Op15.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Op15.SelectedValue = ""
        Me.cbPz_Op15.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op15.TabIndex = 26
        Me.cbPz_Op15.ValueMember = ""
        Me.cbPz_Op14.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op14.DataSource = Nothing
        Me.cbPz_Op14.DisplayMember = ""
        Me.cbPz_Op14.Location = New System.Drawing.Point(418, 93)
        Me.cbPz_Op14.Name = "cbPz_Op14"
        Me.cbPz_Op14.NTSDbField = ""
        Me.cbPz_Op14.Properties.AutoHeight = False
        Me.cbPz_Op14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op14.Properties.DropDownRows = 30
        Me.cbPz_Op14.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Op14.SelectedValue = ""
        Me.cbPz_Op14.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op14.TabIndex = 25
        Me.cbPz_Op14.ValueMember = ""
        Me.cbPz_Op13.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op13.DataSource = Nothing
        Me.cbPz_Op13.DisplayMember = ""
        Me.cbPz_Op13.Location = New System.Drawing.Point(418, 71)
        Me.cbPz_Op13.Name = "cbPz_Op13"
        Me.cbPz_Op13.NTSDbField = ""
        Me.cbPz_Op13.Properties.AutoHeight = False
        Me.cbPz_Op13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op13.Properties.DropDownRows = 30
        Me.cbPz_Op13.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Op13.SelectedValue = ""
        Me.cbPz_Op13.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op13.TabIndex = 24
        Me.cbPz_Op13.ValueMember = ""
        Me.cbPz_Op12.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op12.DataSource = Nothing
        Me.cbPz_Op12.DisplayMember = ""
        Me.cbPz_Op12.Location = New System.Drawing.Point(418, 49)
        Me.cbPz_Op12.Name = "cbPz_Op12"
        Me.cbPz_Op12.NTSDbField = ""
        Me.cbPz_Op12.Properties.AutoHeight = False
        Me.cbPz_Op12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op12.Properties.DropDownRows = 30
        Me.cbPz_Op12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Op12.SelectedValue = ""
        Me.cbPz_Op12.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op12.TabIndex = 23
        Me.cbPz_Op12.ValueMember = ""
        Me.cbPz_Op11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op11.DataSource = Nothing
        Me.cbPz_Op11.DisplayMember = ""
        Me.cbPz_Op11.Location = New System.Drawing.Point(418, 27)
        Me.cbPz_Op11.Name = "cbPz_Op11"
        Me.cbPz_Op11.NTSDbField = ""
        Me.cbPz_Op11.Properties.AutoHeight = False
        Me.cbPz_Op11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op11.Properties.DropDownRows = 30
        Me.cbPz_Op11.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Op11.SelectedValue = ""
        Me.cbPz_Op11.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op11.TabIndex = 22
        Me.cbPz_Op11.ValueMember = ""
        Me.cbPz_Tipo15.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo15.DataSource = Nothing
        Me.cbPz_Tipo15.DisplayMember = ""
        Me.cbPz_Tipo15.Location = New System.Drawing.Point(332, 115)
        Me.cbPz_Tipo15.Name = "cbPz_Tipo15"
        Me.cbPz_Tipo15.NTSDbField = ""
        Me.cbPz_Tipo15.Properties.AutoHeight = False
        Me.cbPz_Tipo15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo15.Properties.DropDownRows = 30
        Me.cbPz_Tipo15.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Tipo15.SelectedValue = ""
        Me.cbPz_Tipo15.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo15.TabIndex = 21
        Me.cbPz_Tipo15.ValueMember = ""
        Me.cbPz_Tipo14.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo14.DataSource = Nothing
        Me.cbPz_Tipo14.DisplayMember = ""
        Me.cbPz_Tipo14.Location = New System.Drawing.Point(332, 93)
        Me.cbPz_Tipo14.Name = "cbPz_Tipo14"
        Me.cbPz_Tipo14.NTSDbField = ""
        Me.cbPz_Tipo14.Properties.AutoHeight = False
        Me.cbPz_Tipo14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo14.Properties.DropDownRows = 30
        Me.cbPz_Tipo14.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Tipo14.SelectedValue = ""
        Me.cbPz_Tipo14.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo14.TabIndex = 20
        Me.cbPz_Tipo14.ValueMember = ""
        Me.cbPz_Tipo13.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo13.DataSource = Nothing
        Me.cbPz_Tipo13.DisplayMember = ""
        Me.cbPz_Tipo13.Location = New System.Drawing.Point(332, 71)
        Me.cbPz_Tipo13.Name = "cbPz_Tipo13"
        Me.cbPz_Tipo13.NTSDbField = ""
        Me.cbPz_Tipo13.Properties.AutoHeight = False
        Me.cbPz_Tipo13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo13.Properties.DropDownRows = 30
        Me.cbPz_Tipo13.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Tipo13.SelectedValue = ""
        Me.cbPz_Tipo13.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo13.TabIndex = 19
        Me.cbPz_Tipo13.ValueMember = ""
        Me.cbPz_Tipo12.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo12.DataSource = Nothing
        Me.cbPz_Tipo12.DisplayMember = ""
        Me.cbPz_Tipo12.Location = New System.Drawing.Point(332, 49)
        Me.cbPz_Tipo12.Name = "cbPz_Tipo12"
        Me.cbPz_Tipo12.NTSDbField = ""
        Me.cbPz_Tipo12.Properties.AutoHeight = False
        Me.cbPz_Tipo12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo12.Properties.DropDownRows = 30
        Me.cbPz_Tipo12.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Tipo12.SelectedValue = ""
        Me.cbPz_Tipo12.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo12.TabIndex = 18
        Me.cbPz_Tipo12.ValueMember = ""
        Me.cbPz_Tipo11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo11.DataSource = Nothing
        Me.cbPz_Tipo11.DisplayMember = ""
        Me.cbPz_Tipo11.Location = New System.Drawing.Point(332, 27)
        Me.cbPz_Tipo11.Name = "cbPz_Tipo11"
        Me.cbPz_Tipo11.NTSDbField = ""
        Me.cbPz_Tipo11.Properties.AutoHeight = False
        Me.cbPz_Tipo11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo11.Properties.DropDownRows = 30
        Me.cbPz_Tipo11.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbPz_Tipo11.SelectedValue = ""
        Me.cbPz_Tipo11.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo11.TabIndex = 17
        Me.cbPz_Tipo11.ValueMember = ""
        Me.edPz_Column15.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column15.Location = New System.Drawing.Point(188, 115)
        Me.edPz_Column15.Name = "edPz_Column15"
        Me.edPz_Column15.NTSDbField = ""
        Me.edPz_Column15.NTSForzaVisZoom = False
        Me.edPz_Column15.NTSOldValue = ""
        Me.edPz_Column15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column15.Properties.AutoHeight = False
        Me.edPz_Column15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column15.Properties.MaxLength = 65536
        Me.edPz_Column15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column15.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column15.TabIndex = 16
        Me.edPz_Column14.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column14.Location = New System.Drawing.Point(188, 93)
        Me.edPz_Column14.Name = "edPz_Column14"
        Me.edPz_Column14.NTSDbField = ""
        Me.edPz_Column14.NTSForzaVisZoom = False
        Me.edPz_Column14.NTSOldValue = ""
        Me.edPz_Column14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column14.Properties.AutoHeight = False
        Me.edPz_Column14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column14.Properties.MaxLength = 65536
        Me.edPz_Column14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column14.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column14.TabIndex = 15
        Me.edPz_Column13.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column13.Location = New System.Drawing.Point(188, 71)
        Me.edPz_Column13.Name = "edPz_Column13"
        Me.edPz_Column13.NTSDbField = ""
        Me.edPz_Column13.NTSForzaVisZoom = False
        Me.edPz_Column13.NTSOldValue = ""
        Me.edPz_Column13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column13.Properties.AutoHeight = False
        Me.edPz_Column13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column13.Properties.MaxLength = 65536
        Me.edPz_Column13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column13.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column13.TabIndex = 14
        Me.edPz_Column12.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column12.Location = New System.Drawing.Point(188, 49)
        Me.edPz_Column12.Name = "edPz_Column12"
        Me.edPz_Column12.NTSDbField = ""
        Me.edPz_Column12.NTSForzaVisZoom = False
        Me.edPz_Column12.NTSOldValue = ""
        Me.edPz_Column12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column12.Properties.AutoHeight = False
        Me.edPz_Column12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column12.Properties.MaxLength = 65536
        Me.edPz_Column12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column12.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column12.TabIndex = 13
        Me.edPz_Column11.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column11.Location = New System.Drawing.Point(188, 27)
        Me.edPz_Column11.Name = "edPz_Column11"
        Me.edPz_Column11.NTSDbField = ""
        Me.edPz_Column11.NTSForzaVisZoom = False
        Me.edPz_Column11.NTSOldValue = ""
        Me.edPz_Column11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column11.Properties.AutoHeight = False
        Me.edPz_Column11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column11.Properties.MaxLength = 65536
        Me.edPz_Column11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column11.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column11.TabIndex = 12
        Me.lbPz_Descam11.AutoSize = True
        Me.lbPz_Descam11.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Descam11.Location = New System.Drawing.Point(20, 9)
        Me.lbPz_Descam11.Name = "lbPz_Descam11"
        Me.lbPz_Descam11.NTSDbField = ""
        Me.lbPz_Descam11.Size = New System.Drawing.Size(97, 13)
        Me.lbPz_Descam11.TabIndex = 11
        Me.lbPz_Descam11.Text = "Descrizione Campo"
        Me.lbPz_Descam11.Tooltip = ""
        Me.lbPz_Descam11.UseMnemonic = False
        Me.edPz_Descam15.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam15.Location = New System.Drawing.Point(23, 115)
        Me.edPz_Descam15.Name = "edPz_Descam15"
        Me.edPz_Descam15.NTSDbField = ""
        Me.edPz_Descam15.NTSForzaVisZoom = False
        Me.edPz_Descam15.NTSOldValue = ""
        Me.edPz_Descam15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam15.Properties.AutoHeight = False
        Me.edPz_Descam15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam15.Properties.MaxLength = 65536
        Me.edPz_Descam15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam15.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam15.TabIndex = 10
        Me.edPz_Descam14.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam14.Location = New System.Drawing.Point(23, 93)
        Me.edPz_Descam14.Name = "edPz_Descam14"
        Me.edPz_Descam14.NTSDbField = ""
        Me.edPz_Descam14.NTSForzaVisZoom = False
        Me.edPz_Descam14.NTSOldValue = ""
        Me.edPz_Descam14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam14.Properties.AutoHeight = False
        Me.edPz_Descam14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam14.Properties.MaxLength = 65536
        Me.edPz_Descam14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam14.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam14.TabIndex = 9
        Me.edPz_Descam13.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam13.Location = New System.Drawing.Point(23, 71)
        Me.edPz_Descam13.Name = "edPz_Descam13"
        Me.edPz_Descam13.NTSDbField = ""
        Me.edPz_Descam13.NTSForzaVisZoom = False
        Me.edPz_Descam13.NTSOldValue = ""
        Me.edPz_Descam13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam13.Properties.AutoHeight = False
        Me.edPz_Descam13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam13.Properties.MaxLength = 65536
        Me.edPz_Descam13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam13.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam13.TabIndex = 8
        Me.edPz_Descam12.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam12.Location = New System.Drawing.Point(23, 49)
        Me.edPz_Descam12.Name = "edPz_Descam12"
        Me.edPz_Descam12.NTSDbField = ""
        Me.edPz_Descam12.NTSForzaVisZoom = False
        Me.edPz_Descam12.NTSOldValue = ""
        Me.edPz_Descam12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam12.Properties.AutoHeight = False
        Me.edPz_Descam12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam12.Properties.MaxLength = 65536
        Me.edPz_Descam12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam12.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam12.TabIndex = 7
        Me.edPz_Descam11.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam11.Location = New System.Drawing.Point(23, 27)
        Me.edPz_Descam11.Name = "edPz_Descam11"
        Me.edPz_Descam11.NTSDbField = ""
        Me.edPz_Descam11.NTSForzaVisZoom = False
        Me.edPz_Descam11.NTSOldValue = ""
        Me.edPz_Descam11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam11.Properties.AutoHeight = False
        Me.edPz_Descam11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam11.Properties.MaxLength = 65536
        Me.edPz_Descam11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam11.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam11.TabIndex = 6
        Me.NtsTabPage4.AllowDrop = True
        Me.NtsTabPage4.Controls.Add(Me.NtsPanel1)
        Me.NtsTabPage4.Enable = True
        Me.NtsTabPage4.Name = "NtsTabPage4"
        Me.NtsTabPage4.Size = New System.Drawing.Size(631, 140)
        Me.NtsTabPage4.Text = "&4 Filtri Subquery"
        Me.NtsPanel1.AllowDrop = True
        Me.NtsPanel1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NtsPanel1.Appearance.Options.UseBackColor = True
        Me.NtsPanel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.NtsPanel1.Controls.Add(Me.lbPz_Vals1)
        Me.NtsPanel1.Controls.Add(Me.lbPz_Ops1)
        Me.NtsPanel1.Controls.Add(Me.lbPz_Tipos1)
        Me.NtsPanel1.Controls.Add(Me.lbPz_Columns1)
        Me.NtsPanel1.Controls.Add(Me.lbSubQ5)
        Me.NtsPanel1.Controls.Add(Me.lbSubQ4)
        Me.NtsPanel1.Controls.Add(Me.lbSubQ3)
        Me.NtsPanel1.Controls.Add(Me.lbSubQ2)
        Me.NtsPanel1.Controls.Add(Me.lbSubQ1)
        Me.NtsPanel1.Controls.Add(Me.cmdnFiltros5)
        Me.NtsPanel1.Controls.Add(Me.cmdnFiltros4)
        Me.NtsPanel1.Controls.Add(Me.cmdnFiltros3)
        Me.NtsPanel1.Controls.Add(Me.cmdnFiltros2)
        Me.NtsPanel1.Controls.Add(Me.cmdnFiltros1)
        Me.NtsPanel1.Controls.Add(Me.edPz_Vals5)
        Me.NtsPanel1.Controls.Add(Me.edPz_Vals4)
        Me.NtsPanel1.Controls.Add(Me.edPz_Vals3)
        Me.NtsPanel1.Controls.Add(Me.edPz_Vals2)
        Me.NtsPanel1.Controls.Add(Me.edPz_Vals1)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Ops5)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Ops4)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Ops3)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Ops2)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Ops1)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Tipos5)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Tipos4)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Tipos3)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Tipos2)
        Me.NtsPanel1.Controls.Add(Me.cbPz_Tipos1)
        Me.NtsPanel1.Controls.Add(Me.edPz_Columns5)
        Me.NtsPanel1.Controls.Add(Me.edPz_Columns4)
        Me.NtsPanel1.Controls.Add(Me.edPz_Columns3)
        Me.NtsPanel1.Controls.Add(Me.edPz_Columns2)
        Me.NtsPanel1.Controls.Add(Me.edPz_Columns1)
        Me.NtsPanel1.Controls.Add(Me.lbPz_Descams1)
        Me.NtsPanel1.Controls.Add(Me.edPz_Descams5)
        Me.NtsPanel1.Controls.Add(Me.edPz_Descams4)
        Me.NtsPanel1.Controls.Add(Me.edPz_Descams3)
        Me.NtsPanel1.Controls.Add(Me.edPz_Descams2)
        Me.NtsPanel1.Controls.Add(Me.edPz_Descams1)
        Me.NtsPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NtsPanel1.Location = New System.Drawing.Point(0, 0)
        Me.NtsPanel1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.NtsPanel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NtsPanel1.Name = "NtsPanel1"
        Me.NtsPanel1.NTSActiveTrasparency = True
        Me.NtsPanel1.Size = New System.Drawing.Size(631, 140)
        Me.NtsPanel1.TabIndex = 7
        Me.NtsPanel1.Text = "NtsPanel1"
        Me.lbPz_Vals1.AutoSize = True
        Me.lbPz_Vals1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Vals1.Location = New System.Drawing.Point(495, 9)
        Me.lbPz_Vals1.Name = "lbPz_Vals1"
        Me.lbPz_Vals1.NTSDbField = ""
        Me.lbPz_Vals1.Size = New System.Drawing.Size(73, 13)
        Me.lbPz_Vals1.TabIndex = 45
        Me.lbPz_Vals1.Text = "Valore Campo"
        Me.lbPz_Vals1.Tooltip = ""
        Me.lbPz_Vals1.UseMnemonic = False
        Me.lbPz_Ops1.AutoSize = True
        Me.lbPz_Ops1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Ops1.Location = New System.Drawing.Point(415, 9)
        Me.lbPz_Ops1.Name = "lbPz_Ops1"
        Me.lbPz_Ops1.NTSDbField = ""
        Me.lbPz_Ops1.Size = New System.Drawing.Size(57, 13)
        Me.lbPz_Ops1.TabIndex = 44
        Me.lbPz_Ops1.Text = "Operatore"
        Me.lbPz_Ops1.Tooltip = ""
        Me.lbPz_Ops1.UseMnemonic = False
        Me.lbPz_Tipos1.AutoSize = True
        Me.lbPz_Tipos1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Tipos1.Location = New System.Drawing.Point(329, 9)
        Me.lbPz_Tipos1.Name = "lbPz_Tipos1"
        Me.lbPz_Tipos1.NTSDbField = ""
        Me.lbPz_Tipos1.Size = New System.Drawing.Size(63, 13)
        Me.lbPz_Tipos1.TabIndex = 43
        Me.lbPz_Tipos1.Text = "Tipo Campo"
        Me.lbPz_Tipos1.Tooltip = ""
        Me.lbPz_Tipos1.UseMnemonic = False
        Me.lbPz_Columns1.AutoSize = True
        Me.lbPz_Columns1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Columns1.Location = New System.Drawing.Point(185, 9)
        Me.lbPz_Columns1.Name = "lbPz_Columns1"
        Me.lbPz_Columns1.NTSDbField = ""
        Me.lbPz_Columns1.Size = New System.Drawing.Size(70, 13)
        Me.lbPz_Columns1.TabIndex = 42
        Me.lbPz_Columns1.Text = "Nome Campo"
        Me.lbPz_Columns1.Tooltip = ""
        Me.lbPz_Columns1.UseMnemonic = False
        Me.lbSubQ5.AutoSize = True
        Me.lbSubQ5.BackColor = System.Drawing.Color.Transparent
        Me.lbSubQ5.Location = New System.Drawing.Point(10, 118)
        Me.lbSubQ5.Name = "lbSubQ5"
        Me.lbSubQ5.NTSDbField = ""
        Me.lbSubQ5.Size = New System.Drawing.Size(13, 13)
        Me.lbSubQ5.TabIndex = 41
        Me.lbSubQ5.Text = "5"
        Me.lbSubQ5.Tooltip = ""
        Me.lbSubQ5.UseMnemonic = False
        Me.lbSubQ4.AutoSize = True
        Me.lbSubQ4.BackColor = System.Drawing.Color.Transparent
        Me.lbSubQ4.Location = New System.Drawing.Point(10, 96)
        Me.lbSubQ4.Name = "lbSubQ4"
        Me.lbSubQ4.NTSDbField = ""
        Me.lbSubQ4.Size = New System.Drawing.Size(13, 13)
        Me.lbSubQ4.TabIndex = 40
        Me.lbSubQ4.Text = "4"
        Me.lbSubQ4.Tooltip = ""
        Me.lbSubQ4.UseMnemonic = False
        Me.lbSubQ3.AutoSize = True
        Me.lbSubQ3.BackColor = System.Drawing.Color.Transparent
        Me.lbSubQ3.Location = New System.Drawing.Point(10, 74)
        Me.lbSubQ3.Name = "lbSubQ3"
        Me.lbSubQ3.NTSDbField = ""
        Me.lbSubQ3.Size = New System.Drawing.Size(13, 13)
        Me.lbSubQ3.TabIndex = 39
        Me.lbSubQ3.Text = "3"
        Me.lbSubQ3.Tooltip = ""
        Me.lbSubQ3.UseMnemonic = False
        Me.lbSubQ2.AutoSize = True
        Me.lbSubQ2.BackColor = System.Drawing.Color.Transparent
        Me.lbSubQ2.Location = New System.Drawing.Point(10, 52)
        Me.lbSubQ2.Name = "lbSubQ2"
        Me.lbSubQ2.NTSDbField = ""
        Me.lbSubQ2.Size = New System.Drawing.Size(13, 13)
        Me.lbSubQ2.TabIndex = 38
        Me.lbSubQ2.Text = "2"
        Me.lbSubQ2.Tooltip = ""
        Me.lbSubQ2.UseMnemonic = False
        Me.lbSubQ1.AutoSize = True
        Me.lbSubQ1.BackColor = System.Drawing.Color.Transparent
        Me.lbSubQ1.Location = New System.Drawing.Point(10, 30)
        Me.lbSubQ1.Name = "lbSubQ1"
        Me.lbSubQ1.NTSDbField = ""
        Me.lbSubQ1.Size = New System.Drawing.Size(13, 13)
        Me.lbSubQ1.TabIndex = 37
        Me.lbSubQ1.Text = "1"
        Me.lbSubQ1.Tooltip = ""
        Me.lbSubQ1.UseMnemonic = False
        Me.cmdnFiltros5.ImageText = ""
        Me.cmdnFiltros5.Location = New System.Drawing.Point(596, 115)
        Me.cmdnFiltros5.Name = "cmdnFiltros5"
        Me.cmdnFiltros5.NTSContextMenu = Nothing
        Me.cmdnFiltros5.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltros5.TabIndex = 36
        Me.cmdnFiltros5.Text = "5"
        Me.cmdnFiltros4.ImageText = ""
        Me.cmdnFiltros4.Location = New System.Drawing.Point(596, 93)
        Me.cmdnFiltros4.Name = "cmdnFiltros4"
        Me.cmdnFiltros4.NTSContextMenu = Nothing
        Me.cmdnFiltros4.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltros4.TabIndex = 35
        Me.cmdnFiltros4.Text = "4"
        Me.cmdnFiltros3.ImageText = ""
        Me.cmdnFiltros3.Location = New System.Drawing.Point(596, 71)
        Me.cmdnFiltros3.Name = "cmdnFiltros3"
        Me.cmdnFiltros3.NTSContextMenu = Nothing
        Me.cmdnFiltros3.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltros3.TabIndex = 34
        Me.cmdnFiltros3.Text = "3"
        Me.cmdnFiltros2.ImageText = ""
        Me.cmdnFiltros2.Location = New System.Drawing.Point(596, 49)
        Me.cmdnFiltros2.Name = "cmdnFiltros2"
        Me.cmdnFiltros2.NTSContextMenu = Nothing
        Me.cmdnFiltros2.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltros2.TabIndex = 33
        Me.cmdnFiltros2.Text = "2"
        Me.cmdnFiltros1.ImageText = ""
        Me.cmdnFiltros1.Location = New System.Drawing.Point(596, 27)
        Me.cmdnFiltros1.Name = "cmdnFiltros1"
        Me.cmdnFiltros1.NTSContextMenu = Nothing
        Me.cmdnFiltros1.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltros1.TabIndex = 32
        Me.cmdnFiltros1.Text = "1"
        Me.edPz_Vals5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Vals5.Location = New System.Drawing.Point(498, 115)
        Me.edPz_Vals5.Name = "edPz_Vals5"
        Me.edPz_Vals5.NTSDbField = ""
        Me.edPz_Vals5.NTSForzaVisZoom = False
    End Sub

End Class
