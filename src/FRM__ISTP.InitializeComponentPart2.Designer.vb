Partial Class FRM__ISTP
    Inherits SytaVan.FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    Private Sub InitializeComponentPart2()

        Me.edPz_Val3.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val3.TabIndex = 29
        Me.edPz_Val2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val2.Location = New System.Drawing.Point(498, 49)
        Me.edPz_Val2.Name = "edPz_Val2"
        Me.edPz_Val2.NTSDbField = ""
        Me.edPz_Val2.NTSForzaVisZoom = False
        Me.edPz_Val2.NTSOldValue = ""
        Me.edPz_Val2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val2.Properties.AutoHeight = False
        Me.edPz_Val2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Val2.Properties.MaxLength = 65536
        Me.edPz_Val2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val2.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val2.TabIndex = 28
        Me.edPz_Val1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val1.Location = New System.Drawing.Point(498, 27)
        Me.edPz_Val1.Name = "edPz_Val1"
        Me.edPz_Val1.NTSDbField = ""
        Me.edPz_Val1.NTSForzaVisZoom = False
        Me.edPz_Val1.NTSOldValue = ""
        Me.edPz_Val1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val1.Properties.AutoHeight = False
        Me.edPz_Val1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Val1.Properties.MaxLength = 65536
        Me.edPz_Val1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val1.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val1.TabIndex = 27
        Me.cbPz_Op5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op5.DataSource = Nothing
        Me.cbPz_Op5.DisplayMember = ""
        Me.cbPz_Op5.Location = New System.Drawing.Point(418, 115)
        Me.cbPz_Op5.Name = "cbPz_Op5"
        Me.cbPz_Op5.NTSDbField = ""
        Me.cbPz_Op5.Properties.AutoHeight = False
        Me.cbPz_Op5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op5.Properties.DropDownRows = 30
        Me.cbPz_Op5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op5.SelectedValue = ""
        Me.cbPz_Op5.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op5.TabIndex = 26
        Me.cbPz_Op5.ValueMember = ""
        Me.cbPz_Op4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op4.DataSource = Nothing
        Me.cbPz_Op4.DisplayMember = ""
        Me.cbPz_Op4.Location = New System.Drawing.Point(418, 93)
        Me.cbPz_Op4.Name = "cbPz_Op4"
        Me.cbPz_Op4.NTSDbField = ""
        Me.cbPz_Op4.Properties.AutoHeight = False
        Me.cbPz_Op4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op4.Properties.DropDownRows = 30
        Me.cbPz_Op4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op4.SelectedValue = ""
        Me.cbPz_Op4.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op4.TabIndex = 25
        Me.cbPz_Op4.ValueMember = ""
        Me.cbPz_Op3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op3.DataSource = Nothing
        Me.cbPz_Op3.DisplayMember = ""
        Me.cbPz_Op3.Location = New System.Drawing.Point(418, 71)
        Me.cbPz_Op3.Name = "cbPz_Op3"
        Me.cbPz_Op3.NTSDbField = ""
        Me.cbPz_Op3.Properties.AutoHeight = False
        Me.cbPz_Op3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op3.Properties.DropDownRows = 30
        Me.cbPz_Op3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op3.SelectedValue = ""
        Me.cbPz_Op3.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op3.TabIndex = 24
        Me.cbPz_Op3.ValueMember = ""
        Me.cbPz_Op2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op2.DataSource = Nothing
        Me.cbPz_Op2.DisplayMember = ""
        Me.cbPz_Op2.Location = New System.Drawing.Point(418, 49)
        Me.cbPz_Op2.Name = "cbPz_Op2"
        Me.cbPz_Op2.NTSDbField = ""
        Me.cbPz_Op2.Properties.AutoHeight = False
        Me.cbPz_Op2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op2.Properties.DropDownRows = 30
        Me.cbPz_Op2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op2.SelectedValue = ""
        Me.cbPz_Op2.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op2.TabIndex = 23
        Me.cbPz_Op2.ValueMember = ""
        Me.cbPz_Op1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op1.DataSource = Nothing
        Me.cbPz_Op1.DisplayMember = ""
        Me.cbPz_Op1.Location = New System.Drawing.Point(418, 27)
        Me.cbPz_Op1.Name = "cbPz_Op1"
        Me.cbPz_Op1.NTSDbField = ""
        Me.cbPz_Op1.Properties.AutoHeight = False
        Me.cbPz_Op1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op1.Properties.DropDownRows = 30
        Me.cbPz_Op1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op1.SelectedValue = ""
        Me.cbPz_Op1.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op1.TabIndex = 22
        Me.cbPz_Op1.ValueMember = ""
        Me.cbPz_Tipo5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo5.DataSource = Nothing
        Me.cbPz_Tipo5.DisplayMember = ""
        Me.cbPz_Tipo5.Location = New System.Drawing.Point(332, 115)
        Me.cbPz_Tipo5.Name = "cbPz_Tipo5"
        Me.cbPz_Tipo5.NTSDbField = ""
        Me.cbPz_Tipo5.Properties.AutoHeight = False
        Me.cbPz_Tipo5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo5.Properties.DropDownRows = 30
        Me.cbPz_Tipo5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo5.SelectedValue = ""
        Me.cbPz_Tipo5.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo5.TabIndex = 21
        Me.cbPz_Tipo5.ValueMember = ""
        Me.cbPz_Tipo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo4.DataSource = Nothing
        Me.cbPz_Tipo4.DisplayMember = ""
        Me.cbPz_Tipo4.Location = New System.Drawing.Point(332, 93)
        Me.cbPz_Tipo4.Name = "cbPz_Tipo4"
        Me.cbPz_Tipo4.NTSDbField = ""
        Me.cbPz_Tipo4.Properties.AutoHeight = False
        Me.cbPz_Tipo4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo4.Properties.DropDownRows = 30
        Me.cbPz_Tipo4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo4.SelectedValue = ""
        Me.cbPz_Tipo4.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo4.TabIndex = 20
        Me.cbPz_Tipo4.ValueMember = ""
        Me.cbPz_Tipo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo3.DataSource = Nothing
        Me.cbPz_Tipo3.DisplayMember = ""
        Me.cbPz_Tipo3.Location = New System.Drawing.Point(332, 71)
        Me.cbPz_Tipo3.Name = "cbPz_Tipo3"
        Me.cbPz_Tipo3.NTSDbField = ""
        Me.cbPz_Tipo3.Properties.AutoHeight = False
        Me.cbPz_Tipo3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo3.Properties.DropDownRows = 30
        Me.cbPz_Tipo3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo3.SelectedValue = ""
        Me.cbPz_Tipo3.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo3.TabIndex = 19
        Me.cbPz_Tipo3.ValueMember = ""
        Me.cbPz_Tipo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo2.DataSource = Nothing
        Me.cbPz_Tipo2.DisplayMember = ""
        Me.cbPz_Tipo2.Location = New System.Drawing.Point(332, 49)
        Me.cbPz_Tipo2.Name = "cbPz_Tipo2"
        Me.cbPz_Tipo2.NTSDbField = ""
        Me.cbPz_Tipo2.Properties.AutoHeight = False
        Me.cbPz_Tipo2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo2.Properties.DropDownRows = 30
        Me.cbPz_Tipo2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo2.SelectedValue = ""
        Me.cbPz_Tipo2.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo2.TabIndex = 18
        Me.cbPz_Tipo2.ValueMember = ""
        Me.cbPz_Tipo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo1.DataSource = Nothing
        Me.cbPz_Tipo1.DisplayMember = ""
        Me.cbPz_Tipo1.Location = New System.Drawing.Point(332, 27)
        Me.cbPz_Tipo1.Name = "cbPz_Tipo1"
        Me.cbPz_Tipo1.NTSDbField = ""
        Me.cbPz_Tipo1.Properties.AutoHeight = False
        Me.cbPz_Tipo1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo1.Properties.DropDownRows = 30
        Me.cbPz_Tipo1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo1.SelectedValue = ""
        Me.cbPz_Tipo1.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo1.TabIndex = 17
        Me.cbPz_Tipo1.ValueMember = ""
        Me.edPz_Column5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column5.Location = New System.Drawing.Point(188, 115)
        Me.edPz_Column5.Name = "edPz_Column5"
        Me.edPz_Column5.NTSDbField = ""
        Me.edPz_Column5.NTSForzaVisZoom = False
        Me.edPz_Column5.NTSOldValue = ""
        Me.edPz_Column5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column5.Properties.AutoHeight = False
        Me.edPz_Column5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Column5.Properties.MaxLength = 65536
        Me.edPz_Column5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column5.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column5.TabIndex = 16
        Me.edPz_Column4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column4.Location = New System.Drawing.Point(188, 93)
        Me.edPz_Column4.Name = "edPz_Column4"
        Me.edPz_Column4.NTSDbField = ""
        Me.edPz_Column4.NTSForzaVisZoom = False
        Me.edPz_Column4.NTSOldValue = ""
        Me.edPz_Column4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column4.Properties.AutoHeight = False
        Me.edPz_Column4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Column4.Properties.MaxLength = 65536
        Me.edPz_Column4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column4.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column4.TabIndex = 15
        Me.edPz_Column3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column3.Location = New System.Drawing.Point(188, 71)
        Me.edPz_Column3.Name = "edPz_Column3"
        Me.edPz_Column3.NTSDbField = ""
        Me.edPz_Column3.NTSForzaVisZoom = False
        Me.edPz_Column3.NTSOldValue = ""
        Me.edPz_Column3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column3.Properties.AutoHeight = False
        Me.edPz_Column3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Column3.Properties.MaxLength = 65536
        Me.edPz_Column3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column3.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column3.TabIndex = 14
        Me.edPz_Column2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column2.Location = New System.Drawing.Point(188, 49)
        Me.edPz_Column2.Name = "edPz_Column2"
        Me.edPz_Column2.NTSDbField = ""
        Me.edPz_Column2.NTSForzaVisZoom = False
        Me.edPz_Column2.NTSOldValue = ""
        Me.edPz_Column2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column2.Properties.AutoHeight = False
        Me.edPz_Column2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Column2.Properties.MaxLength = 65536
        Me.edPz_Column2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column2.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column2.TabIndex = 13
        Me.edPz_Column1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column1.Location = New System.Drawing.Point(188, 27)
        Me.edPz_Column1.Name = "edPz_Column1"
        Me.edPz_Column1.NTSDbField = ""
        Me.edPz_Column1.NTSForzaVisZoom = False
        Me.edPz_Column1.NTSOldValue = ""
        Me.edPz_Column1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column1.Properties.AutoHeight = False
        Me.edPz_Column1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Column1.Properties.MaxLength = 65536
        Me.edPz_Column1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column1.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column1.TabIndex = 12
        Me.lbPz_Descam1.AutoSize = True
        Me.lbPz_Descam1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Descam1.Location = New System.Drawing.Point(20, 9)
        Me.lbPz_Descam1.Name = "lbPz_Descam1"
        Me.lbPz_Descam1.NTSDbField = ""
        Me.lbPz_Descam1.Size = New System.Drawing.Size(97, 13)
        Me.lbPz_Descam1.TabIndex = 11
        Me.lbPz_Descam1.Text = "Descrizione Campo"
        Me.lbPz_Descam1.Tooltip = ""
        Me.lbPz_Descam1.UseMnemonic = False
        Me.edPz_Descam5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam5.Location = New System.Drawing.Point(23, 115)
        Me.edPz_Descam5.Name = "edPz_Descam5"
        Me.edPz_Descam5.NTSDbField = ""
        Me.edPz_Descam5.NTSForzaVisZoom = False
        Me.edPz_Descam5.NTSOldValue = ""
        Me.edPz_Descam5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam5.Properties.AutoHeight = False
        Me.edPz_Descam5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Descam5.Properties.MaxLength = 65536
        Me.edPz_Descam5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam5.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam5.TabIndex = 10
        Me.edPz_Descam4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam4.Location = New System.Drawing.Point(23, 93)
        Me.edPz_Descam4.Name = "edPz_Descam4"
        Me.edPz_Descam4.NTSDbField = ""
        Me.edPz_Descam4.NTSForzaVisZoom = False
        Me.edPz_Descam4.NTSOldValue = ""
        Me.edPz_Descam4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam4.Properties.AutoHeight = False
        Me.edPz_Descam4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Descam4.Properties.MaxLength = 65536
        Me.edPz_Descam4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam4.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam4.TabIndex = 9
        Me.edPz_Descam3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam3.Location = New System.Drawing.Point(23, 71)
        Me.edPz_Descam3.Name = "edPz_Descam3"
        Me.edPz_Descam3.NTSDbField = ""
        Me.edPz_Descam3.NTSForzaVisZoom = False
        Me.edPz_Descam3.NTSOldValue = ""
        Me.edPz_Descam3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam3.Properties.AutoHeight = False
        Me.edPz_Descam3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Descam3.Properties.MaxLength = 65536
        Me.edPz_Descam3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam3.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam3.TabIndex = 8
        Me.edPz_Descam2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam2.Location = New System.Drawing.Point(23, 49)
        Me.edPz_Descam2.Name = "edPz_Descam2"
        Me.edPz_Descam2.NTSDbField = ""
        Me.edPz_Descam2.NTSForzaVisZoom = False
        Me.edPz_Descam2.NTSOldValue = ""
        Me.edPz_Descam2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam2.Properties.AutoHeight = False
        Me.edPz_Descam2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Descam2.Properties.MaxLength = 65536
        Me.edPz_Descam2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam2.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam2.TabIndex = 7
        Me.edPz_Descam1.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam1.Location = New System.Drawing.Point(23, 27)
        Me.edPz_Descam1.Name = "edPz_Descam1"
        Me.edPz_Descam1.NTSDbField = ""
        Me.edPz_Descam1.NTSForzaVisZoom = False
        Me.edPz_Descam1.NTSOldValue = ""
        Me.edPz_Descam1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam1.Properties.AutoHeight = False
        Me.edPz_Descam1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edPz_Descam1.Properties.MaxLength = 65536
        Me.edPz_Descam1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam1.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam1.TabIndex = 6
        Me.NtsTabPage2.AllowDrop = True
        Me.NtsTabPage2.Controls.Add(Me.pnPag2)
        Me.NtsTabPage2.Enable = True
        Me.NtsTabPage2.Name = "NtsTabPage2"
        Me.NtsTabPage2.Size = New System.Drawing.Size(631, 140)
        Me.NtsTabPage2.Text = "&2° Gruppo"
        Me.pnPag2.AllowDrop = True
        Me.pnPag2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag2.Appearance.Options.UseBackColor = True
        Me.pnPag2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag2.Controls.Add(Me.lbPz_Val6)
        Me.pnPag2.Controls.Add(Me.lbPz_Op6)
        Me.pnPag2.Controls.Add(Me.lbPz_Tipo6)
        Me.pnPag2.Controls.Add(Me.lbPz_Column6)
        Me.pnPag2.Controls.Add(Me.lb10)
        Me.pnPag2.Controls.Add(Me.lb9)
        Me.pnPag2.Controls.Add(Me.lb8)
        Me.pnPag2.Controls.Add(Me.lb7)
        Me.pnPag2.Controls.Add(Me.lb6)
        Me.pnPag2.Controls.Add(Me.cmdnFiltro10)
        Me.pnPag2.Controls.Add(Me.cmdnFiltro9)
        Me.pnPag2.Controls.Add(Me.cmdnFiltro8)
        Me.pnPag2.Controls.Add(Me.cmdnFiltro7)
        Me.pnPag2.Controls.Add(Me.cmdnFiltro6)
        Me.pnPag2.Controls.Add(Me.edPz_Val10)
        Me.pnPag2.Controls.Add(Me.edPz_Val9)
        Me.pnPag2.Controls.Add(Me.edPz_Val8)
        Me.pnPag2.Controls.Add(Me.edPz_Val7)
        Me.pnPag2.Controls.Add(Me.edPz_Val6)
        Me.pnPag2.Controls.Add(Me.cbPz_Op10)
        Me.pnPag2.Controls.Add(Me.cbPz_Op9)
        Me.pnPag2.Controls.Add(Me.cbPz_Op8)
        Me.pnPag2.Controls.Add(Me.cbPz_Op7)
        Me.pnPag2.Controls.Add(Me.cbPz_Op6)
        Me.pnPag2.Controls.Add(Me.cbPz_Tipo10)
        Me.pnPag2.Controls.Add(Me.cbPz_Tipo9)
        Me.pnPag2.Controls.Add(Me.cbPz_Tipo8)
        Me.pnPag2.Controls.Add(Me.cbPz_Tipo7)
        Me.pnPag2.Controls.Add(Me.cbPz_Tipo6)
        Me.pnPag2.Controls.Add(Me.edPz_Column10)
        Me.pnPag2.Controls.Add(Me.edPz_Column9)
        Me.pnPag2.Controls.Add(Me.edPz_Column8)
        Me.pnPag2.Controls.Add(Me.edPz_Column7)
        Me.pnPag2.Controls.Add(Me.edPz_Column6)
        Me.pnPag2.Controls.Add(Me.lbPz_Descam6)
        Me.pnPag2.Controls.Add(Me.edPz_Descam10)
        Me.pnPag2.Controls.Add(Me.edPz_Descam9)
        Me.pnPag2.Controls.Add(Me.edPz_Descam8)
        Me.pnPag2.Controls.Add(Me.edPz_Descam7)
        Me.pnPag2.Controls.Add(Me.edPz_Descam6)
        Me.pnPag2.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag2.Location = New System.Drawing.Point(0, 0)
        Me.pnPag2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPag2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPag2.Name = "pnPag2"
        Me.pnPag2.NTSActiveTrasparency = True
        Me.pnPag2.Size = New System.Drawing.Size(631, 140)
        Me.pnPag2.TabIndex = 7
        Me.pnPag2.Text = "NtsPanel1"
        Me.lbPz_Val6.AutoSize = True
        Me.lbPz_Val6.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Val6.Location = New System.Drawing.Point(495, 9)
        Me.lbPz_Val6.Name = "lbPz_Val6"
        Me.lbPz_Val6.NTSDbField = ""
        Me.lbPz_Val6.Size = New System.Drawing.Size(73, 13)
        Me.lbPz_Val6.TabIndex = 45
        Me.lbPz_Val6.Text = "Valore Campo"
        Me.lbPz_Val6.Tooltip = ""
        Me.lbPz_Val6.UseMnemonic = False
        Me.lbPz_Op6.AutoSize = True
        Me.lbPz_Op6.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Op6.Location = New System.Drawing.Point(415, 9)
        Me.lbPz_Op6.Name = "lbPz_Op6"
        Me.lbPz_Op6.NTSDbField = ""
        Me.lbPz_Op6.Size = New System.Drawing.Size(57, 13)
        Me.lbPz_Op6.TabIndex = 44
        Me.lbPz_Op6.Text = "Operatore"
        Me.lbPz_Op6.Tooltip = ""
        Me.lbPz_Op6.UseMnemonic = False
        Me.lbPz_Tipo6.AutoSize = True
        Me.lbPz_Tipo6.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Tipo6.Location = New System.Drawing.Point(329, 9)
        Me.lbPz_Tipo6.Name = "lbPz_Tipo6"
        Me.lbPz_Tipo6.NTSDbField = ""
        Me.lbPz_Tipo6.Size = New System.Drawing.Size(63, 13)
        Me.lbPz_Tipo6.TabIndex = 43
        Me.lbPz_Tipo6.Text = "Tipo Campo"
        Me.lbPz_Tipo6.Tooltip = ""
        Me.lbPz_Tipo6.UseMnemonic = False
        Me.lbPz_Column6.AutoSize = True
        Me.lbPz_Column6.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Column6.Location = New System.Drawing.Point(185, 9)
        Me.lbPz_Column6.Name = "lbPz_Column6"
        Me.lbPz_Column6.NTSDbField = ""
        Me.lbPz_Column6.Size = New System.Drawing.Size(70, 13)
        Me.lbPz_Column6.TabIndex = 42
        Me.lbPz_Column6.Text = "Nome Campo"
        Me.lbPz_Column6.Tooltip = ""
        Me.lbPz_Column6.UseMnemonic = False
        Me.lb10.AutoSize = True
        Me.lb10.BackColor = System.Drawing.Color.Transparent
        Me.lb10.Location = New System.Drawing.Point(4, 118)
        Me.lb10.Name = "lb10"
        Me.lb10.NTSDbField = ""
        Me.lb10.Size = New System.Drawing.Size(19, 13)
        Me.lb10.TabIndex = 41
        Me.lb10.Text = "10"
        Me.lb10.Tooltip = ""
        Me.lb10.UseMnemonic = False
        Me.lb9.AutoSize = True
        Me.lb9.BackColor = System.Drawing.Color.Transparent
        Me.lb9.Location = New System.Drawing.Point(10, 96)
        Me.lb9.Name = "lb9"
        Me.lb9.NTSDbField = ""
        Me.lb9.Size = New System.Drawing.Size(13, 13)
        Me.lb9.TabIndex = 40
        Me.lb9.Text = "9"
        Me.lb9.Tooltip = ""
        Me.lb9.UseMnemonic = False
        Me.lb8.AutoSize = True
        Me.lb8.BackColor = System.Drawing.Color.Transparent
        Me.lb8.Location = New System.Drawing.Point(10, 74)
        Me.lb8.Name = "lb8"
        Me.lb8.NTSDbField = ""
        Me.lb8.Size = New System.Drawing.Size(13, 13)
        Me.lb8.TabIndex = 39
        Me.lb8.Text = "8"
        Me.lb8.Tooltip = ""
        Me.lb8.UseMnemonic = False
        Me.lb7.AutoSize = True
        Me.lb7.BackColor = System.Drawing.Color.Transparent
        Me.lb7.Location = New System.Drawing.Point(10, 52)
        Me.lb7.Name = "lb7"
        Me.lb7.NTSDbField = ""
        Me.lb7.Size = New System.Drawing.Size(13, 13)
        Me.lb7.TabIndex = 38
        Me.lb7.Text = "7"
        Me.lb7.Tooltip = ""
        Me.lb7.UseMnemonic = False
        Me.lb6.AutoSize = True
        Me.lb6.BackColor = System.Drawing.Color.Transparent
        Me.lb6.Location = New System.Drawing.Point(10, 30)
        Me.lb6.Name = "lb6"
        Me.lb6.NTSDbField = ""
        Me.lb6.Size = New System.Drawing.Size(13, 13)
        Me.lb6.TabIndex = 37
        Me.lb6.Text = "6"
        Me.lb6.Tooltip = ""
        Me.lb6.UseMnemonic = False
        Me.cmdnFiltro10.ImageText = ""
        Me.cmdnFiltro10.Location = New System.Drawing.Point(596, 115)
        Me.cmdnFiltro10.Name = "cmdnFiltro10"
        Me.cmdnFiltro10.NTSContextMenu = Nothing
        Me.cmdnFiltro10.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro10.TabIndex = 36
        Me.cmdnFiltro10.Text = "10"
        Me.cmdnFiltro9.ImageText = ""
        Me.cmdnFiltro9.Location = New System.Drawing.Point(596, 93)
        Me.cmdnFiltro9.Name = "cmdnFiltro9"
        Me.cmdnFiltro9.NTSContextMenu = Nothing
        Me.cmdnFiltro9.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro9.TabIndex = 35
        Me.cmdnFiltro9.Text = "9"
        Me.cmdnFiltro8.ImageText = ""
        Me.cmdnFiltro8.Location = New System.Drawing.Point(596, 71)
        Me.cmdnFiltro8.Name = "cmdnFiltro8"
        Me.cmdnFiltro8.NTSContextMenu = Nothing
        Me.cmdnFiltro8.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro8.TabIndex = 34
        Me.cmdnFiltro8.Text = "8"
        Me.cmdnFiltro7.ImageText = ""
        Me.cmdnFiltro7.Location = New System.Drawing.Point(596, 49)
        Me.cmdnFiltro7.Name = "cmdnFiltro7"
        Me.cmdnFiltro7.NTSContextMenu = Nothing
        Me.cmdnFiltro7.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro7.TabIndex = 33
        Me.cmdnFiltro7.Text = "7"
        Me.cmdnFiltro6.ImageText = ""
        Me.cmdnFiltro6.Location = New System.Drawing.Point(596, 27)
        Me.cmdnFiltro6.Name = "cmdnFiltro6"
        Me.cmdnFiltro6.NTSContextMenu = Nothing
        Me.cmdnFiltro6.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro6.TabIndex = 32
        Me.cmdnFiltro6.Text = "6"
        Me.edPz_Val10.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val10.Location = New System.Drawing.Point(498, 115)
        Me.edPz_Val10.Name = "edPz_Val10"
        Me.edPz_Val10.NTSDbField = ""
        Me.edPz_Val10.NTSForzaVisZoom = False
        Me.edPz_Val10.NTSOldValue = ""
        Me.edPz_Val10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val10.Properties.AutoHeight = False
        Me.edPz_Val10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val10.Properties.MaxLength = 65536
        Me.edPz_Val10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val10.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val10.TabIndex = 31
        Me.edPz_Val9.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val9.Location = New System.Drawing.Point(498, 93)
        Me.edPz_Val9.Name = "edPz_Val9"
        Me.edPz_Val9.NTSDbField = ""
        Me.edPz_Val9.NTSForzaVisZoom = False
        Me.edPz_Val9.NTSOldValue = ""
        Me.edPz_Val9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val9.Properties.AutoHeight = False
        Me.edPz_Val9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val9.Properties.MaxLength = 65536
        Me.edPz_Val9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val9.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val9.TabIndex = 30
        Me.edPz_Val8.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val8.Location = New System.Drawing.Point(498, 71)
        Me.edPz_Val8.Name = "edPz_Val8"
        Me.edPz_Val8.NTSDbField = ""
        Me.edPz_Val8.NTSForzaVisZoom = False
    End Sub

End Class
