Partial Public Class FRM__ISTP
   Inherits FRM__CHIL

   Private Sub InitializeComponentPart5()
      Me.edPz_Vals5.NTSOldValue = ""
      Me.edPz_Vals5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Vals5.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Vals5.Properties.AutoHeight = False
      Me.edPz_Vals5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Vals5.Properties.MaxLength = 65536
      Me.edPz_Vals5.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Vals5.Size = New System.Drawing.Size(92, 20)
      Me.edPz_Vals5.TabIndex = 31
      '
      'edPz_Vals4
      '
      Me.edPz_Vals4.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Vals4.Location = New System.Drawing.Point(498, 93)
      Me.edPz_Vals4.Name = "edPz_Vals4"
      Me.edPz_Vals4.NTSDbField = ""
      Me.edPz_Vals4.NTSForzaVisZoom = False
      Me.edPz_Vals4.NTSOldValue = ""
      Me.edPz_Vals4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Vals4.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Vals4.Properties.AutoHeight = False
      Me.edPz_Vals4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Vals4.Properties.MaxLength = 65536
      Me.edPz_Vals4.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Vals4.Size = New System.Drawing.Size(92, 20)
      Me.edPz_Vals4.TabIndex = 30
      '
      'edPz_Vals3
      '
      Me.edPz_Vals3.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Vals3.Location = New System.Drawing.Point(498, 71)
      Me.edPz_Vals3.Name = "edPz_Vals3"
      Me.edPz_Vals3.NTSDbField = ""
      Me.edPz_Vals3.NTSForzaVisZoom = False
      Me.edPz_Vals3.NTSOldValue = ""
      Me.edPz_Vals3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Vals3.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Vals3.Properties.AutoHeight = False
      Me.edPz_Vals3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Vals3.Properties.MaxLength = 65536
      Me.edPz_Vals3.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Vals3.Size = New System.Drawing.Size(92, 20)
      Me.edPz_Vals3.TabIndex = 29
      '
      'edPz_Vals2
      '
      Me.edPz_Vals2.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Vals2.Location = New System.Drawing.Point(498, 49)
      Me.edPz_Vals2.Name = "edPz_Vals2"
      Me.edPz_Vals2.NTSDbField = ""
      Me.edPz_Vals2.NTSForzaVisZoom = False
      Me.edPz_Vals2.NTSOldValue = ""
      Me.edPz_Vals2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Vals2.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Vals2.Properties.AutoHeight = False
      Me.edPz_Vals2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Vals2.Properties.MaxLength = 65536
      Me.edPz_Vals2.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Vals2.Size = New System.Drawing.Size(92, 20)
      Me.edPz_Vals2.TabIndex = 28
      '
      'edPz_Vals1
      '
      Me.edPz_Vals1.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Vals1.Location = New System.Drawing.Point(498, 27)
      Me.edPz_Vals1.Name = "edPz_Vals1"
      Me.edPz_Vals1.NTSDbField = ""
      Me.edPz_Vals1.NTSForzaVisZoom = False
      Me.edPz_Vals1.NTSOldValue = ""
      Me.edPz_Vals1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Vals1.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Vals1.Properties.AutoHeight = False
      Me.edPz_Vals1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Vals1.Properties.MaxLength = 65536
      Me.edPz_Vals1.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Vals1.Size = New System.Drawing.Size(92, 20)
      Me.edPz_Vals1.TabIndex = 27
      '
      'cbPz_Ops5
      '
      Me.cbPz_Ops5.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Ops5.DataSource = Nothing
      Me.cbPz_Ops5.DisplayMember = ""
      Me.cbPz_Ops5.Location = New System.Drawing.Point(418, 115)
      Me.cbPz_Ops5.Name = "cbPz_Ops5"
      Me.cbPz_Ops5.NTSDbField = ""
      Me.cbPz_Ops5.Properties.AutoHeight = False
      Me.cbPz_Ops5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Ops5.Properties.DropDownRows = 30
      Me.cbPz_Ops5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Ops5.SelectedValue = ""
      Me.cbPz_Ops5.Size = New System.Drawing.Size(72, 20)
      Me.cbPz_Ops5.TabIndex = 26
      Me.cbPz_Ops5.ValueMember = ""
      '
      'cbPz_Ops4
      '
      Me.cbPz_Ops4.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Ops4.DataSource = Nothing
      Me.cbPz_Ops4.DisplayMember = ""
      Me.cbPz_Ops4.Location = New System.Drawing.Point(418, 93)
      Me.cbPz_Ops4.Name = "cbPz_Ops4"
      Me.cbPz_Ops4.NTSDbField = ""
      Me.cbPz_Ops4.Properties.AutoHeight = False
      Me.cbPz_Ops4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Ops4.Properties.DropDownRows = 30
      Me.cbPz_Ops4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Ops4.SelectedValue = ""
      Me.cbPz_Ops4.Size = New System.Drawing.Size(72, 20)
      Me.cbPz_Ops4.TabIndex = 25
      Me.cbPz_Ops4.ValueMember = ""
      '
      'cbPz_Ops3
      '
      Me.cbPz_Ops3.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Ops3.DataSource = Nothing
      Me.cbPz_Ops3.DisplayMember = ""
      Me.cbPz_Ops3.Location = New System.Drawing.Point(418, 71)
      Me.cbPz_Ops3.Name = "cbPz_Ops3"
      Me.cbPz_Ops3.NTSDbField = ""
      Me.cbPz_Ops3.Properties.AutoHeight = False
      Me.cbPz_Ops3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Ops3.Properties.DropDownRows = 30
      Me.cbPz_Ops3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Ops3.SelectedValue = ""
      Me.cbPz_Ops3.Size = New System.Drawing.Size(72, 20)
      Me.cbPz_Ops3.TabIndex = 24
      Me.cbPz_Ops3.ValueMember = ""
      '
      'cbPz_Ops2
      '
      Me.cbPz_Ops2.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Ops2.DataSource = Nothing
      Me.cbPz_Ops2.DisplayMember = ""
      Me.cbPz_Ops2.Location = New System.Drawing.Point(418, 49)
      Me.cbPz_Ops2.Name = "cbPz_Ops2"
      Me.cbPz_Ops2.NTSDbField = ""
      Me.cbPz_Ops2.Properties.AutoHeight = False
      Me.cbPz_Ops2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Ops2.Properties.DropDownRows = 30
      Me.cbPz_Ops2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Ops2.SelectedValue = ""
      Me.cbPz_Ops2.Size = New System.Drawing.Size(72, 20)
      Me.cbPz_Ops2.TabIndex = 23
      Me.cbPz_Ops2.ValueMember = ""
      '
      'cbPz_Ops1
      '
      Me.cbPz_Ops1.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Ops1.DataSource = Nothing
      Me.cbPz_Ops1.DisplayMember = ""
      Me.cbPz_Ops1.Location = New System.Drawing.Point(418, 27)
      Me.cbPz_Ops1.Name = "cbPz_Ops1"
      Me.cbPz_Ops1.NTSDbField = ""
      Me.cbPz_Ops1.Properties.AutoHeight = False
      Me.cbPz_Ops1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Ops1.Properties.DropDownRows = 30
      Me.cbPz_Ops1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Ops1.SelectedValue = ""
      Me.cbPz_Ops1.Size = New System.Drawing.Size(72, 20)
      Me.cbPz_Ops1.TabIndex = 22
      Me.cbPz_Ops1.ValueMember = ""
      '
      'cbPz_Tipos5
      '
      Me.cbPz_Tipos5.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Tipos5.DataSource = Nothing
      Me.cbPz_Tipos5.DisplayMember = ""
      Me.cbPz_Tipos5.Location = New System.Drawing.Point(332, 115)
      Me.cbPz_Tipos5.Name = "cbPz_Tipos5"
      Me.cbPz_Tipos5.NTSDbField = ""
      Me.cbPz_Tipos5.Properties.AutoHeight = False
      Me.cbPz_Tipos5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Tipos5.Properties.DropDownRows = 30
      Me.cbPz_Tipos5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Tipos5.SelectedValue = ""
      Me.cbPz_Tipos5.Size = New System.Drawing.Size(78, 20)
      Me.cbPz_Tipos5.TabIndex = 21
      Me.cbPz_Tipos5.ValueMember = ""
      '
      'cbPz_Tipos4
      '
      Me.cbPz_Tipos4.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Tipos4.DataSource = Nothing
      Me.cbPz_Tipos4.DisplayMember = ""
      Me.cbPz_Tipos4.Location = New System.Drawing.Point(332, 93)
      Me.cbPz_Tipos4.Name = "cbPz_Tipos4"
      Me.cbPz_Tipos4.NTSDbField = ""
      Me.cbPz_Tipos4.Properties.AutoHeight = False
      Me.cbPz_Tipos4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Tipos4.Properties.DropDownRows = 30
      Me.cbPz_Tipos4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Tipos4.SelectedValue = ""
      Me.cbPz_Tipos4.Size = New System.Drawing.Size(78, 20)
      Me.cbPz_Tipos4.TabIndex = 20
      Me.cbPz_Tipos4.ValueMember = ""
      '
      'cbPz_Tipos3
      '
      Me.cbPz_Tipos3.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Tipos3.DataSource = Nothing
      Me.cbPz_Tipos3.DisplayMember = ""
      Me.cbPz_Tipos3.Location = New System.Drawing.Point(332, 71)
      Me.cbPz_Tipos3.Name = "cbPz_Tipos3"
      Me.cbPz_Tipos3.NTSDbField = ""
      Me.cbPz_Tipos3.Properties.AutoHeight = False
      Me.cbPz_Tipos3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Tipos3.Properties.DropDownRows = 30
      Me.cbPz_Tipos3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Tipos3.SelectedValue = ""
      Me.cbPz_Tipos3.Size = New System.Drawing.Size(78, 20)
      Me.cbPz_Tipos3.TabIndex = 19
      Me.cbPz_Tipos3.ValueMember = ""
      '
      'cbPz_Tipos2
      '
      Me.cbPz_Tipos2.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Tipos2.DataSource = Nothing
      Me.cbPz_Tipos2.DisplayMember = ""
      Me.cbPz_Tipos2.Location = New System.Drawing.Point(332, 49)
      Me.cbPz_Tipos2.Name = "cbPz_Tipos2"
      Me.cbPz_Tipos2.NTSDbField = ""
      Me.cbPz_Tipos2.Properties.AutoHeight = False
      Me.cbPz_Tipos2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Tipos2.Properties.DropDownRows = 30
      Me.cbPz_Tipos2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Tipos2.SelectedValue = ""
      Me.cbPz_Tipos2.Size = New System.Drawing.Size(78, 20)
      Me.cbPz_Tipos2.TabIndex = 18
      Me.cbPz_Tipos2.ValueMember = ""
      '
      'cbPz_Tipos1
      '
      Me.cbPz_Tipos1.Cursor = System.Windows.Forms.Cursors.Default
      Me.cbPz_Tipos1.DataSource = Nothing
      Me.cbPz_Tipos1.DisplayMember = ""
      Me.cbPz_Tipos1.Location = New System.Drawing.Point(332, 27)
      Me.cbPz_Tipos1.Name = "cbPz_Tipos1"
      Me.cbPz_Tipos1.NTSDbField = ""
      Me.cbPz_Tipos1.Properties.AutoHeight = False
      Me.cbPz_Tipos1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.cbPz_Tipos1.Properties.DropDownRows = 30
      Me.cbPz_Tipos1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
      Me.cbPz_Tipos1.SelectedValue = ""
      Me.cbPz_Tipos1.Size = New System.Drawing.Size(78, 20)
      Me.cbPz_Tipos1.TabIndex = 17
      Me.cbPz_Tipos1.ValueMember = ""
      '
      'edPz_Columns5
      '
      Me.edPz_Columns5.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Columns5.Location = New System.Drawing.Point(188, 115)
      Me.edPz_Columns5.Name = "edPz_Columns5"
      Me.edPz_Columns5.NTSDbField = ""
      Me.edPz_Columns5.NTSForzaVisZoom = False
      Me.edPz_Columns5.NTSOldValue = ""
      Me.edPz_Columns5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Columns5.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Columns5.Properties.AutoHeight = False
      Me.edPz_Columns5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Columns5.Properties.MaxLength = 65536
      Me.edPz_Columns5.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Columns5.Size = New System.Drawing.Size(138, 20)
      Me.edPz_Columns5.TabIndex = 16
      '
      'edPz_Columns4
      '
      Me.edPz_Columns4.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Columns4.Location = New System.Drawing.Point(188, 93)
      Me.edPz_Columns4.Name = "edPz_Columns4"
      Me.edPz_Columns4.NTSDbField = ""
      Me.edPz_Columns4.NTSForzaVisZoom = False
      Me.edPz_Columns4.NTSOldValue = ""
      Me.edPz_Columns4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Columns4.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Columns4.Properties.AutoHeight = False
      Me.edPz_Columns4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Columns4.Properties.MaxLength = 65536
      Me.edPz_Columns4.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Columns4.Size = New System.Drawing.Size(138, 20)
      Me.edPz_Columns4.TabIndex = 15
      '
      'edPz_Columns3
      '
      Me.edPz_Columns3.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Columns3.Location = New System.Drawing.Point(188, 71)
      Me.edPz_Columns3.Name = "edPz_Columns3"
      Me.edPz_Columns3.NTSDbField = ""
      Me.edPz_Columns3.NTSForzaVisZoom = False
      Me.edPz_Columns3.NTSOldValue = ""
      Me.edPz_Columns3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Columns3.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Columns3.Properties.AutoHeight = False
      Me.edPz_Columns3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Columns3.Properties.MaxLength = 65536
      Me.edPz_Columns3.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Columns3.Size = New System.Drawing.Size(138, 20)
      Me.edPz_Columns3.TabIndex = 14
      '
      'edPz_Columns2
      '
      Me.edPz_Columns2.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Columns2.Location = New System.Drawing.Point(188, 49)
      Me.edPz_Columns2.Name = "edPz_Columns2"
      Me.edPz_Columns2.NTSDbField = ""
      Me.edPz_Columns2.NTSForzaVisZoom = False
      Me.edPz_Columns2.NTSOldValue = ""
      Me.edPz_Columns2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Columns2.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Columns2.Properties.AutoHeight = False
      Me.edPz_Columns2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Columns2.Properties.MaxLength = 65536
      Me.edPz_Columns2.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Columns2.Size = New System.Drawing.Size(138, 20)
      Me.edPz_Columns2.TabIndex = 13
      '
      'edPz_Columns1
      '
      Me.edPz_Columns1.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Columns1.Location = New System.Drawing.Point(188, 27)
      Me.edPz_Columns1.Name = "edPz_Columns1"
      Me.edPz_Columns1.NTSDbField = ""
      Me.edPz_Columns1.NTSForzaVisZoom = False
      Me.edPz_Columns1.NTSOldValue = ""
      Me.edPz_Columns1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Columns1.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Columns1.Properties.AutoHeight = False
      Me.edPz_Columns1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Columns1.Properties.MaxLength = 65536
      Me.edPz_Columns1.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Columns1.Size = New System.Drawing.Size(138, 20)
      Me.edPz_Columns1.TabIndex = 12
      '
      'lbPz_Descams1
      '
      Me.lbPz_Descams1.AutoSize = True
      Me.lbPz_Descams1.BackColor = System.Drawing.Color.Transparent
      Me.lbPz_Descams1.Location = New System.Drawing.Point(20, 9)
      Me.lbPz_Descams1.Name = "lbPz_Descams1"
      Me.lbPz_Descams1.NTSDbField = ""
      Me.lbPz_Descams1.Size = New System.Drawing.Size(97, 13)
      Me.lbPz_Descams1.TabIndex = 11
      Me.lbPz_Descams1.Text = "Descrizione Campo"
      Me.lbPz_Descams1.Tooltip = ""
      Me.lbPz_Descams1.UseMnemonic = False
      '
      'edPz_Descams5
      '
      Me.edPz_Descams5.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Descams5.Location = New System.Drawing.Point(23, 115)
      Me.edPz_Descams5.Name = "edPz_Descams5"
      Me.edPz_Descams5.NTSDbField = ""
      Me.edPz_Descams5.NTSForzaVisZoom = False
      Me.edPz_Descams5.NTSOldValue = ""
      Me.edPz_Descams5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Descams5.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Descams5.Properties.AutoHeight = False
      Me.edPz_Descams5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Descams5.Properties.MaxLength = 65536
      Me.edPz_Descams5.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Descams5.Size = New System.Drawing.Size(159, 20)
      Me.edPz_Descams5.TabIndex = 10
      '
      'edPz_Descams4
      '
      Me.edPz_Descams4.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Descams4.Location = New System.Drawing.Point(23, 93)
      Me.edPz_Descams4.Name = "edPz_Descams4"
      Me.edPz_Descams4.NTSDbField = ""
      Me.edPz_Descams4.NTSForzaVisZoom = False
      Me.edPz_Descams4.NTSOldValue = ""
      Me.edPz_Descams4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Descams4.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Descams4.Properties.AutoHeight = False
      Me.edPz_Descams4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Descams4.Properties.MaxLength = 65536
      Me.edPz_Descams4.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Descams4.Size = New System.Drawing.Size(159, 20)
      Me.edPz_Descams4.TabIndex = 9
      '
      'edPz_Descams3
      '
      Me.edPz_Descams3.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Descams3.Location = New System.Drawing.Point(23, 71)
      Me.edPz_Descams3.Name = "edPz_Descams3"
      Me.edPz_Descams3.NTSDbField = ""
      Me.edPz_Descams3.NTSForzaVisZoom = False
      Me.edPz_Descams3.NTSOldValue = ""
      Me.edPz_Descams3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Descams3.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Descams3.Properties.AutoHeight = False
      Me.edPz_Descams3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Descams3.Properties.MaxLength = 65536
      Me.edPz_Descams3.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Descams3.Size = New System.Drawing.Size(159, 20)
      Me.edPz_Descams3.TabIndex = 8
      '
      'edPz_Descams2
      '
      Me.edPz_Descams2.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Descams2.Location = New System.Drawing.Point(23, 49)
      Me.edPz_Descams2.Name = "edPz_Descams2"
      Me.edPz_Descams2.NTSDbField = ""
      Me.edPz_Descams2.NTSForzaVisZoom = False
      Me.edPz_Descams2.NTSOldValue = ""
      Me.edPz_Descams2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Descams2.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Descams2.Properties.AutoHeight = False
      Me.edPz_Descams2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Descams2.Properties.MaxLength = 65536
      Me.edPz_Descams2.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Descams2.Size = New System.Drawing.Size(159, 20)
      Me.edPz_Descams2.TabIndex = 7
      '
      'edPz_Descams1
      '
      Me.edPz_Descams1.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Descams1.Location = New System.Drawing.Point(23, 27)
      Me.edPz_Descams1.Name = "edPz_Descams1"
      Me.edPz_Descams1.NTSDbField = ""
      Me.edPz_Descams1.NTSForzaVisZoom = False
      Me.edPz_Descams1.NTSOldValue = ""
      Me.edPz_Descams1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Descams1.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Descams1.Properties.AutoHeight = False
      Me.edPz_Descams1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Descams1.Properties.MaxLength = 65536
      Me.edPz_Descams1.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Descams1.Size = New System.Drawing.Size(159, 20)
      Me.edPz_Descams1.TabIndex = 6
      '
      'edPz_strOprel
      '
      Me.edPz_strOprel.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_strOprel.Location = New System.Drawing.Point(105, 34)
      Me.edPz_strOprel.Name = "edPz_strOprel"
      Me.edPz_strOprel.NTSDbField = ""
      Me.edPz_strOprel.NTSForzaVisZoom = False
      Me.edPz_strOprel.NTSOldValue = ""
      Me.edPz_strOprel.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_strOprel.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_strOprel.Properties.AutoHeight = False
      Me.edPz_strOprel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_strOprel.Properties.MaxLength = 65536
      Me.edPz_strOprel.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_strOprel.Size = New System.Drawing.Size(604, 20)
      Me.edPz_strOprel.TabIndex = 5
      '
      'lbDisplayfiltri2
      '
      Me.lbDisplayfiltri2.AutoSize = True
      Me.lbDisplayfiltri2.BackColor = System.Drawing.Color.Transparent
      Me.lbDisplayfiltri2.Location = New System.Drawing.Point(12, 41)
      Me.lbDisplayfiltri2.Name = "lbDisplayfiltri2"
      Me.lbDisplayfiltri2.NTSDbField = ""
      Me.lbDisplayfiltri2.Size = New System.Drawing.Size(79, 13)
      Me.lbDisplayfiltri2.TabIndex = 3
      Me.lbDisplayfiltri2.Text = "relazionale filtri"
      Me.lbDisplayfiltri2.Tooltip = ""
      Me.lbDisplayfiltri2.UseMnemonic = False
      '
      'lbDisplayfiltri1
      '
      Me.lbDisplayfiltri1.AutoSize = True
      Me.lbDisplayfiltri1.BackColor = System.Drawing.Color.Transparent
      Me.lbDisplayfiltri1.Location = New System.Drawing.Point(12, 25)
      Me.lbDisplayfiltri1.Name = "lbDisplayfiltri1"
      Me.lbDisplayfiltri1.NTSDbField = ""
      Me.lbDisplayfiltri1.Size = New System.Drawing.Size(72, 13)
      Me.lbDisplayfiltri1.TabIndex = 0
      Me.lbDisplayfiltri1.Text = "Composizione"
      Me.lbDisplayfiltri1.Tooltip = ""
      Me.lbDisplayfiltri1.UseMnemonic = False
      '
      'lbPz_Sqlsql
      '
      Me.lbPz_Sqlsql.AutoSize = True
      Me.lbPz_Sqlsql.BackColor = System.Drawing.Color.Transparent
      Me.lbPz_Sqlsql.Location = New System.Drawing.Point(5, 52)
      Me.lbPz_Sqlsql.Name = "lbPz_Sqlsql"
      Me.lbPz_Sqlsql.NTSDbField = ""
      Me.lbPz_Sqlsql.Size = New System.Drawing.Size(98, 13)
      Me.lbPz_Sqlsql.TabIndex = 25
      Me.lbPz_Sqlsql.Text = "Stringa SQL Server"
      Me.lbPz_Sqlsql.Tooltip = ""
      Me.lbPz_Sqlsql.UseMnemonic = False
      '
      'edPz_Sqlsql
      '
      Me.edPz_Sqlsql.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Sqlsql.Location = New System.Drawing.Point(108, 50)
      Me.edPz_Sqlsql.Name = "edPz_Sqlsql"
      Me.edPz_Sqlsql.NTSDbField = ""
      Me.edPz_Sqlsql.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Sqlsql.Size = New System.Drawing.Size(621, 82)
      Me.edPz_Sqlsql.TabIndex = 24
      '
      'edPz_maintab
      '
      Me.edPz_maintab.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_maintab.Location = New System.Drawing.Point(613, 28)
      Me.edPz_maintab.Name = "edPz_maintab"
      Me.edPz_maintab.NTSDbField = ""
      Me.edPz_maintab.NTSForzaVisZoom = False
      Me.edPz_maintab.NTSOldValue = ""
      Me.edPz_maintab.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_maintab.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_maintab.Properties.AutoHeight = False
      Me.edPz_maintab.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_maintab.Properties.MaxLength = 65536
      Me.edPz_maintab.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_maintab.Size = New System.Drawing.Size(116, 20)
      Me.edPz_maintab.TabIndex = 22
      '
      'edPz_Titstam
      '
      Me.edPz_Titstam.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Titstam.Location = New System.Drawing.Point(108, 28)
      Me.edPz_Titstam.Name = "edPz_Titstam"
      Me.edPz_Titstam.NTSDbField = ""
      Me.edPz_Titstam.NTSForzaVisZoom = False
      Me.edPz_Titstam.NTSOldValue = ""
      Me.edPz_Titstam.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Titstam.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Titstam.Properties.AutoHeight = False
      Me.edPz_Titstam.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Titstam.Properties.MaxLength = 65536
      Me.edPz_Titstam.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Titstam.Size = New System.Drawing.Size(304, 20)
      Me.edPz_Titstam.TabIndex = 21
      '
      'edPz_Nomrpt
      '
      Me.edPz_Nomrpt.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Nomrpt.Location = New System.Drawing.Point(287, 6)
      Me.edPz_Nomrpt.Name = "edPz_Nomrpt"
      Me.edPz_Nomrpt.NTSDbField = ""
      Me.edPz_Nomrpt.NTSForzaVisZoom = False
      Me.edPz_Nomrpt.NTSOldValue = ""
      Me.edPz_Nomrpt.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Nomrpt.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Nomrpt.Properties.AutoHeight = False
      Me.edPz_Nomrpt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Nomrpt.Properties.MaxLength = 65536
      Me.edPz_Nomrpt.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Nomrpt.Size = New System.Drawing.Size(125, 20)
      Me.edPz_Nomrpt.TabIndex = 20
      '
      'edPz_Codform
      '
      Me.edPz_Codform.Cursor = System.Windows.Forms.Cursors.Default
      Me.edPz_Codform.Location = New System.Drawing.Point(108, 6)
      Me.edPz_Codform.Name = "edPz_Codform"
      Me.edPz_Codform.NTSDbField = ""
      Me.edPz_Codform.NTSFormat = "0"
      Me.edPz_Codform.NTSForzaVisZoom = False
      Me.edPz_Codform.NTSOldValue = ""
      Me.edPz_Codform.Properties.Appearance.Options.UseTextOptions = True
      Me.edPz_Codform.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.edPz_Codform.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
      Me.edPz_Codform.Properties.AppearanceDisabled.Options.UseForeColor = True
      Me.edPz_Codform.Properties.AutoHeight = False
      Me.edPz_Codform.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.edPz_Codform.Properties.MaxLength = 65536
      Me.edPz_Codform.RightToLeft = System.Windows.Forms.RightToLeft.No
      Me.edPz_Codform.Size = New System.Drawing.Size(85, 20)
      Me.edPz_Codform.TabIndex = 19
      '
      'lbPz_maintab
      '
      Me.lbPz_maintab.AutoSize = True
      Me.lbPz_maintab.BackColor = System.Drawing.Color.Transparent
      Me.lbPz_maintab.Location = New System.Drawing.Point(435, 31)
      Me.lbPz_maintab.Name = "lbPz_maintab"
      Me.lbPz_maintab.NTSDbField = ""
      Me.lbPz_maintab.Size = New System.Drawing.Size(166, 13)
      Me.lbPz_maintab.TabIndex = 18
      Me.lbPz_maintab.Text = "Tabella principale per codice ditta"
      Me.lbPz_maintab.Tooltip = ""
      Me.lbPz_maintab.UseMnemonic = False
      '
      'lbPz_Nomrpt
      '
      Me.lbPz_Nomrpt.AutoSize = True
      Me.lbPz_Nomrpt.BackColor = System.Drawing.Color.Transparent
      Me.lbPz_Nomrpt.Location = New System.Drawing.Point(206, 10)
      Me.lbPz_Nomrpt.Name = "lbPz_Nomrpt"
      Me.lbPz_Nomrpt.NTSDbField = ""
      Me.lbPz_Nomrpt.Size = New System.Drawing.Size(75, 13)
      Me.lbPz_Nomrpt.TabIndex = 17
      Me.lbPz_Nomrpt.Text = "Nome File RPT"
      Me.lbPz_Nomrpt.Tooltip = ""
      Me.lbPz_Nomrpt.UseMnemonic = False
      '
      'lbPz_Titstam
      '
      Me.lbPz_Titstam.AutoSize = True
      Me.lbPz_Titstam.BackColor = System.Drawing.Color.Transparent
   End Sub
End Class
