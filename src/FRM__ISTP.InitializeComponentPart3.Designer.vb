Partial Class FRM__ISTP
    Inherits FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    Private Sub InitializeComponentPart3()
        Me.edPz_Val8.NTSOldValue = ""
        Me.edPz_Val8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val8.Properties.AutoHeight = False
        Me.edPz_Val8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val8.Properties.MaxLength = 65536
        Me.edPz_Val8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val8.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val8.TabIndex = 29
        '
        'edPz_Val7
        '
        Me.edPz_Val7.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val7.Location = New System.Drawing.Point(498, 49)
        Me.edPz_Val7.Name = "edPz_Val7"
        Me.edPz_Val7.NTSDbField = ""
        Me.edPz_Val7.NTSForzaVisZoom = False
        Me.edPz_Val7.NTSOldValue = ""
        Me.edPz_Val7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val7.Properties.AutoHeight = False
        Me.edPz_Val7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val7.Properties.MaxLength = 65536
        Me.edPz_Val7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val7.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val7.TabIndex = 28
        '
        'edPz_Val6
        '
        Me.edPz_Val6.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val6.Location = New System.Drawing.Point(498, 27)
        Me.edPz_Val6.Name = "edPz_Val6"
        Me.edPz_Val6.NTSDbField = ""
        Me.edPz_Val6.NTSForzaVisZoom = False
        Me.edPz_Val6.NTSOldValue = ""
        Me.edPz_Val6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val6.Properties.AutoHeight = False
        Me.edPz_Val6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val6.Properties.MaxLength = 65536
        Me.edPz_Val6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val6.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val6.TabIndex = 27
        '
        'cbPz_Op10
        '
        Me.cbPz_Op10.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op10.DataSource = Nothing
        Me.cbPz_Op10.DisplayMember = ""
        Me.cbPz_Op10.Location = New System.Drawing.Point(418, 115)
        Me.cbPz_Op10.Name = "cbPz_Op10"
        Me.cbPz_Op10.NTSDbField = ""
        Me.cbPz_Op10.Properties.AutoHeight = False
        Me.cbPz_Op10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op10.Properties.DropDownRows = 30
        Me.cbPz_Op10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op10.SelectedValue = ""
        Me.cbPz_Op10.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op10.TabIndex = 26
        Me.cbPz_Op10.ValueMember = ""
        '
        'cbPz_Op9
        '
        Me.cbPz_Op9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op9.DataSource = Nothing
        Me.cbPz_Op9.DisplayMember = ""
        Me.cbPz_Op9.Location = New System.Drawing.Point(418, 93)
        Me.cbPz_Op9.Name = "cbPz_Op9"
        Me.cbPz_Op9.NTSDbField = ""
        Me.cbPz_Op9.Properties.AutoHeight = False
        Me.cbPz_Op9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op9.Properties.DropDownRows = 30
        Me.cbPz_Op9.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op9.SelectedValue = ""
        Me.cbPz_Op9.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op9.TabIndex = 25
        Me.cbPz_Op9.ValueMember = ""
        '
        'cbPz_Op8
        '
        Me.cbPz_Op8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op8.DataSource = Nothing
        Me.cbPz_Op8.DisplayMember = ""
        Me.cbPz_Op8.Location = New System.Drawing.Point(418, 71)
        Me.cbPz_Op8.Name = "cbPz_Op8"
        Me.cbPz_Op8.NTSDbField = ""
        Me.cbPz_Op8.Properties.AutoHeight = False
        Me.cbPz_Op8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op8.Properties.DropDownRows = 30
        Me.cbPz_Op8.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op8.SelectedValue = ""
        Me.cbPz_Op8.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op8.TabIndex = 24
        Me.cbPz_Op8.ValueMember = ""
        '
        'cbPz_Op7
        '
        Me.cbPz_Op7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op7.DataSource = Nothing
        Me.cbPz_Op7.DisplayMember = ""
        Me.cbPz_Op7.Location = New System.Drawing.Point(418, 49)
        Me.cbPz_Op7.Name = "cbPz_Op7"
        Me.cbPz_Op7.NTSDbField = ""
        Me.cbPz_Op7.Properties.AutoHeight = False
        Me.cbPz_Op7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op7.Properties.DropDownRows = 30
        Me.cbPz_Op7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op7.SelectedValue = ""
        Me.cbPz_Op7.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op7.TabIndex = 23
        Me.cbPz_Op7.ValueMember = ""
        '
        'cbPz_Op6
        '
        Me.cbPz_Op6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Op6.DataSource = Nothing
        Me.cbPz_Op6.DisplayMember = ""
        Me.cbPz_Op6.Location = New System.Drawing.Point(418, 27)
        Me.cbPz_Op6.Name = "cbPz_Op6"
        Me.cbPz_Op6.NTSDbField = ""
        Me.cbPz_Op6.Properties.AutoHeight = False
        Me.cbPz_Op6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Op6.Properties.DropDownRows = 30
        Me.cbPz_Op6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Op6.SelectedValue = ""
        Me.cbPz_Op6.Size = New System.Drawing.Size(72, 20)
        Me.cbPz_Op6.TabIndex = 22
        Me.cbPz_Op6.ValueMember = ""
        '
        'cbPz_Tipo10
        '
        Me.cbPz_Tipo10.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo10.DataSource = Nothing
        Me.cbPz_Tipo10.DisplayMember = ""
        Me.cbPz_Tipo10.Location = New System.Drawing.Point(332, 115)
        Me.cbPz_Tipo10.Name = "cbPz_Tipo10"
        Me.cbPz_Tipo10.NTSDbField = ""
        Me.cbPz_Tipo10.Properties.AutoHeight = False
        Me.cbPz_Tipo10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo10.Properties.DropDownRows = 30
        Me.cbPz_Tipo10.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo10.SelectedValue = ""
        Me.cbPz_Tipo10.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo10.TabIndex = 21
        Me.cbPz_Tipo10.ValueMember = ""
        '
        'cbPz_Tipo9
        '
        Me.cbPz_Tipo9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo9.DataSource = Nothing
        Me.cbPz_Tipo9.DisplayMember = ""
        Me.cbPz_Tipo9.Location = New System.Drawing.Point(332, 93)
        Me.cbPz_Tipo9.Name = "cbPz_Tipo9"
        Me.cbPz_Tipo9.NTSDbField = ""
        Me.cbPz_Tipo9.Properties.AutoHeight = False
        Me.cbPz_Tipo9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo9.Properties.DropDownRows = 30
        Me.cbPz_Tipo9.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo9.SelectedValue = ""
        Me.cbPz_Tipo9.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo9.TabIndex = 20
        Me.cbPz_Tipo9.ValueMember = ""
        '
        'cbPz_Tipo8
        '
        Me.cbPz_Tipo8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo8.DataSource = Nothing
        Me.cbPz_Tipo8.DisplayMember = ""
        Me.cbPz_Tipo8.Location = New System.Drawing.Point(332, 71)
        Me.cbPz_Tipo8.Name = "cbPz_Tipo8"
        Me.cbPz_Tipo8.NTSDbField = ""
        Me.cbPz_Tipo8.Properties.AutoHeight = False
        Me.cbPz_Tipo8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo8.Properties.DropDownRows = 30
        Me.cbPz_Tipo8.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo8.SelectedValue = ""
        Me.cbPz_Tipo8.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo8.TabIndex = 19
        Me.cbPz_Tipo8.ValueMember = ""
        '
        'cbPz_Tipo7
        '
        Me.cbPz_Tipo7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo7.DataSource = Nothing
        Me.cbPz_Tipo7.DisplayMember = ""
        Me.cbPz_Tipo7.Location = New System.Drawing.Point(332, 49)
        Me.cbPz_Tipo7.Name = "cbPz_Tipo7"
        Me.cbPz_Tipo7.NTSDbField = ""
        Me.cbPz_Tipo7.Properties.AutoHeight = False
        Me.cbPz_Tipo7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo7.Properties.DropDownRows = 30
        Me.cbPz_Tipo7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo7.SelectedValue = ""
        Me.cbPz_Tipo7.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo7.TabIndex = 18
        Me.cbPz_Tipo7.ValueMember = ""
        '
        'cbPz_Tipo6
        '
        Me.cbPz_Tipo6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbPz_Tipo6.DataSource = Nothing
        Me.cbPz_Tipo6.DisplayMember = ""
        Me.cbPz_Tipo6.Location = New System.Drawing.Point(332, 27)
        Me.cbPz_Tipo6.Name = "cbPz_Tipo6"
        Me.cbPz_Tipo6.NTSDbField = ""
        Me.cbPz_Tipo6.Properties.AutoHeight = False
        Me.cbPz_Tipo6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPz_Tipo6.Properties.DropDownRows = 30
        Me.cbPz_Tipo6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbPz_Tipo6.SelectedValue = ""
        Me.cbPz_Tipo6.Size = New System.Drawing.Size(78, 20)
        Me.cbPz_Tipo6.TabIndex = 17
        Me.cbPz_Tipo6.ValueMember = ""
        '
        'edPz_Column10
        '
        Me.edPz_Column10.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column10.Location = New System.Drawing.Point(188, 115)
        Me.edPz_Column10.Name = "edPz_Column10"
        Me.edPz_Column10.NTSDbField = ""
        Me.edPz_Column10.NTSForzaVisZoom = False
        Me.edPz_Column10.NTSOldValue = ""
        Me.edPz_Column10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column10.Properties.AutoHeight = False
        Me.edPz_Column10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column10.Properties.MaxLength = 65536
        Me.edPz_Column10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column10.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column10.TabIndex = 16
        '
        'edPz_Column9
        '
        Me.edPz_Column9.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column9.Location = New System.Drawing.Point(188, 93)
        Me.edPz_Column9.Name = "edPz_Column9"
        Me.edPz_Column9.NTSDbField = ""
        Me.edPz_Column9.NTSForzaVisZoom = False
        Me.edPz_Column9.NTSOldValue = ""
        Me.edPz_Column9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column9.Properties.AutoHeight = False
        Me.edPz_Column9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column9.Properties.MaxLength = 65536
        Me.edPz_Column9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column9.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column9.TabIndex = 15
        '
        'edPz_Column8
        '
        Me.edPz_Column8.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column8.Location = New System.Drawing.Point(188, 71)
        Me.edPz_Column8.Name = "edPz_Column8"
        Me.edPz_Column8.NTSDbField = ""
        Me.edPz_Column8.NTSForzaVisZoom = False
        Me.edPz_Column8.NTSOldValue = ""
        Me.edPz_Column8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column8.Properties.AutoHeight = False
        Me.edPz_Column8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column8.Properties.MaxLength = 65536
        Me.edPz_Column8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column8.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column8.TabIndex = 14
        '
        'edPz_Column7
        '
        Me.edPz_Column7.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column7.Location = New System.Drawing.Point(188, 49)
        Me.edPz_Column7.Name = "edPz_Column7"
        Me.edPz_Column7.NTSDbField = ""
        Me.edPz_Column7.NTSForzaVisZoom = False
        Me.edPz_Column7.NTSOldValue = ""
        Me.edPz_Column7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column7.Properties.AutoHeight = False
        Me.edPz_Column7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column7.Properties.MaxLength = 65536
        Me.edPz_Column7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column7.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column7.TabIndex = 13
        '
        'edPz_Column6
        '
        Me.edPz_Column6.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Column6.Location = New System.Drawing.Point(188, 27)
        Me.edPz_Column6.Name = "edPz_Column6"
        Me.edPz_Column6.NTSDbField = ""
        Me.edPz_Column6.NTSForzaVisZoom = False
        Me.edPz_Column6.NTSOldValue = ""
        Me.edPz_Column6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Column6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Column6.Properties.AutoHeight = False
        Me.edPz_Column6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Column6.Properties.MaxLength = 65536
        Me.edPz_Column6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Column6.Size = New System.Drawing.Size(138, 20)
        Me.edPz_Column6.TabIndex = 12
        '
        'lbPz_Descam6
        '
        Me.lbPz_Descam6.AutoSize = True
        Me.lbPz_Descam6.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Descam6.Location = New System.Drawing.Point(20, 9)
        Me.lbPz_Descam6.Name = "lbPz_Descam6"
        Me.lbPz_Descam6.NTSDbField = ""
        Me.lbPz_Descam6.Size = New System.Drawing.Size(97, 13)
        Me.lbPz_Descam6.TabIndex = 11
        Me.lbPz_Descam6.Text = "Descrizione Campo"
        Me.lbPz_Descam6.Tooltip = ""
        Me.lbPz_Descam6.UseMnemonic = False
        '
        'edPz_Descam10
        '
        Me.edPz_Descam10.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam10.Location = New System.Drawing.Point(23, 115)
        Me.edPz_Descam10.Name = "edPz_Descam10"
        Me.edPz_Descam10.NTSDbField = ""
        Me.edPz_Descam10.NTSForzaVisZoom = False
        Me.edPz_Descam10.NTSOldValue = ""
        Me.edPz_Descam10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam10.Properties.AutoHeight = False
        Me.edPz_Descam10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam10.Properties.MaxLength = 65536
        Me.edPz_Descam10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam10.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam10.TabIndex = 10
        '
        'edPz_Descam9
        '
        Me.edPz_Descam9.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam9.Location = New System.Drawing.Point(23, 93)
        Me.edPz_Descam9.Name = "edPz_Descam9"
        Me.edPz_Descam9.NTSDbField = ""
        Me.edPz_Descam9.NTSForzaVisZoom = False
        Me.edPz_Descam9.NTSOldValue = ""
        Me.edPz_Descam9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam9.Properties.AutoHeight = False
        Me.edPz_Descam9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam9.Properties.MaxLength = 65536
        Me.edPz_Descam9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam9.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam9.TabIndex = 9
        '
        'edPz_Descam8
        '
        Me.edPz_Descam8.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam8.Location = New System.Drawing.Point(23, 71)
        Me.edPz_Descam8.Name = "edPz_Descam8"
        Me.edPz_Descam8.NTSDbField = ""
        Me.edPz_Descam8.NTSForzaVisZoom = False
        Me.edPz_Descam8.NTSOldValue = ""
        Me.edPz_Descam8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam8.Properties.AutoHeight = False
        Me.edPz_Descam8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam8.Properties.MaxLength = 65536
        Me.edPz_Descam8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam8.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam8.TabIndex = 8
        '
        'edPz_Descam7
        '
        Me.edPz_Descam7.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam7.Location = New System.Drawing.Point(23, 49)
        Me.edPz_Descam7.Name = "edPz_Descam7"
        Me.edPz_Descam7.NTSDbField = ""
        Me.edPz_Descam7.NTSForzaVisZoom = False
        Me.edPz_Descam7.NTSOldValue = ""
        Me.edPz_Descam7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam7.Properties.AutoHeight = False
        Me.edPz_Descam7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam7.Properties.MaxLength = 65536
        Me.edPz_Descam7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam7.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam7.TabIndex = 7
        '
        'edPz_Descam6
        '
        Me.edPz_Descam6.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Descam6.Location = New System.Drawing.Point(23, 27)
        Me.edPz_Descam6.Name = "edPz_Descam6"
        Me.edPz_Descam6.NTSDbField = ""
        Me.edPz_Descam6.NTSForzaVisZoom = False
        Me.edPz_Descam6.NTSOldValue = ""
        Me.edPz_Descam6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Descam6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Descam6.Properties.AutoHeight = False
        Me.edPz_Descam6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Descam6.Properties.MaxLength = 65536
        Me.edPz_Descam6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Descam6.Size = New System.Drawing.Size(159, 20)
        Me.edPz_Descam6.TabIndex = 6
        '
        'NtsTabPage3
        '
        Me.NtsTabPage3.AllowDrop = True
        Me.NtsTabPage3.Controls.Add(Me.pnPage3)
        Me.NtsTabPage3.Enable = True
        Me.NtsTabPage3.Name = "NtsTabPage3"
        Me.NtsTabPage3.Size = New System.Drawing.Size(631, 140)
        Me.NtsTabPage3.Text = "&3° Gruppo"
        '
        'pnPage3
        '
        Me.pnPage3.AllowDrop = True
        Me.pnPage3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPage3.Appearance.Options.UseBackColor = True
        Me.pnPage3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPage3.Controls.Add(Me.lbPz_Val11)
        Me.pnPage3.Controls.Add(Me.lbPz_Op11)
        Me.pnPage3.Controls.Add(Me.lbPz_Tipo11)
        Me.pnPage3.Controls.Add(Me.lbPz_Column11)
        Me.pnPage3.Controls.Add(Me.lb15)
        Me.pnPage3.Controls.Add(Me.lb14)
        Me.pnPage3.Controls.Add(Me.lb13)
        Me.pnPage3.Controls.Add(Me.lb12)
        Me.pnPage3.Controls.Add(Me.lb11)
        Me.pnPage3.Controls.Add(Me.cmdnFiltro15)
        Me.pnPage3.Controls.Add(Me.cmdnFiltro14)
        Me.pnPage3.Controls.Add(Me.cmdnFiltro13)
        Me.pnPage3.Controls.Add(Me.cmdnFiltro12)
        Me.pnPage3.Controls.Add(Me.cmdnFiltro11)
        Me.pnPage3.Controls.Add(Me.edPz_Val15)
        Me.pnPage3.Controls.Add(Me.edPz_Val14)
        Me.pnPage3.Controls.Add(Me.edPz_Val13)
        Me.pnPage3.Controls.Add(Me.edPz_Val12)
        Me.pnPage3.Controls.Add(Me.edPz_Val11)
        Me.pnPage3.Controls.Add(Me.cbPz_Op15)
        Me.pnPage3.Controls.Add(Me.cbPz_Op14)
        Me.pnPage3.Controls.Add(Me.cbPz_Op13)
        Me.pnPage3.Controls.Add(Me.cbPz_Op12)
        Me.pnPage3.Controls.Add(Me.cbPz_Op11)
        Me.pnPage3.Controls.Add(Me.cbPz_Tipo15)
        Me.pnPage3.Controls.Add(Me.cbPz_Tipo14)
        Me.pnPage3.Controls.Add(Me.cbPz_Tipo13)
        Me.pnPage3.Controls.Add(Me.cbPz_Tipo12)
        Me.pnPage3.Controls.Add(Me.cbPz_Tipo11)
        Me.pnPage3.Controls.Add(Me.edPz_Column15)
        Me.pnPage3.Controls.Add(Me.edPz_Column14)
        Me.pnPage3.Controls.Add(Me.edPz_Column13)
        Me.pnPage3.Controls.Add(Me.edPz_Column12)
        Me.pnPage3.Controls.Add(Me.edPz_Column11)
        Me.pnPage3.Controls.Add(Me.lbPz_Descam11)
        Me.pnPage3.Controls.Add(Me.edPz_Descam15)
        Me.pnPage3.Controls.Add(Me.edPz_Descam14)
        Me.pnPage3.Controls.Add(Me.edPz_Descam13)
        Me.pnPage3.Controls.Add(Me.edPz_Descam12)
        Me.pnPage3.Controls.Add(Me.edPz_Descam11)
        Me.pnPage3.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPage3.Location = New System.Drawing.Point(0, 0)
        Me.pnPage3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.pnPage3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnPage3.Name = "pnPage3"
        Me.pnPage3.NTSActiveTrasparency = True
        Me.pnPage3.Size = New System.Drawing.Size(631, 140)
        Me.pnPage3.TabIndex = 8
        Me.pnPage3.Text = "NtsPanel1"
        '
        'lbPz_Val11
        '
        Me.lbPz_Val11.AutoSize = True
        Me.lbPz_Val11.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Val11.Location = New System.Drawing.Point(495, 9)
        Me.lbPz_Val11.Name = "lbPz_Val11"
        Me.lbPz_Val11.NTSDbField = ""
        Me.lbPz_Val11.Size = New System.Drawing.Size(73, 13)
        Me.lbPz_Val11.TabIndex = 45
        Me.lbPz_Val11.Text = "Valore Campo"
        Me.lbPz_Val11.Tooltip = ""
        Me.lbPz_Val11.UseMnemonic = False
        '
        'lbPz_Op11
        '
        Me.lbPz_Op11.AutoSize = True
        Me.lbPz_Op11.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Op11.Location = New System.Drawing.Point(415, 9)
        Me.lbPz_Op11.Name = "lbPz_Op11"
        Me.lbPz_Op11.NTSDbField = ""
        Me.lbPz_Op11.Size = New System.Drawing.Size(57, 13)
        Me.lbPz_Op11.TabIndex = 44
        Me.lbPz_Op11.Text = "Operatore"
        Me.lbPz_Op11.Tooltip = ""
        Me.lbPz_Op11.UseMnemonic = False
        '
        'lbPz_Tipo11
        '
        Me.lbPz_Tipo11.AutoSize = True
        Me.lbPz_Tipo11.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Tipo11.Location = New System.Drawing.Point(329, 9)
        Me.lbPz_Tipo11.Name = "lbPz_Tipo11"
        Me.lbPz_Tipo11.NTSDbField = ""
        Me.lbPz_Tipo11.Size = New System.Drawing.Size(63, 13)
        Me.lbPz_Tipo11.TabIndex = 43
        Me.lbPz_Tipo11.Text = "Tipo Campo"
        Me.lbPz_Tipo11.Tooltip = ""
        Me.lbPz_Tipo11.UseMnemonic = False
        '
        'lbPz_Column11
        '
        Me.lbPz_Column11.AutoSize = True
        Me.lbPz_Column11.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Column11.Location = New System.Drawing.Point(185, 9)
        Me.lbPz_Column11.Name = "lbPz_Column11"
        Me.lbPz_Column11.NTSDbField = ""
        Me.lbPz_Column11.Size = New System.Drawing.Size(70, 13)
        Me.lbPz_Column11.TabIndex = 42
        Me.lbPz_Column11.Text = "Nome Campo"
        Me.lbPz_Column11.Tooltip = ""
        Me.lbPz_Column11.UseMnemonic = False
        '
        'lb15
        '
        Me.lb15.AutoSize = True
        Me.lb15.BackColor = System.Drawing.Color.Transparent
        Me.lb15.Location = New System.Drawing.Point(4, 118)
        Me.lb15.Name = "lb15"
        Me.lb15.NTSDbField = ""
        Me.lb15.Size = New System.Drawing.Size(19, 13)
        Me.lb15.TabIndex = 41
        Me.lb15.Text = "15"
        Me.lb15.Tooltip = ""
        Me.lb15.UseMnemonic = False
        '
        'lb14
        '
        Me.lb14.AutoSize = True
        Me.lb14.BackColor = System.Drawing.Color.Transparent
        Me.lb14.Location = New System.Drawing.Point(4, 96)
        Me.lb14.Name = "lb14"
        Me.lb14.NTSDbField = ""
        Me.lb14.Size = New System.Drawing.Size(19, 13)
        Me.lb14.TabIndex = 40
        Me.lb14.Text = "14"
        Me.lb14.Tooltip = ""
        Me.lb14.UseMnemonic = False
        '
        'lb13
        '
        Me.lb13.AutoSize = True
        Me.lb13.BackColor = System.Drawing.Color.Transparent
        Me.lb13.Location = New System.Drawing.Point(4, 74)
        Me.lb13.Name = "lb13"
        Me.lb13.NTSDbField = ""
        Me.lb13.Size = New System.Drawing.Size(19, 13)
        Me.lb13.TabIndex = 39
        Me.lb13.Text = "13"
        Me.lb13.Tooltip = ""
        Me.lb13.UseMnemonic = False
        '
        'lb12
        '
        Me.lb12.AutoSize = True
        Me.lb12.BackColor = System.Drawing.Color.Transparent
        Me.lb12.Location = New System.Drawing.Point(4, 52)
        Me.lb12.Name = "lb12"
        Me.lb12.NTSDbField = ""
        Me.lb12.Size = New System.Drawing.Size(19, 13)
        Me.lb12.TabIndex = 38
        Me.lb12.Text = "12"
        Me.lb12.Tooltip = ""
        Me.lb12.UseMnemonic = False
        '
        'lb11
        '
        Me.lb11.AutoSize = True
        Me.lb11.BackColor = System.Drawing.Color.Transparent
        Me.lb11.Location = New System.Drawing.Point(4, 30)
        Me.lb11.Name = "lb11"
        Me.lb11.NTSDbField = ""
        Me.lb11.Size = New System.Drawing.Size(19, 13)
        Me.lb11.TabIndex = 37
        Me.lb11.Text = "11"
        Me.lb11.Tooltip = ""
        Me.lb11.UseMnemonic = False
        '
        'cmdnFiltro15
        '
        Me.cmdnFiltro15.ImageText = ""
        Me.cmdnFiltro15.Location = New System.Drawing.Point(596, 115)
        Me.cmdnFiltro15.Name = "cmdnFiltro15"
        Me.cmdnFiltro15.NTSContextMenu = Nothing
        Me.cmdnFiltro15.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro15.TabIndex = 36
        Me.cmdnFiltro15.Text = "15"
        '
        'cmdnFiltro14
        '
        Me.cmdnFiltro14.ImageText = ""
        Me.cmdnFiltro14.Location = New System.Drawing.Point(596, 93)
        Me.cmdnFiltro14.Name = "cmdnFiltro14"
        Me.cmdnFiltro14.NTSContextMenu = Nothing
        Me.cmdnFiltro14.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro14.TabIndex = 35
        Me.cmdnFiltro14.Text = "14"
        '
        'cmdnFiltro13
        '
        Me.cmdnFiltro13.ImageText = ""
        Me.cmdnFiltro13.Location = New System.Drawing.Point(596, 71)
        Me.cmdnFiltro13.Name = "cmdnFiltro13"
        Me.cmdnFiltro13.NTSContextMenu = Nothing
        Me.cmdnFiltro13.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro13.TabIndex = 34
        Me.cmdnFiltro13.Text = "13"
        '
        'cmdnFiltro12
        '
        Me.cmdnFiltro12.ImageText = ""
        Me.cmdnFiltro12.Location = New System.Drawing.Point(596, 49)
        Me.cmdnFiltro12.Name = "cmdnFiltro12"
        Me.cmdnFiltro12.NTSContextMenu = Nothing
        Me.cmdnFiltro12.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro12.TabIndex = 33
        Me.cmdnFiltro12.Text = "12"
        '
        'cmdnFiltro11
        '
        Me.cmdnFiltro11.ImageText = ""
        Me.cmdnFiltro11.Location = New System.Drawing.Point(596, 27)
        Me.cmdnFiltro11.Name = "cmdnFiltro11"
        Me.cmdnFiltro11.NTSContextMenu = Nothing
        Me.cmdnFiltro11.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro11.TabIndex = 32
        Me.cmdnFiltro11.Text = "11"
        '
        'edPz_Val15
        '
        Me.edPz_Val15.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val15.Location = New System.Drawing.Point(498, 115)
        Me.edPz_Val15.Name = "edPz_Val15"
        Me.edPz_Val15.NTSDbField = ""
        Me.edPz_Val15.NTSForzaVisZoom = False
        Me.edPz_Val15.NTSOldValue = ""
        Me.edPz_Val15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val15.Properties.AutoHeight = False
        Me.edPz_Val15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val15.Properties.MaxLength = 65536
        Me.edPz_Val15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val15.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val15.TabIndex = 31
        '
        'edPz_Val14
        '
        Me.edPz_Val14.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val14.Location = New System.Drawing.Point(498, 93)
        Me.edPz_Val14.Name = "edPz_Val14"
        Me.edPz_Val14.NTSDbField = ""
        Me.edPz_Val14.NTSForzaVisZoom = False
        Me.edPz_Val14.NTSOldValue = ""
        Me.edPz_Val14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
    End Sub
End Class
